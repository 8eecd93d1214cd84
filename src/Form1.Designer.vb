<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Calculator As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents btn2 As System.Windows.Forms.Button
    Friend WithEvents btn1 As System.Windows.Forms.Button
    Friend WithEvents btn3 As System.Windows.Forms.Button
    Friend WithEvents btn4 As System.Windows.Forms.Button
    Friend WithEvents btn5 As System.Windows.Forms.Button
    Friend WithEvents btn6 As System.Windows.Forms.Button
    Friend WithEvents btn7 As System.Windows.Forms.Button
    Friend WithEvents btn8 As System.Windows.Forms.Button
    Friend WithEvents btn9 As System.Windows.Forms.Button
    Friend WithEvents btn0 As System.Windows.Forms.Button
    Friend WithEvents cmdperiod As System.Windows.Forms.Button
    Friend WithEvents btnPlus As System.Windows.Forms.Button
    Friend WithEvents btnMinus As System.Windows.Forms.Button
    Friend WithEvents btnMultiply As System.Windows.Forms.Button
    Friend WithEvents btnDivide As System.Windows.Forms.Button
    Friend WithEvents btnEquals As System.Windows.Forms.Button
    Friend WithEvents btnAddMem1 As System.Windows.Forms.Button
    Friend WithEvents btnAddMem2 As System.Windows.Forms.Button
    Friend WithEvents btnAddMem3 As System.Windows.Forms.Button
    Friend WithEvents btnM1 As System.Windows.Forms.Button
    Friend WithEvents btnM2 As System.Windows.Forms.Button
    Friend WithEvents btnM3 As System.Windows.Forms.Button
    Friend WithEvents btnClearM1 As System.Windows.Forms.Button
    Friend WithEvents btnClearM2 As System.Windows.Forms.Button
    Friend WithEvents btnClearM3 As System.Windows.Forms.Button
    Friend WithEvents lblM1desc As System.Windows.Forms.Label
    Friend WithEvents lblM2Desc As System.Windows.Forms.Label
    Friend WithEvents lblM3Desc As System.Windows.Forms.Label
    Friend WithEvents lblM1 As System.Windows.Forms.Label
    Friend WithEvents lblM2 As System.Windows.Forms.Label
    Friend WithEvents lblM3 As System.Windows.Forms.Label
    Friend WithEvents txtAnswer As System.Windows.Forms.TextBox
    Friend WithEvents lblType As System.Windows.Forms.Label
    Friend WithEvents txtPrev As System.Windows.Forms.TextBox
    Friend WithEvents btnC As System.Windows.Forms.Button
    Friend WithEvents btnCE As System.Windows.Forms.Button
    Friend WithEvents cboType As System.Windows.Forms.ComboBox
    Friend WithEvents txtToConvert As System.Windows.Forms.TextBox
    Friend WithEvents cboOrig As System.Windows.Forms.ComboBox
    Friend WithEvents lblAmounttoConvert As System.Windows.Forms.Label
    Friend WithEvents cboTo As System.Windows.Forms.ComboBox
    Friend WithEvents lblTypeofConvert As System.Windows.Forms.Label
    Friend WithEvents lblUnitToConvertTo As System.Windows.Forms.Label
    Friend WithEvents lblOrig As System.Windows.Forms.Label
    Friend WithEvents txtConvAnswer As System.Windows.Forms.TextBox
    Friend WithEvents btnConvClear As System.Windows.Forms.Button
    Friend WithEvents btnConvConvert As System.Windows.Forms.Button
    Friend WithEvents btnSwap As System.Windows.Forms.Button
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents btnFracConv As System.Windows.Forms.Button
    Friend WithEvents txtDenom As System.Windows.Forms.TextBox
    Friend WithEvents txtNum As System.Windows.Forms.TextBox
    Friend WithEvents txtwhole As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtFracAnswer As System.Windows.Forms.TextBox
    Friend WithEvents Shapes As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtSHeight As System.Windows.Forms.TextBox
    Friend WithEvents txtSWidth As System.Windows.Forms.TextBox
    Friend WithEvents txtSLength As System.Windows.Forms.TextBox
    Friend WithEvents txtSVolume As System.Windows.Forms.TextBox
    Friend WithEvents txtSArea As System.Windows.Forms.TextBox
    Friend WithEvents txtSPerimeter As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btnSClear As System.Windows.Forms.Button
    Friend WithEvents btnSCalc As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtCRadius As System.Windows.Forms.TextBox
    Friend WithEvents txtCVolume As System.Windows.Forms.TextBox
    Friend WithEvents txtCArea As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtCPerimeter As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents btnCCalc As System.Windows.Forms.Button
    Friend WithEvents btnCClear As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtTBase As System.Windows.Forms.TextBox
    Friend WithEvents txtTHeight As System.Windows.Forms.TextBox
    Friend WithEvents lblArea As System.Windows.Forms.Label
    Friend WithEvents txtTArea As System.Windows.Forms.TextBox
    Friend WithEvents btnTClear As System.Windows.Forms.Button
    Friend WithEvents btnTCalc As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtPLength As System.Windows.Forms.TextBox
    Friend WithEvents txtPWidth As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtPHeight As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtPVolume As System.Windows.Forms.TextBox
    Friend WithEvents btnPClear As System.Windows.Forms.Button
    Friend WithEvents btnPCalc As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents txtCONEVolume As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtCONEHeight As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtConeRadius As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtPyHypo As System.Windows.Forms.TextBox
    Friend WithEvents txtPyHeight As System.Windows.Forms.TextBox
    Friend WithEvents txtPyBase As System.Windows.Forms.TextBox
    Friend WithEvents btnPyCalc As System.Windows.Forms.Button
    Friend WithEvents btnPyClear As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents txtIPrincipal As System.Windows.Forms.TextBox
    Friend WithEvents txtIYears As System.Windows.Forms.TextBox
    Friend WithEvents txtIRate As System.Windows.Forms.TextBox
    Friend WithEvents txtIInterest As System.Windows.Forms.TextBox
    Friend WithEvents txtITotal As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents txtCIprincipal As System.Windows.Forms.TextBox
    Friend WithEvents txtCIRate As System.Windows.Forms.TextBox
    Friend WithEvents txtCIYears As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents txtCIInterest As System.Windows.Forms.TextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Label37 As System.Windows.Forms.Label

End Class

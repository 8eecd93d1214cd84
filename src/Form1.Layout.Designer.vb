Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.Calculator = New System.Windows.Forms.TabPage
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.btnCE = New System.Windows.Forms.Button
        Me.btnC = New System.Windows.Forms.Button
        Me.txtPrev = New System.Windows.Forms.TextBox
        Me.lblType = New System.Windows.Forms.Label
        Me.txtAnswer = New System.Windows.Forms.TextBox
        Me.lblM3 = New System.Windows.Forms.Label
        Me.lblM2 = New System.Windows.Forms.Label
        Me.lblM1 = New System.Windows.Forms.Label
        Me.lblM3Desc = New System.Windows.Forms.Label
        Me.lblM2Desc = New System.Windows.Forms.Label
        Me.lblM1desc = New System.Windows.Forms.Label
        Me.btnClearM3 = New System.Windows.Forms.Button
        Me.btnClearM2 = New System.Windows.Forms.Button
        Me.btnClearM1 = New System.Windows.Forms.Button
        Me.btnM3 = New System.Windows.Forms.Button
        Me.btnM2 = New System.Windows.Forms.Button
        Me.btnM1 = New System.Windows.Forms.Button
        Me.btnAddMem3 = New System.Windows.Forms.Button
        Me.btnAddMem2 = New System.Windows.Forms.Button
        Me.btnAddMem1 = New System.Windows.Forms.Button
        Me.btnEquals = New System.Windows.Forms.Button
        Me.btnDivide = New System.Windows.Forms.Button
        Me.btnMultiply = New System.Windows.Forms.Button
        Me.btnMinus = New System.Windows.Forms.Button
        Me.btnPlus = New System.Windows.Forms.Button
        Me.cmdperiod = New System.Windows.Forms.Button
        Me.btn0 = New System.Windows.Forms.Button
        Me.btn9 = New System.Windows.Forms.Button
        Me.btn8 = New System.Windows.Forms.Button
        Me.btn7 = New System.Windows.Forms.Button
        Me.btn6 = New System.Windows.Forms.Button
        Me.btn5 = New System.Windows.Forms.Button
        Me.btn4 = New System.Windows.Forms.Button
        Me.btn2 = New System.Windows.Forms.Button
        Me.btn1 = New System.Windows.Forms.Button
        Me.btn3 = New System.Windows.Forms.Button
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.btnSwap = New System.Windows.Forms.Button
        Me.btnConvConvert = New System.Windows.Forms.Button
        Me.btnConvClear = New System.Windows.Forms.Button
        Me.txtConvAnswer = New System.Windows.Forms.TextBox
        Me.lblUnitToConvertTo = New System.Windows.Forms.Label
        Me.lblOrig = New System.Windows.Forms.Label
        Me.lblTypeofConvert = New System.Windows.Forms.Label
        Me.lblAmounttoConvert = New System.Windows.Forms.Label
        Me.cboTo = New System.Windows.Forms.ComboBox
        Me.cboOrig = New System.Windows.Forms.ComboBox
        Me.txtToConvert = New System.Windows.Forms.TextBox
        Me.cboType = New System.Windows.Forms.ComboBox
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtFracAnswer = New System.Windows.Forms.TextBox
        Me.txtDenom = New System.Windows.Forms.TextBox
        Me.txtNum = New System.Windows.Forms.TextBox
        Me.txtwhole = New System.Windows.Forms.TextBox
        Me.btnFracConv = New System.Windows.Forms.Button
        Me.Shapes = New System.Windows.Forms.TabPage
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.txtCONEVolume = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtCONEHeight = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtConeRadius = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.btnPCalc = New System.Windows.Forms.Button
        Me.btnPClear = New System.Windows.Forms.Button
        Me.txtPVolume = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtPHeight = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtPWidth = New System.Windows.Forms.TextBox
        Me.txtPLength = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.btnTCalc = New System.Windows.Forms.Button
        Me.btnTClear = New System.Windows.Forms.Button
        Me.txtTArea = New System.Windows.Forms.TextBox
        Me.lblArea = New System.Windows.Forms.Label
        Me.txtTBase = New System.Windows.Forms.TextBox
        Me.txtTHeight = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnCCalc = New System.Windows.Forms.Button
        Me.btnCClear = New System.Windows.Forms.Button
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtCVolume = New System.Windows.Forms.TextBox
        Me.txtCArea = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtCPerimeter = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtCRadius = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnSCalc = New System.Windows.Forms.Button
        Me.btnSClear = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtSVolume = New System.Windows.Forms.TextBox
        Me.txtSArea = New System.Windows.Forms.TextBox
        Me.txtSPerimeter = New System.Windows.Forms.TextBox
        Me.txtSHeight = New System.Windows.Forms.TextBox
        Me.txtSWidth = New System.Windows.Forms.TextBox
        Me.txtSLength = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.btnPyClear = New System.Windows.Forms.Button
        Me.btnPyCalc = New System.Windows.Forms.Button
        Me.txtPyHypo = New System.Windows.Forms.TextBox
        Me.txtPyHeight = New System.Windows.Forms.TextBox
        Me.txtPyBase = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.txtCIInterest = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.txtCIYears = New System.Windows.Forms.TextBox
        Me.txtCIRate = New System.Windows.Forms.TextBox
        Me.txtCIprincipal = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.txtITotal = New System.Windows.Forms.TextBox
        Me.txtIInterest = New System.Windows.Forms.TextBox
        Me.txtIYears = New System.Windows.Forms.TextBox
        Me.txtIRate = New System.Windows.Forms.TextBox
        Me.txtIPrincipal = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.Label37 = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.Calculator.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Shapes.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Calculator)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.Shapes)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(708, 553)
        Me.TabControl1.TabIndex = 0
        '
        'Calculator
        '
        Me.Calculator.Controls.Add(Me.Label35)
        Me.Calculator.Controls.Add(Me.Button4)
        Me.Calculator.Controls.Add(Me.Button3)
        Me.Calculator.Controls.Add(Me.btnCE)
        Me.Calculator.Controls.Add(Me.btnC)
        Me.Calculator.Controls.Add(Me.txtPrev)
        Me.Calculator.Controls.Add(Me.lblType)
        Me.Calculator.Controls.Add(Me.txtAnswer)
        Me.Calculator.Controls.Add(Me.lblM3)
        Me.Calculator.Controls.Add(Me.lblM2)
        Me.Calculator.Controls.Add(Me.lblM1)
        Me.Calculator.Controls.Add(Me.lblM3Desc)
        Me.Calculator.Controls.Add(Me.lblM2Desc)
        Me.Calculator.Controls.Add(Me.lblM1desc)
        Me.Calculator.Controls.Add(Me.btnClearM3)
        Me.Calculator.Controls.Add(Me.btnClearM2)
        Me.Calculator.Controls.Add(Me.btnClearM1)
        Me.Calculator.Controls.Add(Me.btnM3)
        Me.Calculator.Controls.Add(Me.btnM2)
        Me.Calculator.Controls.Add(Me.btnM1)
        Me.Calculator.Controls.Add(Me.btnAddMem3)
        Me.Calculator.Controls.Add(Me.btnAddMem2)
        Me.Calculator.Controls.Add(Me.btnAddMem1)
        Me.Calculator.Controls.Add(Me.btnEquals)
        Me.Calculator.Controls.Add(Me.btnDivide)
        Me.Calculator.Controls.Add(Me.btnMultiply)
        Me.Calculator.Controls.Add(Me.btnMinus)
        Me.Calculator.Controls.Add(Me.btnPlus)
        Me.Calculator.Controls.Add(Me.cmdperiod)
        Me.Calculator.Controls.Add(Me.btn0)
        Me.Calculator.Controls.Add(Me.btn9)
        Me.Calculator.Controls.Add(Me.btn8)
        Me.Calculator.Controls.Add(Me.btn7)
        Me.Calculator.Controls.Add(Me.btn6)
        Me.Calculator.Controls.Add(Me.btn5)
        Me.Calculator.Controls.Add(Me.btn4)
        Me.Calculator.Controls.Add(Me.btn2)
        Me.Calculator.Controls.Add(Me.btn1)
        Me.Calculator.Controls.Add(Me.btn3)
        Me.Calculator.Location = New System.Drawing.Point(4, 22)
        Me.Calculator.Name = "Calculator"
        Me.Calculator.Padding = New System.Windows.Forms.Padding(3)
        Me.Calculator.Size = New System.Drawing.Size(700, 527)
        Me.Calculator.TabIndex = 0
        Me.Calculator.Text = "Calculator"
        Me.Calculator.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(262, 194)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(43, 37)
        Me.Button4.TabIndex = 32
        Me.Button4.Text = "Sqrt1"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(262, 237)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(43, 39)
        Me.Button3.TabIndex = 31
        Me.Button3.Text = "Sqrt2"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'btnCE
        '
        Me.btnCE.Location = New System.Drawing.Point(213, 237)
        Me.btnCE.Name = "btnCE"
        Me.btnCE.Size = New System.Drawing.Size(43, 39)
        Me.btnCE.TabIndex = 30
        Me.btnCE.Text = "CE"
        Me.btnCE.UseVisualStyleBackColor = True
        '
        'btnC
        '
        Me.btnC.Location = New System.Drawing.Point(165, 237)
        Me.btnC.Name = "btnC"
        Me.btnC.Size = New System.Drawing.Size(42, 39)
        Me.btnC.TabIndex = 29
        Me.btnC.Text = "C"
        Me.btnC.UseVisualStyleBackColor = True
        '
        'txtPrev
        '
        Me.txtPrev.Enabled = False
        Me.txtPrev.Location = New System.Drawing.Point(7, 78)
        Me.txtPrev.Name = "txtPrev"
        Me.txtPrev.Size = New System.Drawing.Size(200, 20)
        Me.txtPrev.TabIndex = 28
        Me.txtPrev.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblType
        '
        Me.lblType.AutoSize = True
        Me.lblType.Location = New System.Drawing.Point(214, 40)
        Me.lblType.Name = "lblType"
        Me.lblType.Size = New System.Drawing.Size(0, 13)
        Me.lblType.TabIndex = 27
        '
        'txtAnswer
        '
        Me.txtAnswer.Enabled = False
        Me.txtAnswer.Location = New System.Drawing.Point(7, 50)
        Me.txtAnswer.Name = "txtAnswer"
        Me.txtAnswer.Size = New System.Drawing.Size(200, 20)
        Me.txtAnswer.TabIndex = 26
        Me.txtAnswer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblM3
        '
        Me.lblM3.AutoSize = True
        Me.lblM3.Location = New System.Drawing.Point(36, 485)
        Me.lblM3.Name = "lblM3"
        Me.lblM3.Size = New System.Drawing.Size(0, 13)
        Me.lblM3.TabIndex = 25
        '
        'lblM2
        '
        Me.lblM2.AutoSize = True
        Me.lblM2.Location = New System.Drawing.Point(36, 463)
        Me.lblM2.Name = "lblM2"
        Me.lblM2.Size = New System.Drawing.Size(0, 13)
        Me.lblM2.TabIndex = 24
        '
        'lblM1
        '
        Me.lblM1.AutoSize = True
        Me.lblM1.Location = New System.Drawing.Point(37, 441)
        Me.lblM1.Name = "lblM1"
        Me.lblM1.Size = New System.Drawing.Size(0, 13)
        Me.lblM1.TabIndex = 23
        '
        'lblM3Desc
        '
        Me.lblM3Desc.AutoSize = True
        Me.lblM3Desc.Location = New System.Drawing.Point(4, 485)
        Me.lblM3Desc.Name = "lblM3Desc"
        Me.lblM3Desc.Size = New System.Drawing.Size(31, 13)
        Me.lblM3Desc.TabIndex = 22
        Me.lblM3Desc.Text = "M3 ="
        '
        'lblM2Desc
        '
        Me.lblM2Desc.AutoSize = True
        Me.lblM2Desc.Location = New System.Drawing.Point(3, 463)
        Me.lblM2Desc.Name = "lblM2Desc"
        Me.lblM2Desc.Size = New System.Drawing.Size(31, 13)
        Me.lblM2Desc.TabIndex = 21
        Me.lblM2Desc.Text = "M2 ="
        '
        'lblM1desc
        '
        Me.lblM1desc.AutoSize = True
        Me.lblM1desc.Location = New System.Drawing.Point(4, 441)
        Me.lblM1desc.Name = "lblM1desc"
        Me.lblM1desc.Size = New System.Drawing.Size(31, 13)
        Me.lblM1desc.TabIndex = 20
        Me.lblM1desc.Text = "M1 ="
        '
        'btnClearM3
        '
        Me.btnClearM3.Location = New System.Drawing.Point(101, 387)
        Me.btnClearM3.Name = "btnClearM3"
        Me.btnClearM3.Size = New System.Drawing.Size(43, 39)
        Me.btnClearM3.TabIndex = 3
        Me.btnClearM3.Text = "C M3"
        '
        'btnClearM2
        '
        Me.btnClearM2.Location = New System.Drawing.Point(52, 387)
        Me.btnClearM2.Name = "btnClearM2"
        Me.btnClearM2.Size = New System.Drawing.Size(43, 39)
        Me.btnClearM2.TabIndex = 19
        Me.btnClearM2.Text = "C M2"
        '
        'btnClearM1
        '
        Me.btnClearM1.Location = New System.Drawing.Point(3, 387)
        Me.btnClearM1.Name = "btnClearM1"
        Me.btnClearM1.Size = New System.Drawing.Size(43, 39)
        Me.btnClearM1.TabIndex = 18
        Me.btnClearM1.Text = "C M1"
        '
        'btnM3
        '
        Me.btnM3.Location = New System.Drawing.Point(101, 342)
        Me.btnM3.Name = "btnM3"
        Me.btnM3.Size = New System.Drawing.Size(43, 39)
        Me.btnM3.TabIndex = 17
        Me.btnM3.Text = "M3"
        '
        'btnM2
        '
        Me.btnM2.Location = New System.Drawing.Point(52, 342)
        Me.btnM2.Name = "btnM2"
        Me.btnM2.Size = New System.Drawing.Size(43, 39)
        Me.btnM2.TabIndex = 16
        Me.btnM2.Text = "M2"
        '
        'btnM1
        '
        Me.btnM1.Location = New System.Drawing.Point(3, 342)
        Me.btnM1.Name = "btnM1"
        Me.btnM1.Size = New System.Drawing.Size(43, 39)
        Me.btnM1.TabIndex = 2
        Me.btnM1.Text = "M1"
        '
        'btnAddMem3
        '
        Me.btnAddMem3.Location = New System.Drawing.Point(101, 297)
        Me.btnAddMem3.Name = "btnAddMem3"
        Me.btnAddMem3.Size = New System.Drawing.Size(43, 39)
        Me.btnAddMem3.TabIndex = 15
        Me.btnAddMem3.Text = "M3+"
        '
        'btnAddMem2
        '
        Me.btnAddMem2.Location = New System.Drawing.Point(52, 297)
        Me.btnAddMem2.Name = "btnAddMem2"
        Me.btnAddMem2.Size = New System.Drawing.Size(43, 39)
        Me.btnAddMem2.TabIndex = 14
        Me.btnAddMem2.Text = "M2+"
        '
        'btnAddMem1
        '
        Me.btnAddMem1.Location = New System.Drawing.Point(3, 297)
        Me.btnAddMem1.Name = "btnAddMem1"
        Me.btnAddMem1.Size = New System.Drawing.Size(43, 39)
        Me.btnAddMem1.TabIndex = 1
        Me.btnAddMem1.Text = "M1+"
        '
        'btnEquals
        '
        Me.btnEquals.Location = New System.Drawing.Point(165, 194)
        Me.btnEquals.Name = "btnEquals"
        Me.btnEquals.Size = New System.Drawing.Size(92, 39)
        Me.btnEquals.TabIndex = 1
        Me.btnEquals.Text = "&="
        '
        'btnDivide
        '
        Me.btnDivide.Location = New System.Drawing.Point(214, 147)
        Me.btnDivide.Name = "btnDivide"
        Me.btnDivide.Size = New System.Drawing.Size(43, 39)
        Me.btnDivide.TabIndex = 1
        Me.btnDivide.Text = "&/"
        '
        'btnMultiply
        '
        Me.btnMultiply.Location = New System.Drawing.Point(165, 149)
        Me.btnMultiply.Name = "btnMultiply"
        Me.btnMultiply.Size = New System.Drawing.Size(43, 39)
        Me.btnMultiply.TabIndex = 13
        Me.btnMultiply.Text = "&*"
        '
        'btnMinus
        '
        Me.btnMinus.Location = New System.Drawing.Point(214, 104)
        Me.btnMinus.Name = "btnMinus"
        Me.btnMinus.Size = New System.Drawing.Size(43, 39)
        Me.btnMinus.TabIndex = 12
        Me.btnMinus.Text = "&-"
        '
        'btnPlus
        '
        Me.btnPlus.Location = New System.Drawing.Point(165, 104)
        Me.btnPlus.Name = "btnPlus"
        Me.btnPlus.Size = New System.Drawing.Size(43, 39)
        Me.btnPlus.TabIndex = 11
        Me.btnPlus.Text = "&+"
        '
        'cmdperiod
        '
        Me.cmdperiod.Location = New System.Drawing.Point(101, 237)
        Me.cmdperiod.Name = "cmdperiod"
        Me.cmdperiod.Size = New System.Drawing.Size(43, 39)
        Me.cmdperiod.TabIndex = 10
        Me.cmdperiod.Text = "&."
        '
        'btn0
        '
        Me.btn0.Location = New System.Drawing.Point(8, 237)
        Me.btn0.Name = "btn0"
        Me.btn0.Size = New System.Drawing.Size(87, 39)
        Me.btn0.TabIndex = 9
        Me.btn0.Text = "&0"
        '
        'btn9
        '
        Me.btn9.Location = New System.Drawing.Point(101, 192)
        Me.btn9.Name = "btn9"
        Me.btn9.Size = New System.Drawing.Size(43, 39)
        Me.btn9.TabIndex = 8
        Me.btn9.Text = "&9"
        '
        'btn8
        '
        Me.btn8.Location = New System.Drawing.Point(52, 192)
        Me.btn8.Name = "btn8"
        Me.btn8.Size = New System.Drawing.Size(43, 39)
        Me.btn8.TabIndex = 7
        Me.btn8.Text = "&8"
        '
        'btn7
        '
        Me.btn7.Location = New System.Drawing.Point(7, 192)
        Me.btn7.Name = "btn7"
        Me.btn7.Size = New System.Drawing.Size(43, 39)
        Me.btn7.TabIndex = 6
        Me.btn7.Text = "&7"
        '
        'btn6
        '
        Me.btn6.Location = New System.Drawing.Point(101, 147)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(43, 39)
        Me.btn6.TabIndex = 5
        Me.btn6.Text = "&6"
        '
        'btn5
        '
        Me.btn5.Location = New System.Drawing.Point(53, 147)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(43, 39)
        Me.btn5.TabIndex = 4
        Me.btn5.Text = "&5"
        '
        'btn4
        '
        Me.btn4.Location = New System.Drawing.Point(7, 148)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(43, 39)
        Me.btn4.TabIndex = 3
        Me.btn4.Text = "&4"
        '
        'btn2
        '
        Me.btn2.Location = New System.Drawing.Point(53, 104)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(42, 39)
        Me.btn2.TabIndex = 2
        Me.btn2.Text = "&2"
        '
        'btn1
        '
        Me.btn1.Location = New System.Drawing.Point(8, 104)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(42, 38)
        Me.btn1.TabIndex = 1
        Me.btn1.Text = "&1"
        '
        'btn3
        '
        Me.btn3.Location = New System.Drawing.Point(101, 104)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(43, 39)
        Me.btn3.TabIndex = 0
        Me.btn3.Text = "&3"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label36)
        Me.TabPage2.Controls.Add(Me.btnSwap)
        Me.TabPage2.Controls.Add(Me.btnConvConvert)
        Me.TabPage2.Controls.Add(Me.btnConvClear)
        Me.TabPage2.Controls.Add(Me.txtConvAnswer)
        Me.TabPage2.Controls.Add(Me.lblUnitToConvertTo)
        Me.TabPage2.Controls.Add(Me.lblOrig)
        Me.TabPage2.Controls.Add(Me.lblTypeofConvert)
        Me.TabPage2.Controls.Add(Me.lblAmounttoConvert)
        Me.TabPage2.Controls.Add(Me.cboTo)
        Me.TabPage2.Controls.Add(Me.cboOrig)
        Me.TabPage2.Controls.Add(Me.txtToConvert)
        Me.TabPage2.Controls.Add(Me.cboType)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(700, 527)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Converter"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'btnSwap
        '
        Me.btnSwap.Location = New System.Drawing.Point(477, 265)
        Me.btnSwap.Name = "btnSwap"
        Me.btnSwap.Size = New System.Drawing.Size(220, 53)
        Me.btnSwap.TabIndex = 12
        Me.btnSwap.Text = "Swap"
        Me.btnSwap.UseVisualStyleBackColor = True
        '
        'btnConvConvert
        '
        Me.btnConvConvert.Location = New System.Drawing.Point(-1, 265)
        Me.btnConvConvert.Name = "btnConvConvert"
        Me.btnConvConvert.Size = New System.Drawing.Size(235, 53)
        Me.btnConvConvert.TabIndex = 11
        Me.btnConvConvert.Text = "Convert"
        Me.btnConvConvert.UseVisualStyleBackColor = True
        '
        'btnConvClear
        '
        Me.btnConvClear.Location = New System.Drawing.Point(240, 265)
        Me.btnConvClear.Name = "btnConvClear"
        Me.btnConvClear.Size = New System.Drawing.Size(231, 53)
        Me.btnConvClear.TabIndex = 10
        Me.btnConvClear.Text = "Clear"
        Me.btnConvClear.UseVisualStyleBackColor = True
        '
        'txtConvAnswer
        '
        Me.txtConvAnswer.Location = New System.Drawing.Point(367, 117)
        Me.txtConvAnswer.Name = "txtConvAnswer"
        Me.txtConvAnswer.Size = New System.Drawing.Size(198, 20)
        Me.txtConvAnswer.TabIndex = 9
        '
        'lblUnitToConvertTo
        '
        Me.lblUnitToConvertTo.AutoSize = True
        Me.lblUnitToConvertTo.Location = New System.Drawing.Point(570, 101)
        Me.lblUnitToConvertTo.Name = "lblUnitToConvertTo"
        Me.lblUnitToConvertTo.Size = New System.Drawing.Size(94, 13)
        Me.lblUnitToConvertTo.TabIndex = 8
        Me.lblUnitToConvertTo.Text = "Unit to Convert To"
        '
        'lblOrig
        '
        Me.lblOrig.AutoSize = True
        Me.lblOrig.Location = New System.Drawing.Point(240, 102)
        Me.lblOrig.Name = "lblOrig"
        Me.lblOrig.Size = New System.Drawing.Size(64, 13)
        Me.lblOrig.TabIndex = 7
        Me.lblOrig.Text = "Original Unit"
        '
        'lblTypeofConvert
        '
        Me.lblTypeofConvert.AutoSize = True
        Me.lblTypeofConvert.Location = New System.Drawing.Point(110, 102)
        Me.lblTypeofConvert.Name = "lblTypeofConvert"
        Me.lblTypeofConvert.Size = New System.Drawing.Size(87, 13)
        Me.lblTypeofConvert.TabIndex = 6
        Me.lblTypeofConvert.Text = "Type of Measure"
        '
        'lblAmounttoConvert
        '
        Me.lblAmounttoConvert.AutoSize = True
        Me.lblAmounttoConvert.Location = New System.Drawing.Point(6, 102)
        Me.lblAmounttoConvert.Name = "lblAmounttoConvert"
        Me.lblAmounttoConvert.Size = New System.Drawing.Size(95, 13)
        Me.lblAmounttoConvert.TabIndex = 5
        Me.lblAmounttoConvert.Text = "Amount to Convert"
        '
        'cboTo
        '
        Me.cboTo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTo.FormattingEnabled = True
        Me.cboTo.Location = New System.Drawing.Point(571, 117)
        Me.cboTo.Name = "cboTo"
        Me.cboTo.Size = New System.Drawing.Size(121, 21)
        Me.cboTo.TabIndex = 4
        '
        'cboOrig
        '
        Me.cboOrig.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboOrig.FormattingEnabled = True
        Me.cboOrig.Location = New System.Drawing.Point(240, 117)
        Me.cboOrig.Name = "cboOrig"
        Me.cboOrig.Size = New System.Drawing.Size(121, 21)
        Me.cboOrig.TabIndex = 3
        '
        'txtToConvert
        '
        Me.txtToConvert.Location = New System.Drawing.Point(7, 118)
        Me.txtToConvert.Name = "txtToConvert"
        Me.txtToConvert.Size = New System.Drawing.Size(100, 20)
        Me.txtToConvert.TabIndex = 2
        '
        'cboType
        '
        Me.cboType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboType.FormattingEnabled = True
        Me.cboType.Location = New System.Drawing.Point(113, 118)
        Me.cboType.Name = "cboType"
        Me.cboType.Size = New System.Drawing.Size(121, 21)
        Me.cboType.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.txtFracAnswer)
        Me.TabPage1.Controls.Add(Me.txtDenom)
        Me.TabPage1.Controls.Add(Me.txtNum)
        Me.TabPage1.Controls.Add(Me.txtwhole)
        Me.TabPage1.Controls.Add(Me.btnFracConv)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(700, 527)
        Me.TabPage1.TabIndex = 2
        Me.TabPage1.Text = "Fractional to Decimal"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(245, 121)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(13, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "="
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(30, 80)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(111, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Put your Fraction here"
        '
        'txtFracAnswer
        '
        Me.txtFracAnswer.Location = New System.Drawing.Point(264, 118)
        Me.txtFracAnswer.Name = "txtFracAnswer"
        Me.txtFracAnswer.Size = New System.Drawing.Size(100, 20)
        Me.txtFracAnswer.TabIndex = 4
        '
        'txtDenom
        '
        Me.txtDenom.Location = New System.Drawing.Point(139, 132)
        Me.txtDenom.Name = "txtDenom"
        Me.txtDenom.Size = New System.Drawing.Size(100, 20)
        Me.txtDenom.TabIndex = 3
        '
        'txtNum
        '
        Me.txtNum.Location = New System.Drawing.Point(139, 106)
        Me.txtNum.Name = "txtNum"
        Me.txtNum.Size = New System.Drawing.Size(100, 20)
        Me.txtNum.TabIndex = 2
        '
        'txtwhole
        '
        Me.txtwhole.Location = New System.Drawing.Point(33, 118)
        Me.txtwhole.Name = "txtwhole"
        Me.txtwhole.Size = New System.Drawing.Size(100, 20)
        Me.txtwhole.TabIndex = 1
        '
        'btnFracConv
        '
        Me.btnFracConv.Location = New System.Drawing.Point(139, 182)
        Me.btnFracConv.Name = "btnFracConv"
        Me.btnFracConv.Size = New System.Drawing.Size(100, 51)
        Me.btnFracConv.TabIndex = 0
        Me.btnFracConv.Text = "Convert"
        Me.btnFracConv.UseVisualStyleBackColor = True
        '
        's
        '
        Me.Shapes.Controls.Add(Me.GroupBox5)
        Me.Shapes.Controls.Add(Me.GroupBox4)
        Me.Shapes.Controls.Add(Me.GroupBox3)
        Me.Shapes.Controls.Add(Me.GroupBox2)
        Me.Shapes.Controls.Add(Me.GroupBox1)
        Me.Shapes.Location = New System.Drawing.Point(4, 22)
        Me.Shapes.Name = "Shapes"
        Me.Shapes.Size = New System.Drawing.Size(700, 527)
        Me.Shapes.TabIndex = 3
        Me.Shapes.Text = "Perimeter/Area/Volume"
        Me.Shapes.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Button1)
        Me.GroupBox5.Controls.Add(Me.Button2)
        Me.GroupBox5.Controls.Add(Me.txtCONEVolume)
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Controls.Add(Me.txtCONEHeight)
        Me.GroupBox5.Controls.Add(Me.Label20)
        Me.GroupBox5.Controls.Add(Me.txtConeRadius)
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Location = New System.Drawing.Point(345, 3)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(238, 122)
        Me.GroupBox5.TabIndex = 4
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Cone"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(153, 41)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 19
        Me.Button1.Text = "Calculate"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(153, 13)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 18
        Me.Button2.Text = "Clear"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'txtCONEVolume
        '
        Me.txtCONEVolume.Location = New System.Drawing.Point(47, 90)
        Me.txtCONEVolume.Name = "txtCONEVolume"
        Me.txtCONEVolume.Size = New System.Drawing.Size(100, 20)
        Me.txtCONEVolume.TabIndex = 17
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(73, 74)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(42, 13)
        Me.Label19.TabIndex = 16
        Me.Label19.Text = "Volume"
        '
        'txtCONEHeight
        '
        Me.txtCONEHeight.Location = New System.Drawing.Point(47, 41)
        Me.txtCONEHeight.Name = "txtCONEHeight"
        Me.txtCONEHeight.Size = New System.Drawing.Size(100, 20)
        Me.txtCONEHeight.TabIndex = 15
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(6, 44)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(38, 13)
        Me.Label20.TabIndex = 14
        Me.Label20.Text = "Height"
        '
        'txtConeRadius
        '
        Me.txtConeRadius.Location = New System.Drawing.Point(47, 15)
        Me.txtConeRadius.Name = "txtConeRadius"
        Me.txtConeRadius.Size = New System.Drawing.Size(100, 20)
        Me.txtConeRadius.TabIndex = 13
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(6, 17)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(40, 13)
        Me.Label21.TabIndex = 11
        Me.Label21.Text = "Radius"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.btnPCalc)
        Me.GroupBox4.Controls.Add(Me.btnPClear)
        Me.GroupBox4.Controls.Add(Me.txtPVolume)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Controls.Add(Me.txtPHeight)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.txtPWidth)
        Me.GroupBox4.Controls.Add(Me.txtPLength)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Location = New System.Drawing.Point(3, 373)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(246, 151)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Pyramid"
        '
        'btnPCalc
        '
        Me.btnPCalc.Location = New System.Drawing.Point(161, 41)
        Me.btnPCalc.Name = "btnPCalc"
        Me.btnPCalc.Size = New System.Drawing.Size(75, 23)
        Me.btnPCalc.TabIndex = 9
        Me.btnPCalc.Text = "Calculate"
        Me.btnPCalc.UseVisualStyleBackColor = True
        '
        'btnPClear
        '
        Me.btnPClear.Location = New System.Drawing.Point(161, 15)
        Me.btnPClear.Name = "btnPClear"
        Me.btnPClear.Size = New System.Drawing.Size(75, 23)
        Me.btnPClear.TabIndex = 8
        Me.btnPClear.Text = "Clear"
        Me.btnPClear.UseVisualStyleBackColor = True
        '
        'txtPVolume
        '
        Me.txtPVolume.Location = New System.Drawing.Point(54, 116)
        Me.txtPVolume.Name = "txtPVolume"
        Me.txtPVolume.Size = New System.Drawing.Size(100, 20)
        Me.txtPVolume.TabIndex = 7
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(87, 100)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(42, 13)
        Me.Label18.TabIndex = 6
        Me.Label18.Text = "Volume"
        '
        'txtPHeight
        '
        Me.txtPHeight.Location = New System.Drawing.Point(54, 72)
        Me.txtPHeight.Name = "txtPHeight"
        Me.txtPHeight.Size = New System.Drawing.Size(100, 20)
        Me.txtPHeight.TabIndex = 5
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(6, 70)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(38, 13)
        Me.Label17.TabIndex = 4
        Me.Label17.Text = "Height"
        '
        'txtPWidth
        '
        Me.txtPWidth.Location = New System.Drawing.Point(54, 45)
        Me.txtPWidth.Name = "txtPWidth"
        Me.txtPWidth.Size = New System.Drawing.Size(100, 20)
        Me.txtPWidth.TabIndex = 3
        '
        'txtPLength
        '
        Me.txtPLength.Location = New System.Drawing.Point(54, 17)
        Me.txtPLength.Name = "txtPLength"
        Me.txtPLength.Size = New System.Drawing.Size(100, 20)
        Me.txtPLength.TabIndex = 2
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(8, 45)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(35, 13)
        Me.Label16.TabIndex = 1
        Me.Label16.Text = "Width"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(7, 20)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(40, 13)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "Length"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btnTCalc)
        Me.GroupBox3.Controls.Add(Me.btnTClear)
        Me.GroupBox3.Controls.Add(Me.txtTArea)
        Me.GroupBox3.Controls.Add(Me.lblArea)
        Me.GroupBox3.Controls.Add(Me.txtTBase)
        Me.GroupBox3.Controls.Add(Me.txtTHeight)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Location = New System.Drawing.Point(3, 255)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(246, 111)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Triangle"
        '
        'btnTCalc
        '
        Me.btnTCalc.Location = New System.Drawing.Point(161, 40)
        Me.btnTCalc.Name = "btnTCalc"
        Me.btnTCalc.Size = New System.Drawing.Size(75, 23)
        Me.btnTCalc.TabIndex = 7
        Me.btnTCalc.Text = "Calculate"
        Me.btnTCalc.UseVisualStyleBackColor = True
        '
        'btnTClear
        '
        Me.btnTClear.Location = New System.Drawing.Point(161, 11)
        Me.btnTClear.Name = "btnTClear"
        Me.btnTClear.Size = New System.Drawing.Size(75, 23)
        Me.btnTClear.TabIndex = 6
        Me.btnTClear.Text = "Clear"
        Me.btnTClear.UseVisualStyleBackColor = True
        '
        'txtTArea
        '
        Me.txtTArea.Location = New System.Drawing.Point(48, 85)
        Me.txtTArea.Name = "txtTArea"
        Me.txtTArea.Size = New System.Drawing.Size(100, 20)
        Me.txtTArea.TabIndex = 5
        '
        'lblArea
        '
        Me.lblArea.AutoSize = True
        Me.lblArea.Location = New System.Drawing.Point(77, 65)
        Me.lblArea.Name = "lblArea"
        Me.lblArea.Size = New System.Drawing.Size(29, 13)
        Me.lblArea.TabIndex = 4
        Me.lblArea.Text = "Area"
        '
        'txtTBase
        '
        Me.txtTBase.Location = New System.Drawing.Point(48, 42)
        Me.txtTBase.Name = "txtTBase"
        Me.txtTBase.Size = New System.Drawing.Size(100, 20)
        Me.txtTBase.TabIndex = 3
        '
        'txtTHeight
        '
        Me.txtTHeight.Location = New System.Drawing.Point(48, 16)
        Me.txtTHeight.Name = "txtTHeight"
        Me.txtTHeight.Size = New System.Drawing.Size(100, 20)
        Me.txtTHeight.TabIndex = 2
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(11, 42)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(31, 13)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "Base"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(11, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(38, 13)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Height"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnCCalc)
        Me.GroupBox2.Controls.Add(Me.btnCClear)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.txtCVolume)
        Me.GroupBox2.Controls.Add(Me.txtCArea)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.txtCPerimeter)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.txtCRadius)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 161)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(336, 88)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Circle/Sphere"
        '
        'btnCCalc
        '
        Me.btnCCalc.Location = New System.Drawing.Point(242, 17)
        Me.btnCCalc.Name = "btnCCalc"
        Me.btnCCalc.Size = New System.Drawing.Size(75, 23)
        Me.btnCCalc.TabIndex = 9
        Me.btnCCalc.Text = "Calculate"
        Me.btnCCalc.UseVisualStyleBackColor = True
        '
        'btnCClear
        '
        Me.btnCClear.Location = New System.Drawing.Point(161, 16)
        Me.btnCClear.Name = "btnCClear"
        Me.btnCClear.Size = New System.Drawing.Size(75, 23)
        Me.btnCClear.TabIndex = 8
        Me.btnCClear.Text = "Clear"
        Me.btnCClear.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(216, 43)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(42, 13)
        Me.Label12.TabIndex = 7
        Me.Label12.Text = "Volume"
        '
        'txtCVolume
        '
        Me.txtCVolume.Location = New System.Drawing.Point(216, 59)
        Me.txtCVolume.Name = "txtCVolume"
        Me.txtCVolume.Size = New System.Drawing.Size(100, 20)
        Me.txtCVolume.TabIndex = 6
        '
        'txtCArea
        '
        Me.txtCArea.Location = New System.Drawing.Point(109, 60)
        Me.txtCArea.Name = "txtCArea"
        Me.txtCArea.Size = New System.Drawing.Size(100, 20)
        Me.txtCArea.TabIndex = 5
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(109, 43)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(29, 13)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "Area"
        '
        'txtCPerimeter
        '
        Me.txtCPerimeter.Location = New System.Drawing.Point(3, 60)
        Me.txtCPerimeter.Name = "txtCPerimeter"
        Me.txtCPerimeter.Size = New System.Drawing.Size(100, 20)
        Me.txtCPerimeter.TabIndex = 3
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(3, 43)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(75, 13)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "Circumference"
        '
        'txtCRadius
        '
        Me.txtCRadius.Location = New System.Drawing.Point(54, 20)
        Me.txtCRadius.Name = "txtCRadius"
        Me.txtCRadius.Size = New System.Drawing.Size(100, 20)
        Me.txtCRadius.TabIndex = 1
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(7, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(40, 13)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Radius"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnSCalc)
        Me.GroupBox1.Controls.Add(Me.btnSClear)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txtSVolume)
        Me.GroupBox1.Controls.Add(Me.txtSArea)
        Me.GroupBox1.Controls.Add(Me.txtSPerimeter)
        Me.GroupBox1.Controls.Add(Me.txtSHeight)
        Me.GroupBox1.Controls.Add(Me.txtSWidth)
        Me.GroupBox1.Controls.Add(Me.txtSLength)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(336, 152)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Square/Rectangle"
        '
        'btnSCalc
        '
        Me.btnSCalc.Location = New System.Drawing.Point(155, 53)
        Me.btnSCalc.Name = "btnSCalc"
        Me.btnSCalc.Size = New System.Drawing.Size(75, 23)
        Me.btnSCalc.TabIndex = 13
        Me.btnSCalc.Text = "Calculate"
        Me.btnSCalc.UseVisualStyleBackColor = True
        '
        'btnSClear
        '
        Me.btnSClear.Location = New System.Drawing.Point(155, 26)
        Me.btnSClear.Name = "btnSClear"
        Me.btnSClear.Size = New System.Drawing.Size(75, 23)
        Me.btnSClear.TabIndex = 12
        Me.btnSClear.Text = "Clear"
        Me.btnSClear.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(220, 106)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(42, 13)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "Volume"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(110, 106)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 13)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Area"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(3, 106)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(51, 13)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Perimeter"
        '
        'txtSVolume
        '
        Me.txtSVolume.Location = New System.Drawing.Point(220, 121)
        Me.txtSVolume.Name = "txtSVolume"
        Me.txtSVolume.Size = New System.Drawing.Size(100, 20)
        Me.txtSVolume.TabIndex = 8
        '
        'txtSArea
        '
        Me.txtSArea.Location = New System.Drawing.Point(113, 122)
        Me.txtSArea.Name = "txtSArea"
        Me.txtSArea.Size = New System.Drawing.Size(100, 20)
        Me.txtSArea.TabIndex = 7
        '
        'txtSPerimeter
        '
        Me.txtSPerimeter.Location = New System.Drawing.Point(6, 122)
        Me.txtSPerimeter.Name = "txtSPerimeter"
        Me.txtSPerimeter.Size = New System.Drawing.Size(100, 20)
        Me.txtSPerimeter.TabIndex = 6
        '
        'txtSHeight
        '
        Me.txtSHeight.Location = New System.Drawing.Point(48, 83)
        Me.txtSHeight.Name = "txtSHeight"
        Me.txtSHeight.Size = New System.Drawing.Size(100, 20)
        Me.txtSHeight.TabIndex = 5
        '
        'txtSWidth
        '
        Me.txtSWidth.Location = New System.Drawing.Point(48, 57)
        Me.txtSWidth.Name = "txtSWidth"
        Me.txtSWidth.Size = New System.Drawing.Size(100, 20)
        Me.txtSWidth.TabIndex = 4
        '
        'txtSLength
        '
        Me.txtSLength.Location = New System.Drawing.Point(48, 30)
        Me.txtSLength.Name = "txtSLength"
        Me.txtSLength.Size = New System.Drawing.Size(100, 20)
        Me.txtSLength.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 86)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 13)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Height"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(7, 57)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Width"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 30)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Length"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.btnPyClear)
        Me.TabPage3.Controls.Add(Me.btnPyCalc)
        Me.TabPage3.Controls.Add(Me.txtPyHypo)
        Me.TabPage3.Controls.Add(Me.txtPyHeight)
        Me.TabPage3.Controls.Add(Me.txtPyBase)
        Me.TabPage3.Controls.Add(Me.Label24)
        Me.TabPage3.Controls.Add(Me.Label23)
        Me.TabPage3.Controls.Add(Me.Label22)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(700, 527)
        Me.TabPage3.TabIndex = 4
        Me.TabPage3.Text = "Pythagorean Theorom"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'btnPyClear
        '
        Me.btnPyClear.Location = New System.Drawing.Point(178, 104)
        Me.btnPyClear.Name = "btnPyClear"
        Me.btnPyClear.Size = New System.Drawing.Size(165, 23)
        Me.btnPyClear.TabIndex = 7
        Me.btnPyClear.Text = "Clear"
        Me.btnPyClear.UseVisualStyleBackColor = True
        '
        'btnPyCalc
        '
        Me.btnPyCalc.Location = New System.Drawing.Point(7, 104)
        Me.btnPyCalc.Name = "btnPyCalc"
        Me.btnPyCalc.Size = New System.Drawing.Size(165, 23)
        Me.btnPyCalc.TabIndex = 6
        Me.btnPyCalc.Text = "Find Missing Number"
        Me.btnPyCalc.UseVisualStyleBackColor = True
        '
        'txtPyHypo
        '
        Me.txtPyHypo.Location = New System.Drawing.Point(81, 69)
        Me.txtPyHypo.Name = "txtPyHypo"
        Me.txtPyHypo.Size = New System.Drawing.Size(100, 20)
        Me.txtPyHypo.TabIndex = 5
        '
        'txtPyHeight
        '
        Me.txtPyHeight.Location = New System.Drawing.Point(81, 42)
        Me.txtPyHeight.Name = "txtPyHeight"
        Me.txtPyHeight.Size = New System.Drawing.Size(100, 20)
        Me.txtPyHeight.TabIndex = 4
        '
        'txtPyBase
        '
        Me.txtPyBase.Location = New System.Drawing.Point(81, 15)
        Me.txtPyBase.Name = "txtPyBase"
        Me.txtPyBase.Size = New System.Drawing.Size(100, 20)
        Me.txtPyBase.TabIndex = 3
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(3, 72)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(64, 13)
        Me.Label24.TabIndex = 2
        Me.Label24.Text = "Hypotenuse"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(3, 45)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(38, 13)
        Me.Label23.TabIndex = 1
        Me.Label23.Text = "Height"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(4, 15)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(31, 13)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "Base"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox7)
        Me.TabPage4.Controls.Add(Me.GroupBox6)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(700, 527)
        Me.TabPage4.TabIndex = 5
        Me.TabPage4.Text = "Interest"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Button8)
        Me.GroupBox7.Controls.Add(Me.Button7)
        Me.GroupBox7.Controls.Add(Me.txtCIInterest)
        Me.GroupBox7.Controls.Add(Me.Label34)
        Me.GroupBox7.Controls.Add(Me.txtCIYears)
        Me.GroupBox7.Controls.Add(Me.txtCIRate)
        Me.GroupBox7.Controls.Add(Me.txtCIprincipal)
        Me.GroupBox7.Controls.Add(Me.Label33)
        Me.GroupBox7.Controls.Add(Me.Label32)
        Me.GroupBox7.Controls.Add(Me.Label31)
        Me.GroupBox7.Location = New System.Drawing.Point(264, 4)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(248, 171)
        Me.GroupBox7.TabIndex = 1
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Compound Interest"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(166, 46)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(75, 23)
        Me.Button8.TabIndex = 11
        Me.Button8.Text = "Clear"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(166, 17)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 23)
        Me.Button7.TabIndex = 10
        Me.Button7.Text = "Calculate"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'txtCIInterest
        '
        Me.txtCIInterest.Location = New System.Drawing.Point(6, 139)
        Me.txtCIInterest.Name = "txtCIInterest"
        Me.txtCIInterest.Size = New System.Drawing.Size(100, 20)
        Me.txtCIInterest.TabIndex = 8
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(9, 120)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(31, 13)
        Me.Label34.TabIndex = 6
        Me.Label34.Text = "Total"
        '
        'txtCIYears
        '
        Me.txtCIYears.Location = New System.Drawing.Point(60, 72)
        Me.txtCIYears.Name = "txtCIYears"
        Me.txtCIYears.Size = New System.Drawing.Size(100, 20)
        Me.txtCIYears.TabIndex = 5
        '
        'txtCIRate
        '
        Me.txtCIRate.Location = New System.Drawing.Point(60, 46)
        Me.txtCIRate.Name = "txtCIRate"
        Me.txtCIRate.Size = New System.Drawing.Size(100, 20)
        Me.txtCIRate.TabIndex = 4
        '
        'txtCIprincipal
        '
        Me.txtCIprincipal.Location = New System.Drawing.Point(60, 19)
        Me.txtCIprincipal.Name = "txtCIprincipal"
        Me.txtCIprincipal.Size = New System.Drawing.Size(100, 20)
        Me.txtCIprincipal.TabIndex = 3
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(6, 74)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(34, 13)
        Me.Label33.TabIndex = 2
        Me.Label33.Text = "Years"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(6, 48)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(30, 13)
        Me.Label32.TabIndex = 1
        Me.Label32.Text = "Rate"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(6, 19)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(47, 13)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "Principal"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label30)
        Me.GroupBox6.Controls.Add(Me.Button6)
        Me.GroupBox6.Controls.Add(Me.Button5)
        Me.GroupBox6.Controls.Add(Me.Label29)
        Me.GroupBox6.Controls.Add(Me.Label28)
        Me.GroupBox6.Controls.Add(Me.txtITotal)
        Me.GroupBox6.Controls.Add(Me.txtIInterest)
        Me.GroupBox6.Controls.Add(Me.txtIYears)
        Me.GroupBox6.Controls.Add(Me.txtIRate)
        Me.GroupBox6.Controls.Add(Me.txtIPrincipal)
        Me.GroupBox6.Controls.Add(Me.Label27)
        Me.GroupBox6.Controls.Add(Me.Label26)
        Me.GroupBox6.Controls.Add(Me.Label25)
        Me.GroupBox6.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(254, 172)
        Me.GroupBox6.TabIndex = 0
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Simple Interest"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(111, 49)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(15, 13)
        Me.Label30.TabIndex = 12
        Me.Label30.Text = "%"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(166, 44)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 11
        Me.Button6.Text = "Clear"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(166, 15)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 10
        Me.Button5.Text = "Calculate"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(146, 121)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(31, 13)
        Me.Label29.TabIndex = 9
        Me.Label29.Text = "Total"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(23, 121)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(69, 13)
        Me.Label28.TabIndex = 8
        Me.Label28.Text = "Total Interest"
        '
        'txtITotal
        '
        Me.txtITotal.Location = New System.Drawing.Point(114, 140)
        Me.txtITotal.Name = "txtITotal"
        Me.txtITotal.Size = New System.Drawing.Size(100, 20)
        Me.txtITotal.TabIndex = 7
        '
        'txtIInterest
        '
        Me.txtIInterest.Location = New System.Drawing.Point(7, 140)
        Me.txtIInterest.Name = "txtIInterest"
        Me.txtIInterest.Size = New System.Drawing.Size(100, 20)
        Me.txtIInterest.TabIndex = 6
        '
        'txtIYears
        '
        Me.txtIYears.Location = New System.Drawing.Point(59, 72)
        Me.txtIYears.Name = "txtIYears"
        Me.txtIYears.Size = New System.Drawing.Size(100, 20)
        Me.txtIYears.TabIndex = 5
        '
        'txtIRate
        '
        Me.txtIRate.Location = New System.Drawing.Point(59, 45)
        Me.txtIRate.MaxLength = 4
        Me.txtIRate.Name = "txtIRate"
        Me.txtIRate.Size = New System.Drawing.Size(48, 20)
        Me.txtIRate.TabIndex = 4
        '
        'txtIPrincipal
        '
        Me.txtIPrincipal.Location = New System.Drawing.Point(59, 20)
        Me.txtIPrincipal.Name = "txtIPrincipal"
        Me.txtIPrincipal.Size = New System.Drawing.Size(100, 20)
        Me.txtIPrincipal.TabIndex = 3
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(6, 72)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(34, 13)
        Me.Label27.TabIndex = 2
        Me.Label27.Text = "Years"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(6, 45)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(30, 13)
        Me.Label26.TabIndex = 1
        Me.Label26.Text = "Rate"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(6, 20)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(47, 13)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "Principal"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(350, 40)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(293, 143)
        Me.Label35.TabIndex = 33
        Me.Label35.Text = resources.GetString("Label35.Text")
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(367, 100)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(42, 13)
        Me.Label36.TabIndex = 13
        Me.Label36.Text = "Answer"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Label37)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(700, 527)
        Me.TabPage5.TabIndex = 6
        Me.TabPage5.Text = "About"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(6, 3)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(306, 169)
        Me.Label37.TabIndex = 0
        Me.Label37.Text = resources.GetString("Label37.Text")
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(733, 578)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "Form1"
        Me.Text = "Fury Calculator 2.0"
        Me.TabControl1.ResumeLayout(False)
        Me.Calculator.ResumeLayout(False)
        Me.Calculator.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.Shapes.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class

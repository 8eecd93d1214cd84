Partial Public Class Form1
   Inherits System.Windows.Forms.Form

   ''' <summary>
   ''' Unlike the Friend fields in Form1.Designer.vb, this label is Public and so is reachable
   ''' from outside the assembly. Narrowing it to Friend can break code in another assembly that
   ''' refers to it.
   ''' </summary>
   Public WithEvents Label2 As System.Windows.Forms.Label
End Class

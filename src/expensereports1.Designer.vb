<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class expensereports1
    Inherits System.Windows.Forms.Form

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class reportsall1
    Inherits System.Windows.Forms.Form

End Class

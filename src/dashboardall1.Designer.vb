<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dashboardall1
    Inherits System.Windows.Forms.Form

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class backupsync1
    Inherits System.Windows.Forms.Form

End Class

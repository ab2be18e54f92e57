<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class backupsync2
    Inherits System.Windows.Forms.Form

End Class

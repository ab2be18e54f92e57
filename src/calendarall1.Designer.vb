<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class calendarall1
    Inherits System.Windows.Forms.Form

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class affordall1
    Inherits System.Windows.Forms.Form

End Class

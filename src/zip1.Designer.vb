<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class zip1
    Inherits System.Windows.Forms.Form

End Class

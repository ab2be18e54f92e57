<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sample2
    Inherits System.Windows.Forms.Form

End Class

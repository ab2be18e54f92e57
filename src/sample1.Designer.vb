<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sample1
    Inherits System.Windows.Forms.Form

End Class

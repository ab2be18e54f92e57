<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class seci1
    Inherits System.Windows.Forms.Form

End Class

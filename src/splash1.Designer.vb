<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class splash1
    Inherits System.Windows.Forms.Form

End Class

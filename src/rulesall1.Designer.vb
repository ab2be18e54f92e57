<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rulesall1
    Inherits System.Windows.Forms.Form

End Class

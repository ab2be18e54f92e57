<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class categoryall1
    Inherits System.Windows.Forms.Form

End Class

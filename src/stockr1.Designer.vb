<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class stockr1
    Inherits System.Windows.Forms.Form

End Class

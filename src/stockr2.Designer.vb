<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class stockr2
    Inherits System.Windows.Forms.Form

End Class

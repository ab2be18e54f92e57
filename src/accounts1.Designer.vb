<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class accounts1
    Inherits System.Windows.Forms.Form

End Class

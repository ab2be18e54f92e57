<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ecv1
    Inherits System.Windows.Forms.Form

End Class

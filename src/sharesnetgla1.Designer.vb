<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sharesnetgla1
    Inherits System.Windows.Forms.Form

End Class

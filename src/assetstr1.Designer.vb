<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class assetstr1
    Inherits System.Windows.Forms.Form

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class assets1
    Inherits System.Windows.Forms.Form

End Class

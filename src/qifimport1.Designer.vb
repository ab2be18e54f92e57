<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class qifimport1
    Inherits System.Windows.Forms.Form

End Class

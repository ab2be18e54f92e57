<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class bsenseimport1
    Inherits System.Windows.Forms.Form

End Class

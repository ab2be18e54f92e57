<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class friendstradd1
    Inherits System.Windows.Forms.Form

End Class

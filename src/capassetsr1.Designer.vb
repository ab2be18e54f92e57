<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class capassetsr1
    Inherits System.Windows.Forms.Form

End Class

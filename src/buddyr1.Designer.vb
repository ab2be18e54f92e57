<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class buddyr1
    Inherits System.Windows.Forms.Form

End Class

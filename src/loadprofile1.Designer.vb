<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class loadprofile1
    Inherits System.Windows.Forms.Form

End Class

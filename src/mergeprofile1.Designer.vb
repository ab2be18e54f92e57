<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mergeprofile1
    Inherits System.Windows.Forms.Form

End Class

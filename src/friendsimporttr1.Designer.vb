<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class friendsimporttr1
    Inherits System.Windows.Forms.Form

End Class

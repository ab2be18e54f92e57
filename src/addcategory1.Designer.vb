<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class addcategory1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button1 As New System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As New System.Windows.Forms.ComboBox
End Class

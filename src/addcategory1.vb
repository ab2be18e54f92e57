Public Class addcategory1
    Public payee1 As String = ""
    Public accounts1 As String = ""
    Public category1 As String = ""
    Public id As Integer

End Class

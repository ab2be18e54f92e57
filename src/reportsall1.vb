Public Class reportsall1
    Public report1 As String = ""

End Class

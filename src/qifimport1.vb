Public Class qifimport1

End Class

Public Class bsenseimport1

End Class

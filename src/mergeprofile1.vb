Public Class mergeprofile1

End Class

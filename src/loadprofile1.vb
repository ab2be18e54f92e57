Public Class loadprofile1

End Class

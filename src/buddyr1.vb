Public Class buddyr1

End Class

Public Class backupsync1

End Class

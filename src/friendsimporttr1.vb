Public Class friendsimporttr1

End Class

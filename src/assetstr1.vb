Public Class assetstr1

End Class

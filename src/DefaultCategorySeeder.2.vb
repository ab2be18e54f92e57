Partial Public Class DefaultCategorySeeder
    Sub adddefault12()
    End Sub
End Class

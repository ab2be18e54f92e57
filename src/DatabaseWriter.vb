Public Class DatabaseWriter
    Public Sub loadtbl1(ByVal combobox1 As ComboBox)
    End Sub
    Public Sub loadtbl1()
    End Sub
    Public Sub insertdata1(ByVal str1 As String)
    End Sub
    Public Sub deletecol1(ByVal id As Integer)
    End Sub
End Class

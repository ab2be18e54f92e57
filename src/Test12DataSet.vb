Partial Class Test12DataSet
End Class

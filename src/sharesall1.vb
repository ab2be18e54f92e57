' Fills the securities11 table of DataSet1 through its table adapter when the form loads.
Imports System.Data.SqlServerCe
Public Class sharesall1

    Private Sub sharesall1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Securities11TableAdapter.Fill(Me.DataSet1.securities11)

    End Sub
End Class

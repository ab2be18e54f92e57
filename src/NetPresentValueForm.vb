''' <summary>
''' On load, calls loadtbl1 on a new DatabaseWriter, then fills DataSet1's sec11 and sec1 tables
''' from their table adapters.
''' </summary>
Public Class NetPresentValueForm

    Private Sub NetPresentValueForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim obj As New DatabaseWriter
        obj.loadtbl1()
        Me.Sec11TableAdapter.Fill(Me.DataSet1.sec11)
        Me.Sec1TableAdapter.Fill(Me.DataSet1.sec1)

    End Sub
End Class

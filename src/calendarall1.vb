''' <summary>
''' Shows in TextBox1 what calendar1.gettransall1 returns for the start date picked in
''' MonthCalendar1.
''' </summary>
Public Class calendarall1

    Private Sub MonthCalendar1_DateChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1.DateChanged, MonthCalendar1.DateSelected
        Dim obj As New calendar1
        TextBox1.Text = obj.gettransall1(e.Start.Date)
    End Sub

End Class

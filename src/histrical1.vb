''' <summary>
''' A form that charts into PictureBox1 by passing it to a new dashboard1's draw1 when the form
''' loads, on a button click, and on each paint of the form or the picture box.
''' </summary>
Public Class histrical1
    Sub load1()
        Dim sd As DateTime
        sd = DateTime.Now
        Dim ed As DateTime
        ed = sd.AddDays(30)
        Dim sd1 As DateTime, sd2 As DateTime, sd3 As DateTime, sd4 As DateTime, sd5 As DateTime, sd6 As DateTime
        ' Each step subtracts a date's day of the month, landing on the last day of the month
        ' before. So sd1 to sd6 are the six previous month-ends at the same time of day. From 15
        ' March, sd1 is the last day of February and sd2 is 31 January.
        sd1 = sd.AddDays(-sd.Day)
        sd2 = sd1.AddDays(-sd1.Day)
        sd3 = sd2.AddDays(-sd2.Day)
        sd4 = sd3.AddDays(-sd3.Day)
        sd5 = sd4.AddDays(-sd4.Day)
        sd6 = sd5.AddDays(-sd5.Day)

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim g1 As dashboard1
        g1 = New dashboard1
        g1.draw1(PictureBox1)


    End Sub

    Private Sub histrical1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim g1 As dashboard1
        g1 = New dashboard1
        g1.draw1(PictureBox1)
        Me.Text = "Historical Expense and Credit for last 6 months"
    End Sub

    Private Sub histrical1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim g1 As dashboard1
        g1 = New dashboard1
        g1.draw1(PictureBox1)
    End Sub

    ''' <summary>
    ''' draw1 draws through CreateGraphics, which the picture box's own painting covers, so the
    ''' chart is drawn again once each repaint of the picture box is done.
    ''' </summary>
    Private Sub PictureBox1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint
        Me.BeginInvoke(New MethodInvoker(AddressOf drawchart1))
    End Sub

    Private Sub drawchart1()
        Dim g1 As New dashboard1
        g1.draw1(PictureBox1)
    End Sub
End Class

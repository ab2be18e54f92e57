Public Class dashboardall1

    Private Sub dashboardall1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim obj As New dashboard1
        obj.loadbalances1(Label5, Label7, Label9)
    End Sub

    ''' <summary>
    ''' drawec1 draws through CreateGraphics, which the picture box's own painting covers, so the
    ''' chart of this month is drawn again once each repaint is done.
    ''' </summary>
    Private Sub PictureBox1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint
        Me.BeginInvoke(New MethodInvoker(AddressOf drawchart1))
    End Sub

    Private Sub drawchart1()
        Dim obj As New dashboard1
        Dim dt1 As Date = New Date(Date.Now.Year, Date.Now.Month, 1)
        obj.calc1(dt1, dt1.AddMonths(1).AddDays(-1))
        obj.drawec1(PictureBox1)
    End Sub

End Class

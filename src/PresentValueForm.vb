''' <summary>
''' Records one present value for a chosen stock. Load fills ComboBox1 through DatabaseWriter, and
''' Button1 replaces that stock's secdata1 rows with a single row dated today.
''' </summary>
Public Class PresentValueForm

    Private Sub PresentValueForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim obj As New DatabaseWriter
        obj.loadtbl1(ComboBox1)
        Try
            ' On an empty list this assignment throws, and the empty Catch leaves nothing
            ' selected.
            ComboBox1.SelectedIndex = 0
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If ComboBox1.SelectedIndex > -1 AndAlso IsNumeric(TextBox1.Text) Then
            ' Removing the stock's rows first means it keeps only the row inserted below. Doubling
            ' single quotes keeps the name inside the SQL literal.
            Dim sql As String = "Delete from  secdata1 where sec1='" & ComboBox1.SelectedItem.ToString.Replace("'", "''") & "'"
            Dim obj As New DatabaseWriter
            obj.insertdata1(sql)
            ' The single number entered fills eod1, high1 and low1 alike, so 12.5 is stored as all
            ' three.
            sql = "Insert into secdata1(sec1,eod1,high1,low1,date1) values('" & ComboBox1.SelectedItem.ToString.Replace("'", "''") & "','" & savep1.SqlValue(Convert.ToDouble(TextBox1.Text)) & "','" & savep1.SqlValue(Convert.ToDouble(TextBox1.Text)) & "','" & savep1.SqlValue(Convert.ToDouble(TextBox1.Text)) & "','" & savep1.SqlValue(Now.Date) & "')"
            obj.insertdata1(sql)
            TextBox1.Text = ""
        Else
            MsgBox("Please select stock and present values", MsgBoxStyle.Information, "Information Information")
        End If

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try
            ' The form is closed first, with any error ignored, and then reopened as an MDI child.
            NetPresentValueForm.Close()
        Catch ex As Exception

        End Try
        NetPresentValueForm.MdiParent = MDIParent1
        NetPresentValueForm.Show()
    End Sub
End Class

''' <summary>
''' Collects the inputs of an affordability check and hands them to AffordabilityCalculator, passing
''' it Label7. Load lets a calculator fill TextBox1. Each Button1 click makes a fresh calculator,
''' sets srate1 and calls one of four methods.
''' </summary>
Public Class affordall1

    Private Sub affordall1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim obj As New AffordabilityCalculator
        obj.getbalance1(TextBox1)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim obj As New AffordabilityCalculator
        ' The saving rate is entered in percent; the calculator takes it as a fraction.
        obj.srate1 = Val(TextBox2.Text) / 100
        ' RadioButton1 picks the one-time methods and otherwise the recurring ones; within each,
        ' RadioButton3 picks the form without the DateTimePicker1 to DateTimePicker2 range.
        If RadioButton1.Checked = True Then
            If RadioButton3.Checked = True Then
                ' Val reads only the leading number, so "12abc" gives 12 and empty or non-numeric
                ' text gives 0 rather than an error.
                obj.onetimef(Val(TextBox3.Text), Label7, Val(TextBox1.Text))
            Else
                obj.onetimef1(Val(TextBox3.Text), Label7, Val(TextBox1.Text), DateTimePicker1.Value.Date, DateTimePicker2.Value.Date)
            End If
        Else
            If RadioButton3.Checked = True Then
                obj.recurringf(Val(TextBox4.Text), Val(TextBox3.Text), Val(TextBox1.Text), Val(TextBox5.Text), Label7)
            Else
                obj.recurringf1(Val(TextBox4.Text), Val(TextBox3.Text), Val(TextBox1.Text), Val(TextBox5.Text), Label7, DateTimePicker1.Value.Date, DateTimePicker2.Value.Date)
            End If
        End If
    End Sub

End Class

''' <summary>
''' Creates or loads a profile from a name and password. insertdata1 is tried first, and if it
''' succeeds the name becomes the current profile. Otherwise checkprofile validates the pair and six
''' load methods bring in the profile's transactions, categories, rules and tax data. On failure the
''' previous profile is restored.
''' </summary>
Public Class loadprofile1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim p1 As New profilesall11
        ' The profile in use is saved here so the last branch can put it back.
        Dim profile0 As String = My.Settings.profile
        If p1.insertdata1(TextBox1.Text, TextBox2.Text) Then
            My.Settings.profile = TextBox1.Text
            MsgBox("Profile created", MsgBoxStyle.Information, "Information")
        ElseIf p1.checkprofile(TextBox1.Text, TextBox2.Text) Then
            ' checkprofile has set My.Settings.profile, which every load method reads.
            p1.loadtr1(TextBox1.Text)
            ' The loads run in a fixed order: tr1, tr11, categories, rules, tax, then tax rates.
            p1.loadtr11(TextBox1.Text)
            p1.loadcategory1(TextBox1.Text)
            p1.loadrules1(TextBox1.Text)
            p1.loadtax1(TextBox1.Text)
            p1.LoadTaxRates(TextBox1.Text)
            MsgBox("Profile loaded", MsgBoxStyle.Information, "Information")
        Else
            ' checkprofile sets the profile even when the password is wrong.
            My.Settings.profile = profile0
            MsgBox("Invalid profile name and password", MsgBoxStyle.Information, "Information")
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Dim ch1 As New contexthelp1
        Dim hp1 As New helpall1
        ch1.RichTextBox1.Text = hp1.getprofile1
        ch1.ShowDialog()
    End Sub
End Class

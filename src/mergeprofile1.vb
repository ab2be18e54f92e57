''' <summary>
''' Merges another stored profile into the current data. Load lists the distinct profile names from
''' tblprofilesall1, reached through Test12ConnectionString rather than the Test11 setting used for
''' the working tables. Button1 validates the name and password with mprofilesall1 and sets cconv1
''' from TextBox3. It then runs six load methods and restores My.Settings.profile on both branches.
''' </summary>
Public Class mergeprofile1

    Private Sub mergeprofile1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBox1.Items.Clear()
        Using cnt5 As New System.Data.SqlServerCe.SqlCeConnection
            cnt5.ConnectionString = My.Settings.Test12ConnectionString
            cnt5.Open()
            Dim cmd As New System.Data.SqlServerCe.SqlCeCommand
            cmd.Connection = cnt5
            ' distinct keeps each name once, even when tblprofilesall1 holds several rows for one
            ' profile.
            cmd.CommandText = "Select distinct profiles1 from tblprofilesall1"
            Dim rd As System.Data.SqlServerCe.SqlCeDataReader = cmd.ExecuteReader
            Do While rd.Read
                ComboBox1.Items.Add(rd.GetString(0))
            Loop
            rd.Close()
            cnt5.Close()
        End Using
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim m1 As New mprofilesall1
        Dim profile0 As String = My.Settings.profile
        ' checkprofile sets My.Settings.profile to the merged profile, which the load methods read;
        ' the profile in use is set back afterwards.
        If m1.checkprofile(ComboBox1.Text, TextBox2.Text) Then
            ' Val reads the leading number of the text and gives 0 when there is none. For
            ' example, "1.25 x" gives 1.25 and "" gives 0.
            m1.cconv1 = Val(TextBox3.Text)
            m1.loadtr1(ComboBox1.Text)
            m1.loadtr11(ComboBox1.Text)
            m1.loadcategory1(ComboBox1.Text)
            m1.loadrules1(ComboBox1.Text)
            m1.loadtax1(ComboBox1.Text)
            ' Here the last load is LoadTaxMappings, where loadprofile1 calls LoadTaxRates.
            m1.LoadTaxMappings(ComboBox1.Text)
            ' The profile is restored only after every load, because the loads read
            ' My.Settings.profile.
            My.Settings.profile = profile0
            MsgBox("Profile merged", MsgBoxStyle.Information, "Information")
        Else
            My.Settings.profile = profile0
            MsgBox("Invalid profile name and password", MsgBoxStyle.Information, "Information")
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Dim ch1 As New contexthelp1
        Dim hp1 As New helpall1
        ch1.RichTextBox1.Text = hp1.importprofile
        ch1.ShowDialog()
    End Sub
End Class

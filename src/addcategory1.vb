''' <summary>
''' Chooses a category and an account for a transaction of payee1. The choice is passed back in
''' My.Settings.category1 and My.Settings.account1, which hold the current values until a button
''' is clicked. With id set, the account of that tr1 row is the current one.
''' </summary>
Public Class addcategory1
    ''' <summary>
    ''' Used only for the text of Label1.
    ''' </summary>
    Public payee1 As String = ""
    ''' <summary>
    ''' The account preselected in ComboBox2. When id is positive, Load replaces it with the account
    ''' of that tr1 row.
    ''' </summary>
    Public accounts1 As String = ""
    ''' <summary>
    ''' The category preselected in ComboBox1 once the categories are loaded.
    ''' </summary>
    Public category1 As String = ""
    ''' <summary>
    ''' The tr1 row id; the default of 0 skips the account lookup.
    ''' </summary>
    Public id As Integer

    Private Sub addcategory1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = "Vendor: " & payee1
        Using c1 As New SqlServerCe.SqlCeConnection
            c1.ConnectionString = My.Settings.Test11ConnectionString
            c1.Open()
            Dim sc1 As New SqlServerCe.SqlCeCommand
            sc1.Connection = c1
            sc1.CommandText = "Select category from category1"
            Dim r1 As SqlServerCe.SqlCeDataReader = sc1.ExecuteReader
            While r1.Read
                ComboBox1.Items.Add(r1.GetValue(0).ToString())
            End While
            r1.Close()
            If id > 0 Then
                sc1.CommandText = "Select accounts1 from tr1 where id=@p0"
                sc1.Parameters.AddWithValue("@p0", id)
                ' Convert.ToString turns a missing row or a null account into an empty string, and
                ' that empty string is also stored as the current account.
                accounts1 = Convert.ToString(sc1.ExecuteScalar())
                My.Settings.account1 = accounts1
            End If
            c1.Close()
        End Using
        ' The preselections are set last, after ComboBox1 is filled and ComboBox2 has been passed
        ' to qifall1.loadaccounts1.
        Dim f12 As New qifall1
        f12.loadaccounts1(ComboBox2)
        ComboBox1.SelectedItem = category1
        ComboBox2.SelectedItem = accounts1
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If ComboBox1.SelectedIndex < 0 Then
            MsgBox("Please select category", MsgBoxStyle.Information, "Information")
            Exit Sub
        End If
        ' The category is required but the account is optional, so with no account chosen
        ' My.Settings.account1 keeps its earlier value, including one set in Load.
        My.Settings.category1 = ComboBox1.SelectedItem.ToString
        If ComboBox2.SelectedIndex >= 0 Then My.Settings.account1 = ComboBox2.SelectedItem.ToString
        My.Settings.Save()
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If ComboBox2.SelectedIndex < 0 Then
            MsgBox("Please select account", MsgBoxStyle.Information, "Information")
            Exit Sub
        End If
        ' Only the account is saved; My.Settings.category1 keeps its earlier value.
        My.Settings.account1 = ComboBox2.SelectedItem.ToString
        My.Settings.Save()
        Me.Close()
    End Sub
End Class

''' <summary>
''' Exports the current profile for the mobile edition through synce1. Button1 calls checkfitid1
''' first, then each load method with My.Settings.profile in a fixed order, then confirms.
''' </summary>
Public Class backupsync1

    Private Sub backupsync1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = "Profile: " & My.Settings.profile
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim s1 As New synce1
        s1.checkfitid1()
        s1.loadtr1(My.Settings.profile)
        s1.loadtr11(My.Settings.profile)
        s1.loadcategory1(My.Settings.profile)
        s1.loadrules1(My.Settings.profile)
        s1.loadtax1(My.Settings.profile)
        s1.LoadTaxRates(My.Settings.profile)
        MsgBox("Profile exported for the mobile edition", MsgBoxStyle.Information, "Information")
    End Sub
End Class

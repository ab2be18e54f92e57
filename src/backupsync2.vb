''' <summary>
''' Imports the current profile from the mobile edition through profilesall11, calling the same load
''' methods in the same order as backupsync1 but with no checkfitid1 step.
''' </summary>
Public Class backupsync2

    Private Sub backupsync2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = "Profile: " & My.Settings.profile
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim p1 As New profilesall11
        p1.loadtr1(My.Settings.profile)
        p1.loadtr11(My.Settings.profile)
        p1.loadcategory1(My.Settings.profile)
        p1.loadrules1(My.Settings.profile)
        p1.loadtax1(My.Settings.profile)
        p1.LoadTaxRates(My.Settings.profile)
        MsgBox("Profile imported from the mobile edition", MsgBoxStyle.Information, "Information")
    End Sub
End Class

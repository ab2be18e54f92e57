''' <summary>
''' grid1: a bound editable grid takes a row typed into its blank last row, and Update saves that
''' row alone.
''' </summary>
Public Class GridTests
    Public Sub TestRowTypedIntoBlankRowIsSavedByUpdate()
        Harness.MainWindow().MyFamilyToolStripMenuItem.PerformClick()
        Harness.Pump(50)
        Dim f As calnevel.familyall1 = calnevel.My.MyProject.Forms.familyall1
        Dim g As DataGridView = f.DataGridView1
        Harness.TypeRow(g, "Alice", "Wife", "01/02/1980")
        f.Button1.PerformClick()
        Using c As New SqlCeConnection(calnevel.My.MySettings.Default.Test11ConnectionString)
            c.Open()
            Harness.Same("Alice|Wife|1980-01-02", Convert.ToString(New SqlCeCommand("select string_agg(name||'|'||relationship||'|'||to_char(bdate1,'YYYY-MM-DD'), ',') from tblfam1", c).ExecuteScalar()), "typed row saved alone")
        End Using
        Harness.Pump(50)
        Harness.Same(2, g.RowCount, "saved row and a blank row")
        f.Close()
    End Sub
End Class

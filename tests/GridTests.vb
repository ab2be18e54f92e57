''' <summary>
''' grid1: a bound editable grid takes a row typed into its blank last row, and Update saves that
''' row alone.
''' </summary>
Public Class GridTests
    Public Sub TestRowTypedIntoBlankRowIsSavedByUpdate()
        Dim m As calnevel.MDIParent1 = calnevel.My.MyProject.Forms.MDIParent1
        m.Show()
        m.MyFamilyToolStripMenuItem.PerformClick()
        Harness.Pump(50)
        Dim f As calnevel.familyall1 = calnevel.My.MyProject.Forms.familyall1
        Dim g As DataGridView = f.DataGridView1
        Dim values() As String = {"Alice", "Wife", "01/02/1980"}
        For col As Integer = 0 To 2
            g.CurrentCell = g.Rows(g.RowCount - 1).Cells(col)
            g.BeginEdit(True)
            g.EditingControl.Text = values(col)
            g.NotifyCurrentCellDirty(True)
        Next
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

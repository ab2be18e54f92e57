''' <summary>
''' Editable grids bound to a DataSet1 table through a BindingSource. Mono's DataGridView mishandles
''' its own blank new row on a bound grid: a fill loses rows while it shows, a click on it commits an
''' empty row and typing goes to grid rows that hold no data. So such a grid shows no new row of its
''' own; its table keeps one blank row last for the user to type into (constraints are left to the
''' database), and end1 drops the blank rows before an Update.
''' </summary>
Public Module grid1
    ''' <summary>Called once in the form's Load, before its fill.</summary>
    Public Sub newrow1(ByVal g As DataGridView)
        Dim bs As BindingSource = g.DataSource
        Dim t As DataTable = CType(bs.List, DataView).Table
        g.AllowUserToAddRows = False
        t.DataSet.EnforceConstraints = False
        AddHandler bs.ListChanged, AddressOf changed1
        AddHandler g.DataError, AddressOf error1
        nosort1(g)
    End Sub

    ''' <summary>
    ''' Mono's grid cannot follow a row that a sort moves while its edit is committed, and a sort
    ''' would move the blank row from the end, so the columns of an editable grid do not sort.
    ''' </summary>
    Public Sub nosort1(ByVal g As DataGridView)
        For Each c As DataGridViewColumn In g.Columns
            c.SortMode = DataGridViewColumnSortMode.NotSortable
        Next
    End Sub

    ''' <summary>
    ''' After each change of the list, once the code that made it has finished (a fill, an edit).
    ''' </summary>
    Private Sub changed1(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs)
        Threading.SynchronizationContext.Current.Post(AddressOf last1, CType(CType(sender, BindingSource).List, DataView).Table)
    End Sub

    ''' <summary>
    ''' After the form's own DataError message: Mono's grid would commit the failed edit again as the
    ''' message closes, and show the message again for ever, so the edit is given up.
    ''' </summary>
    Public Sub error1(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs)
        CType(sender, DataGridView).CancelEdit()
    End Sub

    Private Function blank1(ByVal r As DataRow) As Boolean
        If r.RowState <> DataRowState.Added Then Return False
        For Each c As DataColumn In r.Table.Columns
            If Not c.AutoIncrement AndAlso Not r.IsNull(c) Then Return False
        Next
        Return True
    End Function

    Private Sub last1(ByVal state As Object)
        Dim t As DataTable = CType(state, DataTable)
        If t.Rows.Count > 0 AndAlso blank1(t.Rows(t.Rows.Count - 1)) Then Exit Sub
        t.Rows.Add(t.NewRow())
    End Sub

    ''' <summary>
    ''' After a row is deleted straight in the database: takes it out of the grid's table alone, so
    ''' that edits not yet saved in other rows stay, as a refill would drop them.
    ''' </summary>
    Public Sub drop1(ByVal g As DataGridView, ByVal index As Integer)
        Dim r As DataRow = CType(g.Rows(index).DataBoundItem, DataRowView).Row
        r.Delete()
        If r.RowState = DataRowState.Deleted Then r.AcceptChanges()
    End Sub

    ''' <summary>Before the form's Update: ends the edit in the grid and drops the blank rows.</summary>
    Public Sub end1(ByVal g As DataGridView)
        Dim bs As BindingSource = g.DataSource
        g.EndEdit()
        bs.EndEdit()
        For Each r As DataRow In CType(bs.List, DataView).Table.Select("", "", DataViewRowState.Added)
            If blank1(r) Then r.Delete()
        Next
    End Sub
End Module

' Stand-in for Microsoft Excel automation: the COM object that CreateObject("Excel.Application") makes
' (upload1 and TransactionManager.importciti1 drive it late bound). Mono's CreateObject finds this
' class by its ProgId among the assemblies beside the program. Only the members the program calls are
' here: Workbooks.Open(path), Worksheets(index), Close, Cells(row, column).Value (read and set),
' UsedRange.Row, UsedRange.Rows.Count and Quit.
' Workbooks (.xls and .xlsx) are read through ExcelDataReader; cells set by the program change only
' the copy in memory, as the program never saves the workbook.

Namespace Excel

    <ProgId("Excel.Application")>
    Public Class Application
        Private ReadOnly books As New Workbooks()

        Public ReadOnly Property Workbooks As Workbooks
            Get
                Return books
            End Get
        End Property

        Public Sub Quit()
        End Sub
    End Class

    Public Class Workbooks
        Public Function Open(ByVal Filename As String) As Workbook
            Return Workbook.Load(Filename)
        End Function
    End Class

    Public Class Workbook
        Friend ReadOnly Sheets As New List(Of Worksheet)

        ' Index is 1-based, as in Excel.
        Public ReadOnly Property Worksheets(ByVal Index As Integer) As Worksheet
            Get
                If Index < 1 OrElse Index > Sheets.Count Then Throw New COMException("Subscript out of range", &H8002000B)
                Return Sheets(Index - 1)
            End Get
        End Property

        ' The file was only read, and the cells set by the program are dropped.
        Public Sub Close(Optional ByVal SaveChanges As Object = Nothing)
        End Sub

        ' Every sheet of the file, each a list of rows of cell values (Nothing for an empty cell).
        Friend Shared Function Load(ByVal path As String) As Workbook
            Dim book As New Workbook()
            Using stream As New FileStream(path, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
                Using reader = ExcelReaderFactory.CreateReader(stream)
                    Do
                        Dim sheet As New Worksheet(reader.Name)
                        While reader.Read()
                            Dim row(reader.FieldCount - 1) As Object
                            For c = 0 To row.Length - 1
                                row(c) = Range.AsExcelValue(reader.GetValue(c))
                            Next
                            sheet.Rows.Add(row)
                        End While
                        book.Sheets.Add(sheet)
                    Loop While reader.NextResult()
                End Using
            End Using
            Return book
        End Function
    End Class

    Public Class Worksheet
        Friend ReadOnly Name As String
        Friend ReadOnly Rows As New List(Of Object())

        Friend Sub New(ByVal name As String)
            Me.Name = name
        End Sub

        ' Row and column are 1-based, as in Excel.
        Public ReadOnly Property Cells(ByVal RowIndex As Integer, ByVal ColumnIndex As Integer) As Range
            Get
                If RowIndex < 1 OrElse ColumnIndex < 1 Then Throw New COMException("Exception from HRESULT: 0x800A03EC", &H800A03EC)
                Return New Range(Me, RowIndex - 1, ColumnIndex - 1)
            End Get
        End Property

        ' The rows from the first to the last that hold a value; A1 alone on an empty sheet.
        Public ReadOnly Property UsedRange As Range
            Get
                Dim first As Integer = -1, last As Integer = -1
                For i = 0 To Rows.Count - 1
                    If Array.Exists(Rows(i), Function(v) v IsNot Nothing) Then
                        If first < 0 Then first = i
                        last = i
                    End If
                Next
                If first < 0 Then Return New Range(Me, 0, 0)
                Return New Range(Me, first, 0, last - first + 1)
            End Get
        End Property
    End Class

    ' One cell, or for UsedRange a block of rows starting at that cell.
    Public Class Range
        Private ReadOnly sheet As Worksheet
        Private ReadOnly r, c, height As Integer

        Friend Sub New(ByVal sheet As Worksheet, ByVal r As Integer, ByVal c As Integer, Optional ByVal height As Integer = 1)
            Me.sheet = sheet
            Me.r = r
            Me.c = c
            Me.height = height
        End Sub

        ' The 1-based number of the first row.
        Public ReadOnly Property Row As Integer
            Get
                Return r + 1
            End Get
        End Property

        ' Only Rows.Count is called, so the rows are the range itself and Count is their number.
        Public ReadOnly Property Rows As Range
            Get
                Return Me
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return height
            End Get
        End Property

        Public Property Value As Object
            Get
                If r >= sheet.Rows.Count OrElse c >= sheet.Rows(r).Length Then Return Nothing
                Return sheet.Rows(r)(c)
            End Get
            Set(ByVal v As Object)
                While sheet.Rows.Count <= r
                    sheet.Rows.Add(New Object() {})
                End While
                Dim row = sheet.Rows(r)
                If row.Length <= c Then
                    Array.Resize(row, c + 1)
                    sheet.Rows(r) = row
                End If
                row(c) = AsExcelValue(v)
            End Set
        End Property

        ' Excel holds every number as a Double and an empty cell as Nothing.
        Friend Shared Function AsExcelValue(ByVal v As Object) As Object
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return Nothing
            Select Case Type.GetTypeCode(v.GetType())
                Case TypeCode.Byte, TypeCode.SByte, TypeCode.Int16, TypeCode.UInt16, TypeCode.Int32, TypeCode.UInt32,
                     TypeCode.Int64, TypeCode.UInt64, TypeCode.Single
                    Return Convert.ToDouble(v)
            End Select
            Return v
        End Function
    End Class

End Namespace

''' <summary>
''' Runs every Public Sub whose name starts with "Test" in the public classes of this assembly,
''' each on an emptied database, and prints "N passed, N failed". Modal dialogs (MsgBox, InputBox
''' and ShowDialog) are answered by a timer: their texts, with those of their text boxes, are kept
''' in Messages, and the answer is the next one in Answers (OK when none is queued). An InputBox
''' (under Mono a Form with a TextBox) is first given the next text of Typed, when one is queued.
''' </summary>
Public Class Harness
    Public Shared Messages As New List(Of String)
    Public Shared Answers As New Queue(Of DialogResult)
    Public Shared Typed As New Queue(Of String)
    Public Shared DataDir As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data")
    Private Shared WithEvents timer1 As Timer

    <STAThread()>
    Public Shared Function Main(ByVal args() As String) As Integer
        Application.EnableVisualStyles()
        timer1 = New Timer With {.Interval = 100}
        timer1.Start()
        Dim passed As Integer = 0, failed As Integer = 0
        Dim filter As String = If(args.Length > 0, args(0), "")
        Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        For Each t As Type In GetType(Harness).Assembly.GetTypes().Where(Function(x) x.IsPublic AndAlso x.IsClass).OrderBy(Function(x) x.Name)
            For Each m As MethodInfo In t.GetMethods(BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.DeclaredOnly).Where(Function(x) x.Name.StartsWith("Test")).OrderBy(Function(x) x.Name)
                Dim name As String = t.Name & "." & m.Name
                If filter <> "" AndAlso Not name.Contains(filter) Then Continue For
                Try
                    ResetDatabases()
                    Messages.Clear()
                    Answers.Clear()
                    Typed.Clear()
                    Threading.Thread.CurrentThread.CurrentCulture = culture
                    m.Invoke(Activator.CreateInstance(t), Nothing)
                    passed += 1
                    Console.WriteLine("PASS " & name)
                Catch ex As Exception
                    Dim inner As Exception = If(TypeOf ex Is TargetInvocationException AndAlso ex.InnerException IsNot Nothing, ex.InnerException, ex)
                    failed += 1
                    Console.WriteLine("FAIL " & name & ": " & inner.ToString())
                End Try
                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                    Try
                        f.Close()
                    Catch
                    End Try
                Next
            Next
        Next
        Console.WriteLine(passed & " passed, " & failed & " failed")
        Return If(failed = 0, 0, 1)
    End Function

    ''' <summary>Answers the modal dialog that is open, if any.</summary>
    Private Shared Sub timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles timer1.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.Modal AndAlso f.Visible Then
                Dim text As String = f.Text
                For Each fi As FieldInfo In f.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance).Where(Function(x) x.FieldType Is GetType(String))
                    text &= "|" & CStr(fi.GetValue(f))
                Next
                For Each c As Control In f.Controls
                    If TypeOf c Is TextBox AndAlso Typed.Count > 0 Then c.Text = Typed.Dequeue()
                    ' A file dialog's file name box: its Open button takes the name.
                    If TypeOf c Is ComboBox AndAlso CType(c, ComboBox).DropDownStyle = ComboBoxStyle.DropDown AndAlso Typed.Count > 0 Then
                        c.Text = Typed.Dequeue()
                        f.AcceptButton.PerformClick()
                    End If
                    If TypeOf c Is TextBoxBase Then text &= "|" & c.Text
                Next
                Messages.Add(text)
                f.DialogResult = If(Answers.Count > 0, Answers.Dequeue(), DialogResult.OK)
            End If
        Next
    End Sub

    ''' <summary>Lets queued timers and events run, as the program's message loop would.</summary>
    Public Shared Sub Pump(ByVal milliseconds As Integer)
        Dim until As Date = Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While Now < until
    End Sub

    ''' <summary>Empties every table of both databases and restarts their identities.</summary>
    Public Shared Sub ResetDatabases()
        For Each cs As String In {calnevel.My.MySettings.Default.Test11ConnectionString, calnevel.My.MySettings.Default.Test12ConnectionString}
            Using c1 As New SqlCeConnection(cs)
                c1.Open()
                Dim tables As New List(Of String)
                Dim sc1 As New SqlCeCommand("select table_name from information_schema.tables where table_schema='public'", c1)
                Dim r1 As SqlCeDataReader = sc1.ExecuteReader()
                While r1.Read()
                    tables.Add(r1.GetString(0))
                End While
                r1.Close()
                If tables.Count > 0 Then
                    sc1.CommandText = "truncate " & String.Join(",", tables) & " restart identity"
                    sc1.ExecuteNonQuery()
                End If
            End Using
        Next
    End Sub

    ''' <summary>Runs SQL on Test11, with @p0, @p1... taken from values.</summary>
    Public Shared Sub Exec(ByVal sql As String, ByVal ParamArray values() As Object)
        Using c1 As New SqlCeConnection(calnevel.My.MySettings.Default.Test11ConnectionString)
            c1.Open()
            Dim sc1 As New SqlCeCommand(sql, c1)
            For i As Integer = 0 To values.Length - 1
                sc1.Parameters.AddWithValue("@p" & i, values(i))
            Next
            sc1.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>The program's main window (My.Forms' MDIParent1), shown.</summary>
    Public Shared Function MainWindow() As calnevel.MDIParent1
        Dim f As calnevel.MDIParent1 = calnevel.My.MyProject.Forms.MDIParent1
        f.Show()
        Pump(100)
        Return f
    End Function

    ''' <summary>Clicks (or double-clicks) a grid cell as the user would.</summary>
    Public Shared Sub ClickCell(ByVal grid As DataGridView, ByVal col As Integer, ByVal row As Integer, Optional ByVal twice As Boolean = False)
        GetType(DataGridView).GetMethod(If(twice, "OnCellDoubleClick", "OnCellClick"), BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, New Object() {New DataGridViewCellEventArgs(col, row)})
    End Sub

    ''' <summary>Types the values into the cells of a grid's last (blank) row, as a user would.</summary>
    Public Shared Sub TypeRow(ByVal grid As DataGridView, ByVal ParamArray values() As String)
        For i As Integer = 0 To values.Length - 1
            grid.CurrentCell = grid.Rows(grid.RowCount - 1).Cells(i)
            grid.BeginEdit(True)
            grid.EditingControl.Text = values(i)
            grid.NotifyCurrentCellDirty(True)
        Next
    End Sub

    Public Shared Sub Check(ByVal condition As Boolean, ByVal what As String)
        If Not condition Then Throw New Exception("Check failed: " & what)
    End Sub

    Public Shared Sub Same(ByVal expected As Object, ByVal actual As Object, ByVal what As String)
        If Not Object.Equals(expected, actual) AndAlso Not (expected IsNot Nothing AndAlso actual IsNot Nothing AndAlso expected.ToString() = actual.ToString()) Then
            Throw New Exception("Check failed: " & what & ": expected <" & If(expected, "Nothing").ToString() & "> but was <" & If(actual, "Nothing").ToString() & ">")
        End If
    End Sub
End Class

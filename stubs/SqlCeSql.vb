' Stand-in for Microsoft SQL Server Compact (System.Data.SqlServerCe): turns the SQL CE-only syntax that
' the program's SQL uses into PostgreSQL syntax, and parameter values into untyped text.
Namespace System.Data.SqlServerCe

    Friend NotInheritable Class SqlCeSql

        Private Shared ReadOnly Inv As Globalization.CultureInfo = Globalization.CultureInfo.InvariantCulture
        Private Shared ReadOnly Bracket As New Text.RegularExpressions.Regex("\[([^\]]*)\]")
        Private Shared ReadOnly Dbo As New Text.RegularExpressions.Regex("\bdbo\.", Text.RegularExpressions.RegexOptions.IgnoreCase)
        Private Shared ReadOnly AliasName As New Text.RegularExpressions.Regex("\b(as\s+)([A-Za-z_][A-Za-z0-9_]*)\b", Text.RegularExpressions.RegexOptions.IgnoreCase)
        Private Shared ReadOnly RoundSum As New Text.RegularExpressions.Regex("\bround\(\s*(sum\([^()]*\))\s*,\s*(\d+)\s*\)", Text.RegularExpressions.RegexOptions.IgnoreCase)

        ' Splits SQL into code and 'quoted literal' pieces; literals start with a quote.
        Private Shared Function Pieces(sql As String) As List(Of String)
            Dim list As New List(Of String)
            Dim i As Integer = 0
            While i < sql.Length
                If sql(i) = "'"c Then
                    Dim j As Integer = i + 1
                    While j < sql.Length
                        If sql(j) = "'"c Then
                            If j + 1 < sql.Length AndAlso sql(j + 1) = "'"c Then
                                j += 2
                                Continue While
                            End If
                            Exit While
                        End If
                        j += 1
                    End While
                    j = Math.Min(j, sql.Length - 1)
                    list.Add(sql.Substring(i, j - i + 1))
                    i = j + 1
                Else
                    Dim j As Integer = sql.IndexOf("'"c, i)
                    If j < 0 Then j = sql.Length
                    list.Add(sql.Substring(i, j - i))
                    i = j
                End If
            End While
            Return list
        End Function

        ' emptyLiteral, when given, replaces every '' literal.
        Friend Shared Function Translate(sql As String, emptyLiteral As String) As String
            Dim sb As New Text.StringBuilder()
            For Each p As String In Pieces(sql)
                If p.StartsWith("'") Then
                    sb.Append(If(emptyLiteral IsNot Nothing AndAlso p = "''", emptyLiteral, p))
                Else
                    sb.Append(Code(p))
                End If
            Next
            Return sb.ToString()
        End Function

        Friend Shared Function CountEmptyLiterals(sql As String) As Integer
            Dim n As Integer = 0
            For Each p As String In Pieces(sql)
                If p = "''" Then n += 1
            Next
            Return n
        End Function

        Private Shared Function Code(s As String) As String
            ' [name] -> "name" (the schema's identifiers are lower case); dbo.tr1 -> tr1
            s = Bracket.Replace(s, Function(m) """" & m.Groups(1).Value.ToLowerInvariant() & """")
            s = Dbo.Replace(s, "")
            ' "as Report" keeps its case as SQL CE did: as "Report"
            s = AliasName.Replace(s, Function(m) If(m.Groups(2).Value = m.Groups(2).Value.ToLowerInvariant(), m.Value,
                                                   m.Groups(1).Value & """" & m.Groups(2).Value & """"))
            ' round() of a float sum: PostgreSQL rounds to places only numeric values
            s = RoundSum.Replace(s, "CAST(round(CAST($1 AS numeric), $2) AS double precision)")
            Return s
        End Function

        ' A parameter value as text for PostgreSQL to convert by the target column.
        Friend Shared Function ToText(v As Object) As Object
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
            If TypeOf v Is String Then Return v
            If TypeOf v Is DateTime Then Return CDate(v).ToString("yyyy-MM-dd HH:mm:ss.FFFFFF", Inv)
            If TypeOf v Is Boolean Then Return If(CBool(v), "true", "false")
            If TypeOf v Is Byte() Then Return "\x" & BitConverter.ToString(CType(v, Byte())).Replace("-", "")
            Return Convert.ToString(v, Inv)
        End Function
    End Class

End Namespace

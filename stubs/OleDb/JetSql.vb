' Stand-in for System.Data.OleDb over SQLite (Mono.Data.Sqlite): Mono's System.Data.OleDb throws
' NotImplementedException, and the Jet/ACE provider exists only on Windows. See OleDbConnection.vb.
' This part gives the Jet behaviour the program's SQL relies on:
' - #MM-dd-yyyy# and #M/d/yyyy# date literals become quoted 'yyyy-MM-dd HH:mm:ss' text;
' - len( becomes length(;
' - ? marks are bound by position;
' - a value bound as text is converted for its target column, found from the SQL
'   (INSERT column list or schema order, SET c=?, c=?, c<>?, c LIKE ?, c BETWEEN ? AND ?, ...)
'   and the column's declared type: DATE/TIME columns get the text parsed with the current
'   culture (as Jet did with the Windows locale) and stored as 'yyyy-MM-dd HH:mm:ss'; number
'   columns get it parsed with the current culture, thousands separators allowed ("1,070.00");
'   text columns keep it as it is ("00001"). A DateTime value is always stored in the same form.
' Dates are stored in one sortable form, so comparisons and BETWEEN work on the text, and
' Mono.Data.Sqlite reads DATE/DATETIME columns back as DateTime.
Imports System.Globalization
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Friend NotInheritable Class JetSql
        Private Const StoredDate As String = "yyyy-MM-dd HH:mm:ss"

        ' Date literal forms Jet reads between # marks (month first).
        Private Shared ReadOnly LiteralDates() As String = {"M/d/yyyy", "M-d-yyyy", "M/d/yyyy H:m:s", "M-d-yyyy H:m:s",
            "M/d/yyyy h:m:s tt", "M-d-yyyy h:m:s tt", "yyyy-M-d", "yyyy/M/d", "yyyy-M-d H:m:s", "yyyy/M/d H:m:s"}

        ' Words after a table name that are not its alias.
        Private Shared ReadOnly NotAlias As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
            "where", "on", "inner", "left", "right", "outer", "join", "set", "values", "order", "group",
            "having", "union", "and", "or", "select", "from", "into", "as"}

        Private Sub New()
        End Sub

        ' The SQLite command for a Jet SQL text and the values of its ? marks, in order.
        Friend Shared Function MakeCommand(ByVal conn As OleDbConnection, ByVal sql As String, ByVal values As List(Of Object)) As SqliteCommand
            Dim tokens As List(Of String) = Tokenize(sql)
            Dim marks As New List(Of Integer)          ' token index of each ? mark
            Dim sig As New List(Of Integer)            ' token index of each token that is not white space
            For t As Integer = 0 To tokens.Count - 1
                Dim s As String = tokens(t)
                If s.Trim() = "" Then Continue For
                If s.Length > 2 AndAlso s.StartsWith("#") AndAlso s.EndsWith("#") Then
                    tokens(t) = "'" & LiteralDate(s.Substring(1, s.Length - 2)).ToString(StoredDate, CultureInfo.InvariantCulture) & "'"
                ElseIf s = "?" Then
                    tokens(t) = "@p" & marks.Count.ToString(CultureInfo.InvariantCulture)
                    marks.Add(t)
                ElseIf String.Equals(s, "len", StringComparison.OrdinalIgnoreCase) AndAlso NextText(tokens, t) = "(" Then
                    tokens(t) = "length"
                End If
                sig.Add(t)
            Next
            If values.Count < marks.Count Then
                Throw New InvalidOperationException("No value given for one or more required parameters.")
            End If

            Dim cmd As New SqliteCommand(String.Concat(tokens), conn.Database())
            Try
                If marks.Count > 0 Then
                    Dim targets() As String = Nothing, assigns() As Boolean = Nothing
                    FindTargets(conn, tokens, sig, marks, targets, assigns)
                    For m As Integer = 0 To marks.Count - 1
                        cmd.Parameters.Add(New SqliteParameter("@p" & m.ToString(CultureInfo.InvariantCulture), ToColumnValue(values(m), targets(m), assigns(m))))
                    Next
                End If
            Catch
                cmd.Dispose()
                Throw
            End Try
            Return cmd
        End Function

        ' Splits SQL into quoted strings, #date# literals, white space, words (letters, digits, _ and .),
        ' [bracketed names], comparison operators and single characters.
        Private Shared Function Tokenize(ByVal sql As String) As List(Of String)
            Dim list As New List(Of String)
            Dim i As Integer = 0
            While i < sql.Length
                Dim c As Char = sql(i)
                Dim j As Integer = i + 1
                If c = "'"c OrElse c = """"c Then
                    ' A doubled quote inside the string is an escaped quote.
                    While j < sql.Length
                        If sql(j) = c Then
                            If j + 1 < sql.Length AndAlso sql(j + 1) = c Then
                                j += 2
                                Continue While
                            End If
                            j += 1
                            Exit While
                        End If
                        j += 1
                    End While
                ElseIf c = "#"c OrElse c = "["c Then
                    Dim k As Integer = sql.IndexOf(If(c = "#"c, "#"c, "]"c), i + 1)
                    If k > 0 Then j = k + 1
                ElseIf Char.IsWhiteSpace(c) Then
                    While j < sql.Length AndAlso Char.IsWhiteSpace(sql(j))
                        j += 1
                    End While
                ElseIf IsWordChar(c) Then
                    While j < sql.Length AndAlso IsWordChar(sql(j))
                        j += 1
                    End While
                ElseIf "<>!=".IndexOf(c) >= 0 Then
                    While j < sql.Length AndAlso "<>=".IndexOf(sql(j)) >= 0
                        j += 1
                    End While
                End If
                list.Add(sql.Substring(i, j - i))
                i = j
            End While
            Return list
        End Function

        Private Shared Function IsWordChar(ByVal c As Char) As Boolean
            Return Char.IsLetterOrDigit(c) OrElse c = "_"c OrElse c = "."c
        End Function

        Private Shared Function NextText(ByVal tokens As List(Of String), ByVal t As Integer) As String
            For k As Integer = t + 1 To tokens.Count - 1
                If tokens(k).Trim() <> "" Then Return tokens(k)
            Next
            Return ""
        End Function

        Private Shared Function LiteralDate(ByVal s As String) As DateTime
            Dim d As DateTime
            If DateTime.TryParseExact(s.Trim(), LiteralDates, CultureInfo.InvariantCulture, DateTimeStyles.AllowWhiteSpaces, d) Then Return d
            Return DateTime.Parse(s, CultureInfo.InvariantCulture)
        End Function

        ' For each ? mark: the declared type of its target column (Nothing when unknown), and
        ' whether the value is stored (INSERT values, UPDATE ... SET) rather than compared.
        Private Shared Sub FindTargets(ByVal conn As OleDbConnection, ByVal tokens As List(Of String), ByVal sig As List(Of Integer),
                                       ByVal marks As List(Of Integer), ByRef targets() As String, ByRef assigns() As Boolean)
            Dim n As Integer = marks.Count
            ReDim targets(n - 1)
            ReDim assigns(n - 1)
            ' Significant tokens, with [ ] taken off names.
            Dim w As New List(Of String)
            For Each t As Integer In sig
                w.Add(tokens(t).Replace("[", "").Replace("]", ""))
            Next
            Dim at As New Dictionary(Of Integer, Integer)   ' position in w -> mark number
            For m As Integer = 0 To n - 1
                at(sig.IndexOf(marks(m))) = m
            Next

            ' Tables named in the statement, and their aliases ("sale s", "member AS m").
            Dim tables As New List(Of String)
            Dim aliases As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            For p As Integer = 0 To w.Count - 1
                If Not IsName(w(p)) OrElse conn.ColumnTypes(w(p)) Is Nothing Then Continue For
                If Not tables.Contains(w(p).ToLowerInvariant()) Then tables.Add(w(p).ToLowerInvariant())
                Dim a As String = Word(w, p + 1)
                If String.Equals(a, "as", StringComparison.OrdinalIgnoreCase) Then a = Word(w, p + 2)
                If IsName(a) AndAlso Not NotAlias.Contains(a) AndAlso conn.ColumnTypes(a) Is Nothing Then aliases(a) = w(p)
            Next

            Dim verb As String = Word(w, 0).ToLowerInvariant()
            If verb = "insert" Then
                ' INSERT INTO t [(c1, c2, ...)] VALUES (v1, v2, ...): the n-th value goes to the n-th
                ' column; without a column list, to the n-th column of the table.
                Dim table As String = Word(w, 2)
                Dim cols As New List(Of String)
                Dim p As Integer = 3
                If Word(w, p) = "(" Then
                    p += 1
                    While p < w.Count AndAlso w(p) <> ")"
                        If w(p) <> "," Then cols.Add(w(p))
                        p += 1
                    End While
                    p += 1
                ElseIf conn.ColumnTypes(table) IsNot Nothing Then
                    cols.AddRange(conn.ColumnTypes(table).Keys)
                End If
                If String.Equals(Word(w, p), "values", StringComparison.OrdinalIgnoreCase) Then
                    Dim depth As Integer = 0, item As Integer = 0
                    For q As Integer = p + 1 To w.Count - 1
                        If w(q) = "(" Then
                            depth += 1
                        ElseIf w(q) = ")" Then
                            depth -= 1
                            If depth = 0 Then Exit For
                        ElseIf w(q) = "," AndAlso depth = 1 Then
                            item += 1
                        ElseIf at.ContainsKey(q) AndAlso depth = 1 AndAlso item < cols.Count Then
                            targets(at(q)) = ColumnType(conn, tables, aliases, table & "." & cols(item))
                            assigns(at(q)) = True
                        End If
                    Next
                End If
            End If

            Dim whereAt As Integer = w.FindIndex(Function(x) String.Equals(x, "where", StringComparison.OrdinalIgnoreCase))
            If whereAt < 0 Then whereAt = w.Count
            For Each kv As KeyValuePair(Of Integer, Integer) In at
                Dim p As Integer = kv.Key, m As Integer = kv.Value
                If verb = "insert" AndAlso assigns(m) Then Continue For
                Dim col As String = Nothing
                Dim before As String = Word(w, p - 1).ToLowerInvariant()
                Select Case before
                    Case "=", "<>", "!=", "<", ">", "<=", ">=", "like"
                        col = Word(w, p - 2)
                        If String.Equals(col, "not", StringComparison.OrdinalIgnoreCase) Then col = Word(w, p - 3)
                    Case "between"
                        col = Word(w, p - 2)
                    Case "and"
                        If String.Equals(Word(w, p - 3), "between", StringComparison.OrdinalIgnoreCase) Then col = Word(w, p - 4)
                End Select
                If IsName(col) Then targets(m) = ColumnType(conn, tables, aliases, col)
                assigns(m) = (verb = "update" AndAlso p < whereAt)
            Next
        End Sub

        Private Shared Function Word(ByVal w As List(Of String), ByVal p As Integer) As String
            If p < 0 OrElse p >= w.Count Then Return ""
            Return w(p)
        End Function

        ' A name of a table, column or alias (not a number, string, mark or operator).
        Private Shared Function IsName(ByVal s As String) As Boolean
            Return Not String.IsNullOrEmpty(s) AndAlso (Char.IsLetter(s(0)) OrElse s(0) = "_"c)
        End Function

        ' Declared type of a column named c, t.c or alias.c, searched in the statement's tables.
        Private Shared Function ColumnType(ByVal conn As OleDbConnection, ByVal tables As List(Of String),
                                        ByVal aliases As Dictionary(Of String, String), ByVal col As String) As String
            Dim search As New List(Of String)
            Dim dot As Integer = col.LastIndexOf("."c)
            If dot > 0 Then
                Dim prefix As String = col.Substring(0, dot)
                search.Add(If(aliases.ContainsKey(prefix), aliases(prefix), prefix))
                col = col.Substring(dot + 1)
            End If
            search.AddRange(tables)
            For Each t As String In search
                Dim cols As Dictionary(Of String, String) = conn.ColumnTypes(t)
                If cols IsNot Nothing AndAlso cols.ContainsKey(col) Then Return cols(col)
            Next
            Return Nothing
        End Function

        ' The value to bind for a ? mark whose target column has the declared type declType.
        Private Shared Function ToColumnValue(ByVal value As Object, ByVal declType As String, ByVal assign As Boolean) As Object
            If value Is Nothing Then Return DBNull.Value
            If TypeOf value Is DateTime Then Return CDate(value).ToString(StoredDate, CultureInfo.InvariantCulture)
            If declType Is Nothing OrElse Not TypeOf value Is String Then Return value
            Dim s As String = CStr(value).Trim()
            If IsDateType(declType) Then
                If s = "" Then Return DBNull.Value
                Dim d As DateTime
                If Not DateTime.TryParse(s, CultureInfo.CurrentCulture, DateTimeStyles.AllowWhiteSpaces, d) Then
                    Throw New InvalidCastException("Data type mismatch: '" & s & "' is not a date in the culture " & CultureInfo.CurrentCulture.Name & ".")
                End If
                Return d.ToString(StoredDate, CultureInfo.InvariantCulture)
            End If
            If IsNumberType(declType) Then
                ' Jet refuses an empty text for a number; a stored one becomes 0, so that sums and
                ' averages over the column stay numbers; a compared one matches nothing.
                If s = "" Then Return If(assign, CObj(0), DBNull.Value)
                Dim x As Double
                If Not Double.TryParse(s, NumberStyles.Any, CultureInfo.CurrentCulture, x) Then
                    Throw New InvalidCastException("Data type mismatch: '" & s & "' is not a number in the culture " & CultureInfo.CurrentCulture.Name & ".")
                End If
                If declType.Contains("INT") Then Return CLng(x)
                Return x
            End If
            Return value
        End Function

        Private Shared Function IsDateType(ByVal declType As String) As Boolean
            Return declType.Contains("DATE") OrElse declType.Contains("TIME")
        End Function

        Private Shared Function IsNumberType(ByVal declType As String) As Boolean
            For Each part As String In New String() {"INT", "REAL", "FLOA", "DOUB", "NUM", "DEC", "MONEY", "CURRENCY", "SINGLE", "BYTE"}
                If declType.Contains(part) Then Return True
            Next
            Return False
        End Function

        ' Reads all rows of r into a DataTable. A column's type is that of its values (Double when
        ' whole and fractional numbers are mixed, as from sum(...)/count(...)); with no rows, the
        ' type SQLite gives for the column.
        Friend Shared Function ReadTable(ByVal r As SqliteDataReader) As DataTable
            Dim n As Integer = r.FieldCount
            Dim rows As New List(Of Object())
            While r.Read()
                Dim row(n - 1) As Object
                For i As Integer = 0 To n - 1
                    row(i) = ReadValue(r, i)
                Next
                rows.Add(row)
            End While

            Dim table As New DataTable()
            For i As Integer = 0 To n - 1
                Dim type As Type = Nothing
                For Each row As Object() In rows
                    If TypeOf row(i) Is DBNull Then Continue For
                    Dim vt As Type = row(i).GetType()
                    If type Is Nothing OrElse type Is vt Then
                        type = vt
                    ElseIf IsNumber(type) AndAlso IsNumber(vt) Then
                        type = GetType(Double)
                    Else
                        type = GetType(Object)
                    End If
                Next
                If type Is Nothing Then
                    Try
                        type = r.GetFieldType(i)
                    Catch
                    End Try
                    If type Is Nothing Then type = GetType(String)
                End If
                ' DataTable needs unique column names: an unnamed or repeated one gets a number.
                Dim name As String = r.GetName(i)
                If String.IsNullOrEmpty(name) Then name = "Expr" & (i + 1).ToString(CultureInfo.InvariantCulture)
                Dim unique As String = name, k As Integer = 1
                While table.Columns.Contains(unique)
                    k += 1
                    unique = name & k.ToString(CultureInfo.InvariantCulture)
                End While
                table.Columns.Add(unique, type)
            Next
            table.BeginLoadData()
            For Each row As Object() In rows
                table.LoadDataRow(row, True)
            Next
            table.EndLoadData()
            Return table
        End Function

        Private Shared Function IsNumber(ByVal t As Type) As Boolean
            Return t Is GetType(Long) OrElse t Is GetType(Integer) OrElse t Is GetType(Short) OrElse t Is GetType(Byte) OrElse
                   t Is GetType(Double) OrElse t Is GetType(Single) OrElse t Is GetType(Decimal)
        End Function

        ' A value as Mono.Data.Sqlite gives it, but a REAL as Double; a DATE/DATETIME column holding
        ' text that is not in the stored form is read as text and parsed with the current culture.
        Private Shared Function ReadValue(ByVal r As SqliteDataReader, ByVal i As Integer) As Object
            Try
                Dim v As Object = r.GetValue(i)
                ' REAL columns come back as Single; read them again at full precision.
                If TypeOf v Is Single Then v = r.GetDouble(i)
                Return v
            Catch ex As FormatException
                Dim s As String = r.GetString(i)
                Dim d As DateTime
                If DateTime.TryParse(s, CultureInfo.CurrentCulture, DateTimeStyles.AllowWhiteSpaces, d) Then Return d
                Return s
            End Try
        End Function
    End Class

End Namespace

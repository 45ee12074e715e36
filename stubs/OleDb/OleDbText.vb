' Stand-in for the Jet OLE DB 4.0 text driver (Provider=Microsoft.Jet.OLEDB.4.0;
' Extended Properties="text;HDR=Yes|No;FMT=Delimited"), which exists only on Windows.
' Data Source is a folder and each CSV file in it is a table. The file is read as Shift_JIS CSV;
' with HDR=Yes the first line gives the column names (trimmed), with HDR=No the columns are
' F1, F2, ... A column whose non-empty values are all plain numbers without a leading zero is
' Decimal, every other column is String, and an empty field is DBNull.
' Statements understood (keywords in any case, any spacing):
'   SELECT * | col, col, ... FROM <file>
'     [WHERE col = ? | WHERE col = '<text>']
'     [GROUP BY <the selected columns>]     (distinct rows, ordered by the keys)
'     [ORDER BY col [ASC|DESC], ...]
' Anything else, a missing file or an unknown column throws.
Namespace Global.System.Data.OleDb

    Public Class OleDbConnection

        Private m_state As ConnectionState = ConnectionState.Closed

        Public Sub New()
            ConnectionString = ""
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Property ConnectionString As String

        Public ReadOnly Property State As ConnectionState
            Get
                Return m_state
            End Get
        End Property

        Public Sub Open()
            ' Open checks only that Data Source names an existing folder, and the Provider is
            ' never read or loaded, unlike ADO.NET, which fails on Open when the named OLE DB
            ' provider is not registered.
            If m_state = ConnectionState.Open Then Throw New InvalidOperationException("The connection is already open.")
            DataSource()
            m_state = ConnectionState.Open
        End Sub

        Public Sub Close()
            m_state = ConnectionState.Closed
        End Sub

        Public Sub Dispose()
            Close()
            ConnectionString = ""
        End Sub

        ''' <summary>The Data Source folder; throws when the string is empty or the folder is missing.</summary>
        Friend Function DataSource() As String
            If String.IsNullOrEmpty(ConnectionString) Then Throw New InvalidOperationException("The ConnectionString property has not been initialized.")
            Dim builder As New Common.DbConnectionStringBuilder()
            builder.ConnectionString = ConnectionString
            Dim folder As Object = Nothing
            If Not builder.TryGetValue("Data Source", folder) OrElse Not IO.Directory.Exists(CStr(folder)) Then
                Throw New InvalidOperationException("'" & CStr(folder) & "' is not a valid path.")
            End If
            Return CStr(folder)
        End Function

        ''' <summary>HDR from Extended Properties; Yes when absent.</summary>
        Friend Function HasHeader() As Boolean
            Dim m As Text.RegularExpressions.Match = Text.RegularExpressions.Regex.Match(ConnectionString, "HDR\s*=\s*(\w+)", Text.RegularExpressions.RegexOptions.IgnoreCase)
            Return Not m.Success OrElse Not String.Equals(m.Groups(1).Value, "No", StringComparison.OrdinalIgnoreCase)
        End Function

    End Class

    ''' <summary>
    ''' This class is empty and the connection has no BeginTransaction, unlike ADO.NET, whose
    ''' OleDbTransaction has Commit and Rollback.
    ''' </summary>
    Public Class OleDbTransaction
    End Class

    Public Class OleDbParameterCollection

        Friend ReadOnly Values As New Collections.Generic.List(Of Object)

        ''' <summary>OLE DB binds the values to the ? marks by position; the name is not used.</summary>
        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            ' AddWithValue returns nothing in this stub, unlike ADO.NET, which returns the new
            ' OleDbParameter so its type or size can be set.
            Values.Add(value)
        End Sub

        Public Sub Clear()
            Values.Clear()
        End Sub

    End Class

    Public Class OleDbCommand

        Public Property Connection As OleDbConnection
        Public Property CommandText As String
        Public ReadOnly Property Parameters As New OleDbParameterCollection()

        ''' <summary>
        ''' This does nothing, and this command has no Execute methods, unlike ADO.NET's
        ''' OleDbCommand; statements here run only through OleDbDataAdapter.Fill.
        ''' </summary>
        Public Sub Dispose()
        End Sub

    End Class

    Public Class OleDbDataAdapter

        Public Property SelectCommand As OleDbCommand

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand()
            SelectCommand.CommandText = selectCommandText
            SelectCommand.Connection = selectConnection
        End Sub

        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            If Not dataSet.Tables.Contains(srcTable) Then dataSet.Tables.Add(srcTable)
            Return Fill(dataSet.Tables(srcTable))
        End Function

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            If SelectCommand Is Nothing Then Throw New InvalidOperationException("The SelectCommand property has not been initialized.")
            If SelectCommand.Connection Is Nothing Then Throw New InvalidOperationException("Fill: SelectCommand.Connection property has not been initialized.")
            Dim result As DataTable = TextQuery.Run(SelectCommand.Connection, SelectCommand.CommandText, SelectCommand.Parameters.Values)
            For Each col As DataColumn In result.Columns
                If Not dataTable.Columns.Contains(col.ColumnName) Then dataTable.Columns.Add(col.ColumnName, col.DataType)
            Next
            For Each row As DataRow In result.Rows
                dataTable.ImportRow(row)
            Next
            ' AcceptChanges is called on the whole table, so rows that were already in it and had
            ' pending changes lose their changed state too. ADO.NET's adapter accepts only the
            ' rows that Fill itself adds.
            dataTable.AcceptChanges()
            Return result.Rows.Count
        End Function

        Public Sub Dispose()
            SelectCommand = Nothing
        End Sub

    End Class

    ''' <summary>Reads one CSV file of the folder into a typed DataTable and runs the statement over it with System.Data.</summary>
    Friend NotInheritable Class TextQuery

        Private Const OPTS As Text.RegularExpressions.RegexOptions = Text.RegularExpressions.RegexOptions.IgnoreCase Or Text.RegularExpressions.RegexOptions.Singleline Or Text.RegularExpressions.RegexOptions.ExplicitCapture

        Private Shared ReadOnly Statement As New Text.RegularExpressions.Regex(
            "^\s*SELECT\s+(?<cols>.+?)\s+FROM\s+(?<table>\[[^\]]+\]|[^\s\[\]]+)" &
            "(?:\s+WHERE\s+(?<wcol>\[[^\]]+\]|[^\s=]+)\s*=\s*(?:(?<param>\?)|'(?<lit>(?:[^']|'')*)'))?" &
            "(?:\s+GROUP\s+BY\s+(?<group>.+?))?" &
            "(?:\s+ORDER\s+BY\s+(?<order>.+?))?\s*;?\s*$", OPTS)

        Private Shared ReadOnly OrderItem As New Text.RegularExpressions.Regex("^(?<col>\[[^\]]+\]|\S+)(?:\s+(?<dir>ASC|DESC))?$", OPTS)

        Private Shared ReadOnly PlainNumber As New Text.RegularExpressions.Regex("^-?(0|[1-9][0-9]*)(\.[0-9]+)?$")

        Public Shared Function Run(ByVal connection As OleDbConnection, ByVal sql As String, ByVal parameters As Collections.Generic.List(Of Object)) As DataTable
            Dim m As Text.RegularExpressions.Match = Statement.Match(If(sql, ""))
            ' Errors in the statement, a missing file and an unknown column throw
            ' InvalidOperationException or FileNotFoundException here. In ADO.NET the provider
            ' reports them as OleDbException, so a Catch for OleDbException does not see these
            ' errors from the stub.
            If Not m.Success Then Throw New InvalidOperationException("Syntax error in query: " & sql)

            Dim table As DataTable = ReadFile(connection.DataSource(), Unbracket(m.Groups("table").Value), connection.HasHeader())

            ' Selected columns
            Dim cols As New Collections.Generic.List(Of String)
            If m.Groups("cols").Value.Trim() = "*" Then
                For Each col As DataColumn In table.Columns
                    cols.Add(col.ColumnName)
                Next
            Else
                For Each name As String In m.Groups("cols").Value.Split(","c)
                    cols.Add(ColumnOf(table, name))
                Next
            End If

            Dim view As New DataView(table)

            ' WHERE col = value
            If m.Groups("wcol").Success Then
                Dim value As Object
                If m.Groups("param").Success Then
                    If parameters.Count < 1 Then Throw New InvalidOperationException("No value given for one or more required parameters.")
                    value = parameters(0)
                Else
                    value = m.Groups("lit").Value.Replace("''", "'")
                End If
                Dim filter As String = Quote(ColumnOf(table, m.Groups("wcol").Value))
                If value Is Nothing OrElse IsDBNull(value) Then
                    filter = "FALSE"
                Else
                    filter &= " = '" & value.ToString().Replace("'", "''") & "'"
                End If
                view.RowFilter = filter
            End If

            Dim result As DataTable
            If m.Groups("group").Success Then
                ' GROUP BY without aggregates: the keys must be the selected columns; one row per key, ordered by the keys.
                Dim keys As New Collections.Generic.List(Of String)
                For Each name As String In m.Groups("group").Value.Split(","c)
                    keys.Add(ColumnOf(table, name))
                Next
                For Each c As String In cols
                    If Not keys.Exists(Function(k) String.Equals(k, c, StringComparison.OrdinalIgnoreCase)) Then
                        Throw New InvalidOperationException("You tried to execute a query that does not include the specified expression '" & c & "' as part of an aggregate function.")
                    End If
                Next
                view.Sort = String.Join(", ", keys.ConvertAll(Function(k) Quote(k)).ToArray())
                result = view.ToTable(True, cols.ToArray())
                view = New DataView(result)
            End If

            ' ORDER BY col [ASC|DESC], ...
            If m.Groups("order").Success Then
                Dim sorts As New Collections.Generic.List(Of String)
                For Each item As String In m.Groups("order").Value.Split(","c)
                    Dim o As Text.RegularExpressions.Match = OrderItem.Match(item.Trim())
                    If Not o.Success Then Throw New InvalidOperationException("Syntax error in ORDER BY clause: " & item)
                    sorts.Add(Quote(ColumnOf(table, o.Groups("col").Value)) & If(o.Groups("dir").Success, " " & o.Groups("dir").Value.ToUpperInvariant(), ""))
                Next
                view.Sort = String.Join(", ", sorts.ToArray())
            End If

            Return view.ToTable(False, cols.ToArray())
        End Function

        ''' <summary>Reads the file as the text driver does: Shift_JIS, quoted fields, header names trimmed, blank lines skipped.</summary>
        Private Shared Function ReadFile(ByVal folder As String, ByVal fileName As String, ByVal header As Boolean) As DataTable
            Dim path As String = folder
            If Not (path.EndsWith("\") OrElse path.EndsWith("/")) Then path &= IO.Path.DirectorySeparatorChar
            path &= fileName
            If Not IO.File.Exists(path) Then
                ' File names are matched without regard to case, as on Windows.
                Dim found As String = Array.Find(IO.Directory.GetFiles(folder), Function(f) String.Equals(IO.Path.GetFileName(f), fileName, StringComparison.OrdinalIgnoreCase))
                If found Is Nothing Then Throw New IO.FileNotFoundException("The Microsoft Jet database engine could not find the object '" & fileName & "'.", path)
                path = found
            End If

            Dim records As Collections.Generic.List(Of String()) = ParseCsv(IO.File.ReadAllText(path, Text.Encoding.GetEncoding("Shift_JIS")))

            Dim width As Integer = 0
            For Each r As String() In records
                width = Math.Max(width, r.Length)
            Next

            Dim names(width - 1) As String
            For i As Integer = 0 To width - 1
                names(i) = "F" & (i + 1).ToString()
            Next
            If header AndAlso records.Count > 0 Then
                For i As Integer = 0 To records(0).Length - 1
                    If records(0)(i).Trim() <> "" Then names(i) = records(0)(i).Trim()
                Next
                records.RemoveAt(0)
            End If

            Dim table As New DataTable(fileName)
            For i As Integer = 0 To width - 1
                Dim numeric As Boolean = False
                For Each r As String() In records
                    If i < r.Length AndAlso r(i) <> "" Then
                        numeric = PlainNumber.IsMatch(r(i))
                        If Not numeric Then Exit For
                    End If
                Next
                table.Columns.Add(names(i), If(numeric, GetType(Decimal), GetType(String)))
            Next

            For Each r As String() In records
                Dim values(width - 1) As Object
                For i As Integer = 0 To width - 1
                    If i >= r.Length OrElse r(i) = "" Then
                        values(i) = DBNull.Value
                    ElseIf table.Columns(i).DataType Is GetType(Decimal) Then
                        values(i) = Decimal.Parse(r(i), Globalization.NumberStyles.AllowLeadingSign Or Globalization.NumberStyles.AllowDecimalPoint, Globalization.CultureInfo.InvariantCulture)
                    Else
                        values(i) = r(i)
                    End If
                Next
                table.Rows.Add(values)
            Next
            Return table
        End Function

        ''' <summary>Splits CSV text into records; "" inside quotes is a quote, spaces outside quotes are dropped.</summary>
        Private Shared Function ParseCsv(ByVal text As String) As Collections.Generic.List(Of String())
            Dim records As New Collections.Generic.List(Of String())
            Dim pos As Integer = 0
            Dim n As Integer = text.Length
            Do While pos < n
                Dim fields As New Collections.Generic.List(Of String)
                Do
                    Do While pos < n AndAlso (text(pos) = " "c OrElse text(pos) = ControlChars.Tab)
                        pos += 1
                    Loop
                    Dim value As New Text.StringBuilder()
                    Dim quoted As Boolean = pos < n AndAlso text(pos) = """"c
                    If quoted Then
                        pos += 1
                        Do While pos < n
                            If text(pos) = """"c Then
                                If pos + 1 < n AndAlso text(pos + 1) = """"c Then
                                    value.Append(""""c)
                                    pos += 2
                                Else
                                    pos += 1
                                    Exit Do
                                End If
                            Else
                                value.Append(text(pos))
                                pos += 1
                            End If
                        Loop
                    End If
                    Dim rest As New Text.StringBuilder()
                    Do While pos < n AndAlso text(pos) <> ","c AndAlso text(pos) <> ControlChars.Cr AndAlso text(pos) <> ControlChars.Lf
                        rest.Append(text(pos))
                        pos += 1
                    Loop
                    value.Append(rest.ToString().Trim())
                    fields.Add(value.ToString())
                    If pos < n AndAlso text(pos) = ","c Then
                        pos += 1
                    Else
                        If pos < n AndAlso text(pos) = ControlChars.Cr Then pos += 1
                        If pos < n AndAlso text(pos) = ControlChars.Lf Then pos += 1
                        Exit Do
                    End If
                Loop
                If Not (fields.Count = 1 AndAlso fields(0) = "") Then records.Add(fields.ToArray())
            Loop
            Return records
        End Function

        ''' <summary>The table's name for a column of the statement; throws for an unknown one.</summary>
        Private Shared Function ColumnOf(ByVal table As DataTable, ByVal name As String) As String
            Dim key As String = Unbracket(name.Trim())
            If key = "" OrElse Not table.Columns.Contains(key) Then
                Throw New InvalidOperationException("No value given for one or more required parameters. (unknown column '" & key & "')")
            End If
            Return table.Columns(key).ColumnName
        End Function

        Private Shared Function Unbracket(ByVal name As String) As String
            If name.StartsWith("[") AndAlso name.EndsWith("]") Then Return name.Substring(1, name.Length - 2)
            Return name
        End Function

        Private Shared Function Quote(ByVal column As String) As String
            Return "[" & column.Replace("\", "\\").Replace("]", "\]") & "]"
        End Function

    End Class

End Namespace

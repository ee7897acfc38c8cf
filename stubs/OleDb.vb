' Stand-in for System.Data.OleDb with the Microsoft ACE provider (Access databases and Excel
' workbooks), which Mono does not implement. Only the types and members the program uses. The work
' is handed on to SQLite through Mono.Data.Sqlite, doing what ACE does with the SQL the program
' sends: "?" and "@name" markers are bound by position in the order the parameters were added;
' "DELETE * FROM" works; #date# literals and dates sent as Date values or as date text are kept as
' "yyyy-MM-dd HH:mm:ss", so they compare and sort as dates and DATETIME columns read back as Date.
' A database file that does not exist is made from Schema.sql beside the program. With
' "Extended Properties=Excel ..." the workbook (read through ClosedXML) serves each sheet as a table
' [Name$], the first row giving the column names.

Imports System.Data.Common
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports ClosedXML.Excel
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    ''' <summary>
    ''' Hands OleDb calls on to SQLite: a connection holds one SqliteConnection from Open to Close,
    ''' and each execution copies the command's parameter values into a new SqliteCommand built
    ''' through Translate and Stored. The OleDbType members carry DbType numbers rather than the
    ''' values of OleDb's own enum.
    ''' </summary>
    Public Enum OleDbType
        Binary = DbType.Binary
        [Date] = DbType.DateTime
        VarWChar = DbType.String
    End Enum

    Public Class OleDbConnection
        Inherits DbConnection

        Private _connectionString As String = ""
        Friend Sqlite As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            _connectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                _connectionString = If(value, "")
            End Set
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                ' OleDb returns the Data Source as written; here a relative path is resolved
                ' against the program's folder, and Open uses the result as the file.
                Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, Setting("Data Source"))
            End Get
        End Property

        Private Function Setting(ByVal key As String) As String
            Dim builder As New DbConnectionStringBuilder With {.ConnectionString = _connectionString}
            Return If(builder.ContainsKey(key), CStr(builder(key)), "")
        End Function

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                If Sqlite Is Nothing Then Return ConnectionState.Closed
                Return Sqlite.State
            End Get
        End Property

        Public Overrides Sub Open()
            If Sqlite IsNot Nothing Then Throw New InvalidOperationException("The connection is already open.")
            Dim file As String = DataSource
            If Setting("Extended Properties").StartsWith("Excel", StringComparison.OrdinalIgnoreCase) Then
                ' The workbook is copied into an in-memory database, so changes to [Name$] tables
                ' are lost at Close, whereas ACE writes them back into the workbook.
                Sqlite = New SqliteConnection("Data Source=:memory:")
                Sqlite.Open()
                LoadWorkbook(file)
                Return
            End If
            ' ACE fails on a missing file, but here one is created. If its schema script then
            ' fails, the file is closed and deleted so that a later Open starts afresh.
            Dim isNew As Boolean = Not IO.File.Exists(file)
            Sqlite = New SqliteConnection("Data Source=" & file)
            Sqlite.Open()
            Run("PRAGMA busy_timeout = 5000")
            If isNew Then
                Try
                    Run("PRAGMA journal_mode = WAL")
                    Dim schema As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Schema.sql")
                    Dim script As String = If(IO.File.Exists(schema), IO.File.ReadAllText(schema), "")
                    If script.Trim() <> "" Then Run("BEGIN; " & script & vbLf & "; COMMIT;")
                Catch
                    Close()
                    IO.File.Delete(file)
                    Throw
                End Try
            End If
        End Sub

        Public Overrides Sub Close()
            If Sqlite Is Nothing Then Return
            Sqlite.Close()
            Sqlite = Nothing
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        Private Sub Run(ByVal sql As String)
            Using command As New SqliteCommand(sql, Sqlite)
                command.ExecuteNonQuery()
            End Using
        End Sub

        ''' <summary>Copies each sheet of the workbook into a table [Name$] of the in-memory database.</summary>
        Private Sub LoadWorkbook(ByVal file As String)
            Using stream As New FileStream(file, FileMode.Open, FileAccess.Read, FileShare.ReadWrite), book As New XLWorkbook(stream)
                For Each sheet As IXLWorksheet In book.Worksheets
                    Dim used As IXLRange = sheet.RangeUsed()
                    If used Is Nothing Then Continue For
                    Dim columns As New List(Of String)
                    For c As Integer = 1 To used.ColumnCount()
                        Dim name As String = used.Cell(1, c).GetString().Trim()
                        If name = "" OrElse columns.Contains(name, StringComparer.OrdinalIgnoreCase) Then name = "F" & c
                        columns.Add(name)
                    Next
                    Dim types As New List(Of String)
                    For column As Integer = 1 To columns.Count
                        Dim c As Integer = column
                        ' A column becomes DOUBLE or DATETIME only when all its filled cells below
                        ' the header share that one type, and TEXT otherwise; ACE instead guesses
                        ' a type from a sample of the first rows.
                        Dim kinds = Enumerable.Range(2, Math.Max(0, used.RowCount() - 1)).Select(Function(r) used.Cell(r, c)).Where(Function(cell) Not cell.IsEmpty()).Select(Function(cell) cell.DataType).Distinct().ToList()
                        types.Add(If(kinds.Count = 1 AndAlso kinds(0) = XLDataType.Number, "DOUBLE", If(kinds.Count = 1 AndAlso kinds(0) = XLDataType.DateTime, "DATETIME", "TEXT")))
                    Next
                    Dim table As String = "[" & sheet.Name & "$]"
                    Run("CREATE TABLE " & table & " (" & String.Join(", ", columns.Select(Function(n, i) "[" & n & "] " & types(i))) & ")")
                    Using insert As New SqliteCommand("INSERT INTO " & table & " VALUES (" & String.Join(", ", columns.Select(Function(n) "?")) & ")", Sqlite)
                        For r As Integer = 2 To used.RowCount()
                            insert.Parameters.Clear()
                            For c As Integer = 1 To columns.Count
                                Dim cell As IXLCell = used.Cell(r, c)
                                Dim value As Object = DBNull.Value
                                If Not cell.IsEmpty() Then value = If(types(c - 1) = "TEXT", cell.GetString(), OleDbCommand.Stored(cell.Value))
                                insert.Parameters.Add(New SqliteParameter With {.Value = value})
                            Next
                            insert.ExecuteNonQuery()
                        Next
                    End Using
                Next
            End Using
        End Sub

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                ' Always empty, even while closed, whereas OleDb's ServerVersion throws on a
                ' closed connection.
                Return ""
            End Get
        End Property

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        ''' <summary>
        ''' Unlike OleDb, this stub lets no transaction be begun.
        ''' </summary>
        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            Throw New NotSupportedException()
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand("", Me)
        End Function
    End Class

    ''' <summary>The parameters of a command, kept in order; names are dropped, as binding goes by position.</summary>
    Public Class OleDbParameterCollection
        Friend ReadOnly Items As SqliteParameterCollection

        Friend Sub New(ByVal items As SqliteParameterCollection)
            Me.Items = items
        End Sub

        Public Function Add(ByVal name As String, ByVal type As OleDbType) As SqliteParameter
            Return Added(New SqliteParameter(CType(type, DbType)))
        End Function

        Public Function AddWithValue(ByVal name As String, ByVal value As Object) As SqliteParameter
            Return Added(New SqliteParameter With {.Value = value})
        End Function

        Private Function Added(ByVal parameter As SqliteParameter) As SqliteParameter
            Items.Add(parameter)
            Return parameter
        End Function

        Public Sub Clear()
            Items.Clear()
        End Sub
    End Class

    Public Class OleDbCommand
        Inherits DbCommand

        Private ReadOnly store As New SqliteCommand
        Private _connection As OleDbConnection

        Public Sub New()
            Parameters = New OleDbParameterCollection(store.Parameters)
        End Sub

        Public Sub New(ByVal commandText As String, ByVal connection As OleDbConnection)
            Me.New()
            Me.CommandText = commandText
            _connection = connection
        End Sub

        Public Overrides Property CommandText As String = ""
        ''' <summary>
        ''' Defaults to 0 and is never applied, whereas OleDbCommand defaults to 30 seconds.
        ''' </summary>
        Public Overrides Property CommandTimeout As Integer
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource
        Protected Overrides Property DbTransaction As DbTransaction
        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection

        Public Shadows Property Connection As OleDbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As OleDbConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As DbConnection)
                _connection = CType(value, OleDbConnection)
            End Set
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return store.Parameters
            End Get
        End Property

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return store.CreateParameter()
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using command As SqliteCommand = Prepared()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using command As SqliteCommand = Prepared()
                Return command.ExecuteScalar()
            End Using
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return CType(ExecuteDbDataReader(CommandBehavior.Default), OleDbDataReader)
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Dim closing As OleDbConnection = If((behavior And CommandBehavior.CloseConnection) <> 0, _connection, Nothing)
            Dim command As SqliteCommand = Prepared()
            Return New OleDbDataReader(command, command.ExecuteReader(behavior And Not CommandBehavior.CloseConnection), closing)
        End Function

        ''' <summary>
        ''' Cancel and Prepare do nothing; each execution builds a new SqliteCommand instead.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        ''' <summary>The command in SQLite's terms, its markers bound to the parameters' values in order.</summary>
        Private Function Prepared() As SqliteCommand
            If _connection Is Nothing OrElse _connection.Sqlite Is Nothing Then Throw New InvalidOperationException("The connection is not open.")
            Dim values As New List(Of Object)
            For Each parameter As SqliteParameter In store.Parameters
                values.Add(parameter.Value)
            Next
            Dim markers As Integer = 0
            Dim sql As String = Translate(CommandText, markers)
            ' ACE reports this case as an OleDbException, not an InvalidOperationException.
            If markers > values.Count Then Throw New InvalidOperationException("No value given for one or more required parameters.")
            Dim command As New SqliteCommand(sql, _connection.Sqlite)
            For i As Integer = 0 To markers - 1
                command.Parameters.Add(New SqliteParameter With {.Value = Stored(values(i))})
            Next
            Return command
        End Function

        ''' <summary>
        ''' Rewrites Access SQL for SQLite: "?" and "@name" markers become "?", "DELETE *" loses its
        ''' "*", #date# literals and quoted date text become quoted sortable dates. Quoted text and
        ''' [names] are otherwise left alone.
        ''' </summary>
        Friend Shared Function Translate(ByVal sql As String, ByRef markers As Integer) As String
            sql = RegularExpressions.Regex.Replace(sql, "^(\s*DELETE)\s+\*", "$1", RegularExpressions.RegexOptions.IgnoreCase)
            Dim result As New StringBuilder
            Dim i As Integer = 0
            While i < sql.Length
                Dim ch As Char = sql(i)
                If ch = "'"c OrElse ch = """"c OrElse ch = "["c OrElse ch = "#"c Then
                    Dim close As Char = If(ch = "["c, "]"c, ch)
                    Dim j As Integer = i + 1
                    While j < sql.Length
                        If sql(j) = close AndAlso ch <> "["c AndAlso j + 1 < sql.Length AndAlso sql(j + 1) = close Then
                            j += 2
                        ElseIf sql(j) = close Then
                            Exit While
                        Else
                            j += 1
                        End If
                    End While
                    Dim text As String = sql.Substring(i, Math.Min(j + 1, sql.Length) - i)
                    Dim inner As String = text.Substring(1, Math.Max(0, text.Length - 2))
                    Dim value As Date
                    ' #date# text is read in the current culture first and then in the invariant
                    ' one, while ACE reads #m/d/yyyy# in US order everywhere. So under a day-first
                    ' culture, #03/04/2020# becomes 3 April here, but 4 March in ACE.
                    If ch = "#"c AndAlso (DateText(inner, value) OrElse Date.TryParse(inner, CultureInfo.InvariantCulture, DateTimeStyles.None, value)) Then
                        text = "'" & Stored(value).ToString() & "'"
                    ElseIf ch = "'"c AndAlso DateText(inner, value) Then
                        text = "'" & Stored(value).ToString() & "'"
                    End If
                    result.Append(text)
                    i = j + 1
                ElseIf ch = "?"c Then
                    result.Append("?")
                    markers += 1
                    i += 1
                ElseIf ch = "@"c Then
                    Dim j As Integer = i + 1
                    While j < sql.Length AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse sql(j) = "_"c)
                        j += 1
                    End While
                    result.Append("?")
                    markers += 1
                    i = j
                Else
                    result.Append(ch)
                    i += 1
                End If
            End While
            Return result.ToString()
        End Function

        ''' <summary>Reads text made by CStr(Date) under the current culture; a time alone falls on 1899-12-30 as in Access.</summary>
        Private Shared Function DateText(ByVal text As String, ByRef value As Date) As Boolean
            Dim culture As CultureInfo = CultureInfo.CurrentCulture
            If Date.TryParseExact(text, New String() {"G", "d"}, culture, DateTimeStyles.None, value) Then Return True
            If Not Date.TryParseExact(text, "T", culture, DateTimeStyles.None, value) Then Return False
            value = New Date(1899, 12, 30).Add(value.TimeOfDay)
            Return True
        End Function

        ''' <summary>A value as it is stored: dates, times of day and date text as "yyyy-MM-dd HH:mm:ss".</summary>
        Friend Shared Function Stored(ByVal value As Object) As Object
            Dim found As Date
            If TypeOf value Is TimeSpan Then value = New Date(1899, 12, 30).Add(CType(value, TimeSpan))
            ' Text parameters that read as dates are rewritten even when they are bound to a text
            ' column, whereas ACE stores the string as given.
            If TypeOf value Is String AndAlso DateText(CStr(value), found) Then value = found
            If TypeOf value Is Date Then Return CType(value, Date).ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
            Return If(value, DBNull.Value)
        End Function
    End Class

    Public Class OleDbDataAdapter
        Inherits DbDataAdapter

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Shadows Property SelectCommand As OleDbCommand
            Get
                Return CType(MyBase.SelectCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As OleDbCommand
            Get
                Return CType(MyBase.InsertCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As OleDbCommand
            Get
                Return CType(MyBase.UpdateCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As OleDbCommand
            Get
                Return CType(MyBase.DeleteCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class

    ''' <summary>Rows read from SQLite; Get* convert the stored value as ACE would give it.</summary>
    Public Class OleDbDataReader
        Inherits DbDataReader

        Private ReadOnly command As SqliteCommand
        Private ReadOnly rows As SqliteDataReader
        Private ReadOnly closing As OleDbConnection

        Friend Sub New(ByVal command As SqliteCommand, ByVal rows As SqliteDataReader, ByVal closing As OleDbConnection)
            Me.command = command
            Me.rows = rows
            Me.closing = closing
        End Sub

        Public Overrides Function GetValue(ByVal ordinal As Integer) As Object
            Try
                Return rows.GetValue(ordinal)
            Catch ex As FormatException
                Return DBNull.Value ' text in a DATETIME column that is no date
            End Try
        End Function

        Public Overrides Function GetValues(ByVal values() As Object) As Integer
            Dim count As Integer = Math.Min(values.Length, FieldCount)
            For i As Integer = 0 To count - 1
                values(i) = GetValue(i)
            Next
            Return count
        End Function

        ''' <summary>
        ''' Converts whatever is stored, with a null giving an empty string, whereas ACE's GetString
        ''' throws InvalidCastException for a column that is null or not text.
        ''' </summary>
        Public Overrides Function GetString(ByVal ordinal As Integer) As String
            Return Convert.ToString(GetValue(ordinal), CultureInfo.CurrentCulture)
        End Function

        ''' <summary>
        ''' Like GetInt32 and GetDateTime, this converts from other types (the text "2.5" gives
        ''' 2.5), whereas ACE's reader throws InvalidCastException unless the column already has
        ''' that type.
        ''' </summary>
        Public Overrides Function GetDouble(ByVal ordinal As Integer) As Double
            Return Convert.ToDouble(GetValue(ordinal), CultureInfo.InvariantCulture)
        End Function

        Public Overrides Function GetInt32(ByVal ordinal As Integer) As Integer
            Return Convert.ToInt32(GetValue(ordinal), CultureInfo.InvariantCulture)
        End Function

        Public Overrides Function GetDateTime(ByVal ordinal As Integer) As Date
            Return Convert.ToDateTime(GetValue(ordinal), CultureInfo.InvariantCulture)
        End Function

        Public Overrides Function Read() As Boolean
            Return rows.Read()
        End Function

        Public Overrides Sub Close()
            rows.Close()
            command.Dispose()
            If closing IsNot Nothing Then closing.Close()
        End Sub

        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return rows.HasRows
            End Get
        End Property

        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return rows.FieldCount
            End Get
        End Property

        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return rows.IsClosed
            End Get
        End Property

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return rows.Depth
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return rows.RecordsAffected
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return GetValue(ordinal)
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return GetValue(GetOrdinal(name))
            End Get
        End Property

        Public Overrides Function NextResult() As Boolean
            Return rows.NextResult()
        End Function

        Public Overrides Function GetSchemaTable() As DataTable
            Return rows.GetSchemaTable()
        End Function

        Public Overrides Function GetName(ByVal ordinal As Integer) As String
            Return rows.GetName(ordinal)
        End Function

        Public Overrides Function GetOrdinal(ByVal name As String) As Integer
            Return rows.GetOrdinal(name)
        End Function

        Public Overrides Function GetFieldType(ByVal ordinal As Integer) As Type
            Return rows.GetFieldType(ordinal)
        End Function

        Public Overrides Function GetDataTypeName(ByVal ordinal As Integer) As String
            Return rows.GetDataTypeName(ordinal)
        End Function

        Public Overrides Function IsDBNull(ByVal ordinal As Integer) As Boolean
            Return TypeOf GetValue(ordinal) Is DBNull
        End Function

        Public Overrides Function GetBoolean(ByVal ordinal As Integer) As Boolean
            Return rows.GetBoolean(ordinal)
        End Function

        Public Overrides Function GetByte(ByVal ordinal As Integer) As Byte
            Return rows.GetByte(ordinal)
        End Function

        Public Overrides Function GetBytes(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Byte, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return rows.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetChar(ByVal ordinal As Integer) As Char
            Return rows.GetChar(ordinal)
        End Function

        Public Overrides Function GetChars(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Char, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return rows.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetDecimal(ByVal ordinal As Integer) As Decimal
            Return rows.GetDecimal(ordinal)
        End Function

        Public Overrides Function GetFloat(ByVal ordinal As Integer) As Single
            Return rows.GetFloat(ordinal)
        End Function

        Public Overrides Function GetGuid(ByVal ordinal As Integer) As Guid
            Return rows.GetGuid(ordinal)
        End Function

        Public Overrides Function GetInt16(ByVal ordinal As Integer) As Short
            Return rows.GetInt16(ordinal)
        End Function

        Public Overrides Function GetInt64(ByVal ordinal As Integer) As Long
            Return rows.GetInt64(ordinal)
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return rows.GetEnumerator()
        End Function
    End Class

End Namespace

' Stand-in for the Jet 4.0 OLE DB provider (System.Data.OleDb on Windows), which Mono does not implement.
' Compiled into each part, so these classes take the place of System.Data's own OleDb types there.
' A Jet database (.mdb) is a SQLite file opened through Mono.Data.Sqlite; the Jet SQL the files send is
' translated in JetSql.vb, and the text and dBase sources (a folder as Data Source) are read by JetIsam.vb.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    ''' <summary>
    ''' Imitates the OleDb classes over Mono.Data.Sqlite, with each connection owning one
    ''' SqliteConnection that its commands, transactions and adapters all run on. Open reads the
    ''' connection string, registers the Jet string functions once, and opens either the named file
    ''' or an in-memory database for a text or dBase folder. A command translates its text on every
    ''' run through JetSql.Translate, builds a SqliteCommand with its parameters in order, and
    ''' attaches and later detaches a second file when the statement names one. Readers copy every
    ''' row when they are made, and the adapter lends prepared SQLite commands, plus a
    ''' SqliteCommandBuilder when a builder was registered, to an inner SqliteDataAdapter for the
    ''' length of one Fill or Update.
    ''' </summary>
    Public NotInheritable Class OleDbSchemaGuid
        Public Shared ReadOnly Tables As Guid = New Guid("c8b52229-5cf3-11ce-ade5-00aa0044773d")
    End Class

    ' The values are those of the OLE DB type codes. Jet binds the values as given, so the type is only kept.
    Public Enum OleDbType
        [Integer] = 3
        [Single] = 4
        [Double] = 5
        WChar = 130
    End Enum

    Public Class OleDbConnection
        Implements IDisposable

        Private m_state As ConnectionState = ConnectionState.Closed
        Friend Sqlite As SqliteConnection
        ' Text or dBase source: the folder whose files are the tables, the kind and the text format options.
        Friend IsamFolder As String
        Friend IsamKind As String
        Friend IsamHeader As Boolean = True
        Friend IsamFormat As String = "Delimited"

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        ''' <summary>
        ''' In this stub the connection string can be changed while the connection is open, and the
        ''' change only takes effect at the next Open; System.Data.OleDb throws
        ''' InvalidOperationException when it is set on an open connection.
        ''' </summary>
        Public Property ConnectionString As String

        Public ReadOnly Property State As ConnectionState
            Get
                Return m_state
            End Get
        End Property

        Public Sub Open()
            If m_state = ConnectionState.Open Then Throw New InvalidOperationException("The connection is already open.")
            ' Only Data Source and Extended Properties are read here, so a Provider key that is
            ' missing or names another provider is ignored, unlike System.Data.OleDb, which
            ' rejects a connection string with no Provider.
            Dim keys As Global.System.Collections.Generic.Dictionary(Of String, String) = ParseConnectionString(ConnectionString)
            Dim src As String = Nothing
            Dim ext As String = Nothing
            keys.TryGetValue("data source", src)
            keys.TryGetValue("extended properties", ext)
            If src Is Nothing Then Throw New InvalidOperationException("The connection string has no Data Source.")
            src = src.Replace("\", "/")
            JetFunctions.Register()
            IsamFolder = Nothing
            If ext IsNot Nothing Then
                Dim parts() As String = ext.Split(";"c)
                Dim kind As String = parts(0).Trim().ToLowerInvariant()
                If kind.StartsWith("text") Then
                    IsamKind = "text"
                ElseIf kind.StartsWith("dbase") Then
                    IsamKind = "dbase"
                End If
                For Each p As String In parts
                    Dim kv() As String = p.Split("="c)
                    If kv.Length <> 2 Then Continue For
                    Select Case kv(0).Trim().ToUpperInvariant()
                        Case "HDR" : IsamHeader = kv(1).Trim().Equals("Yes", StringComparison.OrdinalIgnoreCase)
                        Case "FMT" : IsamFormat = kv(1).Trim()
                    End Select
                Next
            End If
            If IsamKind IsNot Nothing Then
                If Not Global.System.IO.Directory.Exists(src) Then Throw New InvalidOperationException("'" & src & "' is not a valid path.")
                IsamFolder = src
                Sqlite = New SqliteConnection("Data Source=:memory:")
            Else
                Sqlite = New SqliteConnection("Data Source=" & src & ";FailIfMissing=True")
            End If
            Sqlite.Open()
            m_state = ConnectionState.Open
        End Sub

        Public Sub Close()
            If Sqlite IsNot Nothing Then
                Sqlite.Close()
                Sqlite.Dispose()
                Sqlite = Nothing
            End If
            m_state = ConnectionState.Closed
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub

        ' A transaction is SQLite's own, on the same connection: the commands run inside it.
        Public Function BeginTransaction() As OleDbTransaction
            ' Sqlite is Nothing before Open and after Close, so on a closed connection this throws
            ' NullReferenceException in this stub, where System.Data.OleDb throws
            ' InvalidOperationException.
            Return New OleDbTransaction(Sqlite.BeginTransaction())
        End Function

        ' Schema rowsets: only the table list (restrictions: catalog, schema, table name, table type).
        Public Function GetOleDbSchemaTable(ByVal schema As Guid, ByVal restrictions As Object()) As DataTable
            If schema <> OleDbSchemaGuid.Tables Then Throw New ArgumentException("Only OleDbSchemaGuid.Tables is supported.")
            RequireOpen()
            Dim dt As New DataTable("Tables")
            ' Only four columns of the OLE DB Tables rowset are made here; the real rowset also
            ' has TABLE_GUID, DESCRIPTION, TABLE_PROPID, DATE_CREATED and DATE_MODIFIED.
            For Each c As String In New String() {"TABLE_CATALOG", "TABLE_SCHEMA", "TABLE_NAME", "TABLE_TYPE"}
                dt.Columns.Add(c, GetType(String))
            Next
            Using cmd As New SqliteCommand("SELECT name, type FROM sqlite_master WHERE type IN ('table', 'view') ORDER BY name", Sqlite)
                Using r As SqliteDataReader = cmd.ExecuteReader()
                    While r.Read()
                        Dim name As String = r.GetString(0)
                        Dim type As String = If(name.StartsWith("sqlite_"), "SYSTEM TABLE", If(r.GetString(1) = "view", "VIEW", "TABLE"))
                        If restrictions IsNot Nothing Then
                            If restrictions.Length > 2 AndAlso restrictions(2) IsNot Nothing AndAlso Not String.Equals(CStr(restrictions(2)), name, StringComparison.OrdinalIgnoreCase) Then Continue While
                            If restrictions.Length > 3 AndAlso restrictions(3) IsNot Nothing AndAlso Not String.Equals(CStr(restrictions(3)), type, StringComparison.OrdinalIgnoreCase) Then Continue While
                        End If
                        dt.Rows.Add(Nothing, Nothing, name, type)
                    End While
                End Using
            End Using
            Return dt
        End Function

        Friend Sub RequireOpen()
            If m_state <> ConnectionState.Open Then Throw New InvalidOperationException("The connection is not open.")
        End Sub

        ' key=value pairs separated by ';'; a value may be quoted with ' or ".
        Private Shared Function ParseConnectionString(ByVal s As String) As Global.System.Collections.Generic.Dictionary(Of String, String)
            Dim d As New Global.System.Collections.Generic.Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            Dim i As Integer = 0
            If s Is Nothing Then Return d
            While i < s.Length
                Dim eq As Integer = s.IndexOf("="c, i)
                If eq < 0 Then Exit While
                Dim key As String = s.Substring(i, eq - i).Trim().Trim(";"c).Trim()
                i = eq + 1
                While i < s.Length AndAlso s(i) = " "c
                    i += 1
                End While
                Dim value As String
                If i < s.Length AndAlso (s(i) = "'"c OrElse s(i) = """"c) Then
                    Dim q As Char = s(i)
                    Dim e As Integer = s.IndexOf(q, i + 1)
                    If e < 0 Then e = s.Length
                    value = s.Substring(i + 1, e - i - 1)
                    i = s.IndexOf(";"c, Math.Min(e, s.Length))
                    If i < 0 Then i = s.Length Else i += 1
                Else
                    Dim e As Integer = s.IndexOf(";"c, i)
                    If e < 0 Then e = s.Length
                    value = s.Substring(i, e - i).Trim()
                    i = e + 1
                End If
                d(key.ToLowerInvariant()) = value
            End While
            Return d
        End Function
    End Class

    Public Class OleDbParameter
        Public Property ParameterName As String
        Public Property Value As Object
        Public Property OleDbType As OleDbType
        Public Property Direction As ParameterDirection = ParameterDirection.Input
        Public Property SourceColumn As String = ""
        Public Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Property SourceColumnNullMapping As Boolean

        Public Sub New(ByVal name As String, ByVal value As Object)
            ParameterName = name
            Me.Value = value
        End Sub

        ' The form the typed-dataset designer writes; size, precision and scale do not matter to the binding.
        Public Sub New(ByVal parameterName As String, ByVal dbType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion, ByVal sourceColumnNullMapping As Boolean, ByVal value As Object)
            Me.ParameterName = parameterName
            OleDbType = dbType
            Me.Direction = direction
            Me.SourceColumn = sourceColumn
            Me.SourceVersion = sourceVersion
            Me.SourceColumnNullMapping = sourceColumnNullMapping
            Me.Value = value
        End Sub

        Friend Function ToSqlite() As SqliteParameter
            Dim p As New SqliteParameter()
            ' Jet keeps a Single as a 4-byte float and SQLite keeps doubles: a Single is bound by its decimal
            ' form (33.1, not 33.0999984), so a value read back and compared again still matches.
            p.Value = If(TypeOf Value Is Single, CDbl(CDec(Value)), Value)
            p.Direction = Direction
            p.SourceColumn = SourceColumn
            p.SourceVersion = SourceVersion
            p.SourceColumnNullMapping = SourceColumnNullMapping
            Return p
        End Function
    End Class

    ' Jet binds the ? markers by position and ignores the parameter names.
    Public Class OleDbParameterCollection
        Implements IEnumerable

        Private ReadOnly list As New List(Of OleDbParameter)

        Public ReadOnly Property Count As Integer
            Get
                Return list.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As OleDbParameter
            Get
                Return list(index)
            End Get
        End Property

        ''' <summary>
        ''' Nothing is checked here: a null parameter, or one already held by another collection, is
        ''' simply added, while System.Data.OleDb throws ArgumentNullException and ArgumentException
        ''' for these.
        ''' </summary>
        Public Function Add(ByVal value As OleDbParameter) As OleDbParameter
            list.Add(value)
            Return value
        End Function

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Return Add(New OleDbParameter(parameterName, value))
        End Function

        Public Sub Clear()
            list.Clear()
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return list.GetEnumerator()
        End Function
    End Class

    Public Class OleDbTransaction
        Private ReadOnly m_Sqlite As SqliteTransaction

        Friend Sub New(ByVal sqlite As SqliteTransaction)
            m_Sqlite = sqlite
        End Sub

        Public Sub Commit()
            m_Sqlite.Commit()
        End Sub

        Public Sub Rollback()
            m_Sqlite.Rollback()
        End Sub
    End Class

    Public Class OleDbCommand
        Implements IDisposable

        Public Property CommandText As String
        Public Property CommandTimeout As Integer = 30
        ''' <summary>
        ''' CommandType is stored but never read, so the text always runs as a statement;
        ''' System.Data.OleDb treats it as a stored procedure name or a table name for the other two
        ''' types.
        ''' </summary>
        Public Property CommandType As CommandType = CommandType.Text
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        ''' <summary>
        ''' The transaction argument is dropped and the command has no Transaction property in this
        ''' stub, unlike System.Data.OleDb, which assigns it to the command.
        ''' </summary>
        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection, ByVal transaction As OleDbTransaction)
            Me.New(cmdText, connection)
        End Sub

        Public Function ExecuteNonQuery() As Integer
            Return Run(Function(c) c.ExecuteNonQuery())
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Return Run(Function(c)
                           Using r As SqliteDataReader = c.ExecuteReader()
                               Return New OleDbDataReader(r)
                           End Using
                       End Function)
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

        ' The translated statement as a SQLite command with the parameters in marker order.
        Friend Function Prepare() As SqliteCommand
            If Connection Is Nothing Then Throw New InvalidOperationException("The command has no connection.")
            Connection.RequireOpen()
            Return MakeCommand(JetSql.Translate(CommandText, Connection).Sql)
        End Function

        Private Function MakeCommand(ByVal sql As String) As SqliteCommand
            Dim c As New SqliteCommand(sql, Connection.Sqlite)
            c.CommandTimeout = CommandTimeout
            For Each p As OleDbParameter In Parameters
                c.Parameters.Add(p.ToSqlite())
            Next
            DateParameters(c)
            Return c
        End Function

        ' Jet turns text given for a date column into a date. In "INSERT INTO t (cols) VALUES (?, ...)" a text
        ' value for a column declared as a date is made a DateTime, which SQLite keeps in the form it reads back.
        Private Sub DateParameters(ByVal c As SqliteCommand)
            Dim m As Global.System.Text.RegularExpressions.Match = Global.System.Text.RegularExpressions.Regex.Match(c.CommandText,
                "^\s*INSERT\s+INTO\s+(\[[^\]]+\]|[^\s(]+)\s*\(([^)]*)\)\s*VALUES\s*\(([^)]*)\)", Global.System.Text.RegularExpressions.RegexOptions.IgnoreCase)
            If Not m.Success OrElse c.Parameters.Count = 0 Then Return
            Dim dateCols As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
            Using t As New SqliteCommand("PRAGMA table_info(" & m.Groups(1).Value & ")", Connection.Sqlite)
                Using r As SqliteDataReader = t.ExecuteReader()
                    While r.Read()
                        If r("type").ToString().StartsWith("Date", StringComparison.OrdinalIgnoreCase) Then dateCols.Add(r("name").ToString())
                    End While
                End Using
            End Using
            Dim cols() As String = m.Groups(2).Value.Split(","c)
            Dim values() As String = m.Groups(3).Value.Split(","c)
            Dim n As Integer = 0
            For i As Integer = 0 To Math.Min(cols.Length, values.Length) - 1
                If values(i).Trim() <> "?" Then Continue For
                If n < c.Parameters.Count AndAlso TypeOf c.Parameters(n).Value Is String AndAlso dateCols.Contains(cols(i).Trim().Trim("["c, "]"c)) Then
                    Dim d As DateTime
                    If DateTime.TryParse(CStr(c.Parameters(n).Value), d) Then
                        c.Parameters(n).DbType = DbType.DateTime
                        c.Parameters(n).Value = d
                    End If
                End If
                n += 1
            Next
        End Sub

        ' Runs the statement, with the other database attached for "IN '<file>'" and the table made first
        ' for "SELECT ... INTO".
        Friend Function Run(Of T)(ByVal work As Func(Of SqliteCommand, T)) As T
            If Connection Is Nothing Then Throw New InvalidOperationException("The command has no connection.")
            Connection.RequireOpen()
            Dim st As JetStatement = JetSql.Translate(CommandText, Connection)
            If st.AttachFile IsNot Nothing Then
                ' SQLite would make a missing file; Jet reports it.
                If Not Global.System.IO.File.Exists(st.AttachFile) Then Throw New InvalidOperationException("Could not find file '" & st.AttachFile & "'.")
                Using a As New SqliteCommand("ATTACH DATABASE ? AS " & JetSql.AttachName, Connection.Sqlite)
                    a.Parameters.Add(New SqliteParameter With {.Value = st.AttachFile})
                    a.ExecuteNonQuery()
                End Using
            End If
            Try
                If st.IntoTable IsNot Nothing Then
                    ' Jet makes the new table with the columns and types of the query.
                    Dim cols As New List(Of String)
                    Using c As SqliteCommand = MakeCommand(st.Sql)
                        Using r As SqliteDataReader = c.ExecuteReader(CommandBehavior.SchemaOnly)
                            For i As Integer = 0 To r.FieldCount - 1
                                cols.Add("""" & r.GetName(i).Replace("""", """""") & """ " & r.GetDataTypeName(i))
                            Next
                        End Using
                    End Using
                    Using c As New SqliteCommand("CREATE TABLE " & st.IntoTable & " (" & String.Join(", ", cols) & ")", Connection.Sqlite)
                        c.ExecuteNonQuery()
                    End Using
                    st.Sql = "INSERT INTO " & st.IntoTable & " " & st.Sql
                End If
                Using c As SqliteCommand = MakeCommand(st.Sql)
                    Return work(c)
                End Using
            Finally
                If st.AttachFile IsNot Nothing Then
                    Using d As New SqliteCommand("DETACH DATABASE " & JetSql.AttachName, Connection.Sqlite)
                        d.ExecuteNonQuery()
                    End Using
                End If
            End Try
        End Function
    End Class

    ' Jet readers do not hold the database: the rows are read at once, so the file stays free for writes
    ' from other connections while the reader is open.
    ' Whole numbers come as Int32, as Jet gives them.
    Public Class OleDbDataReader

        Private ReadOnly names As New List(Of String)
        Private ReadOnly rows As New List(Of Object())
        Private pos As Integer = -1
        Private m_closed As Boolean

        Friend Sub New(ByVal r As SqliteDataReader)
            For i As Integer = 0 To r.FieldCount - 1
                names.Add(r.GetName(i))
            Next
            While r.Read()
                Dim v(r.FieldCount - 1) As Object
                r.GetValues(v)
                For j As Integer = 0 To v.Length - 1
                    If TypeOf v(j) Is Long Then v(j) = CInt(v(j))
                Next
                rows.Add(v)
            End While
        End Sub

        Public Function Read() As Boolean
            If m_closed Then Throw New InvalidOperationException("The reader is closed.")
            If pos < rows.Count Then pos += 1
            Return pos < rows.Count
        End Function

        Public ReadOnly Property FieldCount As Integer
            Get
                Return names.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return GetValue(ordinal)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return GetValue(GetOrdinal(name))
            End Get
        End Property

        Private Function GetOrdinal(ByVal name As String) As Integer
            Dim i As Integer = names.FindIndex(Function(n) String.Equals(n, name, StringComparison.OrdinalIgnoreCase))
            If i < 0 Then Throw New IndexOutOfRangeException(name)
            Return i
        End Function

        Private Function GetValue(ByVal ordinal As Integer) As Object
            If m_closed OrElse pos < 0 OrElse pos >= rows.Count Then Throw New InvalidOperationException("No data exists for the row/column.")
            Return rows(pos)(ordinal)
        End Function

        Public Sub Close()
            m_closed = True
        End Sub
    End Class

    Public Class OleDbDataAdapter

        Private ReadOnly inner As New SqliteDataAdapter()
        Friend Builder As OleDbCommandBuilder

        Public Property SelectCommand As OleDbCommand
        Public Property InsertCommand As OleDbCommand
        Public Property UpdateCommand As OleDbCommand
        Public Property DeleteCommand As OleDbCommand

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public ReadOnly Property TableMappings As Global.System.Data.Common.DataTableMappingCollection
            Get
                Return inner.TableMappings
            End Get
        End Property

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Return WithOpen(SelectCommand.Connection, Function() SelectCommand.Run(Function(c)
                                                                                       inner.SelectCommand = c
                                                                                       Return FillJet(dataTable)
                                                                                   End Function))
        End Function

        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Return WithOpen(SelectCommand.Connection, Function() SelectCommand.Run(Function(c)
                                                                                       inner.SelectCommand = c
                                                                                       If dataSet.Tables.Contains(srcTable) Then Return inner.Fill(dataSet, srcTable)
                                                                                       Return FillJet(dataSet.Tables.Add(srcTable))
                                                                                   End Function))
        End Function

        ' Jet's whole numbers are 32-bit (Long, Integer, Counter): SQLite's 64-bit integers come into a new table as
        ' Int32 columns, as Jet gives them (a table that has its columns converts the values itself).
        Private Function FillJet(ByVal dataTable As DataTable) As Integer
            If dataTable.Columns.Count > 0 Then Return inner.Fill(dataTable)
            Dim tmp As New DataTable
            Dim n As Integer = inner.Fill(tmp)
            For Each c As DataColumn In tmp.Columns
                dataTable.Columns.Add(c.ColumnName, If(c.DataType Is GetType(Long), GetType(Integer), c.DataType))
            Next
            For Each r As DataRow In tmp.Rows
                dataTable.Rows.Add(r.ItemArray)
            Next
            dataTable.AcceptChanges()
            Return n
        End Function

        Public Function Update(ByVal dataTable As DataTable) As Integer
            Return RunUpdate(Function() inner.Update(dataTable))
        End Function

        Public Function Update(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Return RunUpdate(Function() inner.Update(dataSet, srcTable))
        End Function

        Public Function Update(ByVal dataRows As DataRow()) As Integer
            Return RunUpdate(Function() inner.Update(dataRows))
        End Function

        ' Like the real adapter, a closed connection is opened for the work and closed again.
        Private Shared Function WithOpen(ByVal cn As OleDbConnection, ByVal work As Func(Of Integer)) As Integer
            If cn Is Nothing Then Throw New InvalidOperationException("The command has no connection.")
            Dim wasClosed As Boolean = cn.State <> ConnectionState.Open
            If wasClosed Then cn.Open()
            Try
                Return work()
            Finally
                If wasClosed Then cn.Close()
            End Try
        End Function

        ' The adapter's own commands are used; a command left empty is made by the command builder, if any.
        Private Function RunUpdate(ByVal work As Func(Of Integer)) As Integer
            Dim cn As OleDbConnection = Nothing
            For Each cmd As OleDbCommand In New OleDbCommand() {InsertCommand, UpdateCommand, DeleteCommand, SelectCommand}
                If cmd IsNot Nothing AndAlso cmd.Connection IsNot Nothing Then
                    cn = cmd.Connection
                    Exit For
                End If
            Next
            Return WithOpen(cn, Function()
                                    inner.InsertCommand = If(InsertCommand Is Nothing, Nothing, InsertCommand.Prepare())
                                    inner.UpdateCommand = If(UpdateCommand Is Nothing, Nothing, UpdateCommand.Prepare())
                                    inner.DeleteCommand = If(DeleteCommand Is Nothing, Nothing, DeleteCommand.Prepare())
                                    Dim b As SqliteCommandBuilder = Nothing
                                    If Builder IsNot Nothing Then
                                        inner.SelectCommand = SelectCommand.Prepare()
                                        b = New SqliteCommandBuilder(inner)
                                        If Builder.QuotePrefix <> "" Then b.QuotePrefix = Builder.QuotePrefix
                                        If Builder.QuoteSuffix <> "" Then b.QuoteSuffix = Builder.QuoteSuffix
                                    End If
                                    Try
                                        Return work()
                                    Finally
                                        If b IsNot Nothing Then
                                            b.DataAdapter = Nothing
                                            b.Dispose()
                                        End If
                                        For Each c As SqliteCommand In New SqliteCommand() {inner.InsertCommand, inner.UpdateCommand, inner.DeleteCommand}
                                            If c IsNot Nothing Then c.Dispose()
                                        Next
                                    End Try
                                End Function)
        End Function
    End Class

    ' Makes the INSERT, UPDATE and DELETE statements of an adapter from its SELECT (the table needs a key).
    Public Class OleDbCommandBuilder

        Public Property QuotePrefix As String = ""
        Public Property QuoteSuffix As String = ""

        ''' <summary>
        ''' The builder is only recorded on the adapter; a null adapter throws
        ''' NullReferenceException here, while the System.Data.OleDb constructor accepts one.
        ''' </summary>
        Public Sub New(ByVal adapter As OleDbDataAdapter)
            adapter.Builder = Me
        End Sub
    End Class
End Namespace

' Stand-in for the Jet SQL dialect: turns the Jet forms the files use into SQLite, and gives SQLite the Jet
' string functions they call (Left, Right, Mid, Len, InStr). Part of the Jet OLE DB stand-in (OleDb.vb).
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Friend Class JetStatement
        Public Sql As String
        ' "IN '<file>'": the other database, attached for the statement under JetSql.AttachName.
        Public AttachFile As String
        ' "SELECT ... INTO <table>": the table to make; Sql is then the SELECT alone.
        Public IntoTable As String
    End Class

    Friend NotInheritable Class JetSql
        Public Const AttachName As String = "jet_in"
        Private Const Mark As Char = ChrW(1)
        Private Const Table As String = "(\[[^\]]+\]|[^\s\[\]();,]+)"

        Public Shared Function Translate(ByVal sql As String, ByVal cn As OleDbConnection) As JetStatement
            ' String literals are set aside so that nothing inside them is changed.
            Dim literals As New List(Of String)
            Dim s As String = Regex.Replace(If(sql, ""), "'(?:[^']|'')*'", Function(m)
                                                                              literals.Add(m.Value)
                                                                              Return Mark & (literals.Count - 1) & Mark
                                                                          End Function)
            Dim st As New JetStatement
            Dim m2 As Match

            ' DELETE * FROM t / DELETE col FROM t
            s = Regex.Replace(s, "^\s*DELETE\s+(?!FROM\b)[^;]*?\bFROM\b", "DELETE FROM", RegexOptions.IgnoreCase)

            ' Left, Right, Mid, Len, InStr -> the functions registered below (LEFT and RIGHT are keywords in SQLite).
            s = Regex.Replace(s, "\b(Left|Right|Mid|Len|InStr)\s*\(", "Jet$1(", RegexOptions.IgnoreCase)

            ' Jet type names that SQLite cannot take in CREATE TABLE / ALTER TABLE.
            If Regex.IsMatch(s, "^\s*(CREATE|ALTER)\s+TABLE\b", RegexOptions.IgnoreCase) Then
                s = Regex.Replace(s, "\bYes/No\b", "YesNo", RegexOptions.IgnoreCase)
                s = Regex.Replace(s, "\b(Counter|AutoIncrement)\b(\s*\(\s*\d+\s*,\s*\d+\s*\))?(\s+PRIMARY\s+KEY)?", "INTEGER PRIMARY KEY AUTOINCREMENT", RegexOptions.IgnoreCase)
            End If

            ' Jet's / always divides as floating point (5/100 is 0.05), SQLite's divides integers as integers.
            s = Regex.Replace(s, "/", "*1.0/")

            ' Text and dBase sources: each file named after FROM or JOIN is read into a table of the same name.
            If cn.IsamFolder IsNot Nothing Then
                s = Regex.Replace(s, "\b(FROM|JOIN)\s+" & Table, Function(m) m.Groups(1).Value & " " & JetIsam.Load(cn, m.Groups(2).Value), RegexOptions.IgnoreCase)
            End If

            ' INSERT INTO t IN '<file>' ...
            m2 = Regex.Match(s, "^\s*INSERT\s+INTO\s+" & Table & "\s+IN\s+" & Mark & "(\d+)" & Mark & "\s*", RegexOptions.IgnoreCase)
            If m2.Success Then
                st.AttachFile = FilePath(literals(CInt(m2.Groups(2).Value)))
                s = "INSERT INTO " & AttachName & "." & m2.Groups(1).Value & " " & s.Substring(m2.Length)
            End If

            ' SELECT cols INTO t [IN '<file>'] FROM ...
            m2 = Regex.Match(s, "^\s*SELECT\s+(.+?)\s+INTO\s+" & Table & "(?:\s+IN\s+" & Mark & "(\d+)" & Mark & ")?\s+(FROM\b.*)$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            If m2.Success Then
                st.IntoTable = m2.Groups(2).Value
                If m2.Groups(3).Success Then
                    st.AttachFile = FilePath(literals(CInt(m2.Groups(3).Value)))
                    st.IntoTable = AttachName & "." & st.IntoTable
                End If
                s = "SELECT " & m2.Groups(1).Value & " " & m2.Groups(4).Value.TrimEnd().TrimEnd(";"c)
            End If

            st.Sql = Regex.Replace(s, Mark & "(\d+)" & Mark, Function(m) literals(CInt(m.Groups(1).Value)))
            Return st
        End Function

        Private Shared Function FilePath(ByVal literal As String) As String
            Return literal.Substring(1, literal.Length - 2).Replace("''", "'").Replace("\", "/")
        End Function
    End Class

    ' The Jet string functions, with VB's meaning (1-based positions, Null in gives Null out).
    Friend NotInheritable Class JetFunctions
        Private Shared registered As Boolean

        Public Shared Sub Register()
            If registered Then Return
            For Each t As Type In New Type() {GetType(JetLeft), GetType(JetRight), GetType(JetMid), GetType(JetLen), GetType(JetInStr)}
                SqliteFunction.RegisterFunction(t)
            Next
            registered = True
        End Sub

        Friend Shared Function HasNull(ByVal args() As Object) As Boolean
            For Each a As Object In args
                If a Is Nothing OrElse TypeOf a Is DBNull Then Return True
            Next
            Return False
        End Function
    End Class

    <SqliteFunction(Name:="JetLeft", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend Class JetLeft
        Inherits SqliteFunction
        Public Overrides Function Invoke(ByVal args() As Object) As Object
            If JetFunctions.HasNull(args) Then Return DBNull.Value
            Return Global.Microsoft.VisualBasic.Strings.Left(CStr(args(0)), CInt(args(1)))
        End Function
    End Class

    <SqliteFunction(Name:="JetRight", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend Class JetRight
        Inherits SqliteFunction
        Public Overrides Function Invoke(ByVal args() As Object) As Object
            If JetFunctions.HasNull(args) Then Return DBNull.Value
            Return Global.Microsoft.VisualBasic.Strings.Right(CStr(args(0)), CInt(args(1)))
        End Function
    End Class

    <SqliteFunction(Name:="JetMid", Arguments:=-1, FuncType:=FunctionType.Scalar)>
    Friend Class JetMid
        Inherits SqliteFunction
        Public Overrides Function Invoke(ByVal args() As Object) As Object
            If JetFunctions.HasNull(args) Then Return DBNull.Value
            If args.Length = 2 Then Return Global.Microsoft.VisualBasic.Strings.Mid(CStr(args(0)), CInt(args(1)))
            Return Global.Microsoft.VisualBasic.Strings.Mid(CStr(args(0)), CInt(args(1)), CInt(args(2)))
        End Function
    End Class

    <SqliteFunction(Name:="JetLen", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class JetLen
        Inherits SqliteFunction
        Public Overrides Function Invoke(ByVal args() As Object) As Object
            If JetFunctions.HasNull(args) Then Return DBNull.Value
            Return CStr(args(0)).Length
        End Function
    End Class

    <SqliteFunction(Name:="JetInStr", Arguments:=-1, FuncType:=FunctionType.Scalar)>
    Friend Class JetInStr
        Inherits SqliteFunction
        Public Overrides Function Invoke(ByVal args() As Object) As Object
            If JetFunctions.HasNull(args) Then Return DBNull.Value
            If args.Length = 2 Then Return Global.Microsoft.VisualBasic.Strings.InStr(CStr(args(0)), CStr(args(1)))
            Return Global.Microsoft.VisualBasic.Strings.InStr(CInt(args(0)), CStr(args(1)), CStr(args(2)))
        End Function
    End Class
End Namespace

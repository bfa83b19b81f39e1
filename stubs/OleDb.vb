' Stand-in for the Jet OLE DB provider (System.Data.OleDb with Microsoft.Jet.OLEDB.4.0), which exists
' only on Windows. It hands the work to SQLite through Mono.Data.Sqlite, on the file that the
' connection string's Data Source names, and translates the Access SQL that Bellerex sends. Only the
' members that Bellerex uses.
Imports System.Collections.Generic
Imports System.Data.Common
Imports System.Globalization
Imports System.IO
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb
    Public Class OleDbConnection
        Public ConnectionString As String
        Friend Db As SqliteConnection

        Public Sub Open()
            Dim b As New DbConnectionStringBuilder
            b.ConnectionString = ConnectionString
            ' Only the Data Source key is read, and the Provider and any other keys are ignored.
            Db = New SqliteConnection("Data Source=" & CStr(b("Data Source")).Replace("\"c, Path.DirectorySeparatorChar))
            Db.Open()
        End Sub

        Public Sub Close()
            Db.Close()
        End Sub

        Public Function CreateCommand() As OleDbCommand
            Return New OleDbCommand(Me)
        End Function

        Public Function BeginTransaction() As OleDbTransaction
            Return New OleDbTransaction(Db.BeginTransaction())
        End Function
    End Class

    Public Class OleDbTransaction
        Private ReadOnly tx As SqliteTransaction

        Friend Sub New(ByVal t As SqliteTransaction)
            tx = t
        End Sub

        Public Sub Commit()
            tx.Commit()
        End Sub

        Public Sub Rollback()
            tx.Rollback()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Friend ReadOnly Values As New List(Of Object)

        Public Sub AddWithValue(ByVal name As String, ByVal value As Object)
            Values.Add(value)
        End Sub
    End Class

    Public Class OleDbCommand
        Public CommandText As String
        ''' <summary>
        ''' Run never reads Transaction, so commands join the connection's open SQLite transaction
        ''' whether or not it is set, unlike OleDb, which throws when a pending transaction is not
        ''' assigned to the command.
        ''' </summary>
        Public Transaction As OleDbTransaction
        Public ReadOnly Parameters As New OleDbParameterCollection
        Private ReadOnly con As OleDbConnection

        Friend Sub New(ByVal c As OleDbConnection)
            con = c
        End Sub

        Public Function ExecuteReader() As OleDbDataReader
            Return Run(Function(c) New OleDbDataReader(c.ExecuteReader()))
        End Function

        ' With CommandBehavior.CloseConnection, closing the reader closes the connection.
        Public Function ExecuteReader(ByVal behavior As CommandBehavior) As OleDbDataReader
            ExecuteReader = ExecuteReader()
            If behavior = CommandBehavior.CloseConnection Then ExecuteReader.Connection = con
        End Function

        Public Function ExecuteScalar() As Object
            Dim r As OleDbDataReader = ExecuteReader()
            If r.Read() Then Return r(0)
            Return Nothing
        End Function

        Public Function ExecuteNonQuery() As Integer
            Return Run(Function(c) c.ExecuteNonQuery())
        End Function

        Private Function Run(Of T)(ByVal f As Func(Of SqliteCommand, T)) As T
            Using c As SqliteCommand = con.Db.CreateCommand()
                c.CommandText = Translate(CommandText)
                For Each v As Object In Parameters.Values
                    ' Unlike OleDb, which passes typed values, this stub sends a Date, or a string
                    ' that parses as d-MMM-yyyy, as yyyy-MM-dd text.
                    If TypeOf v Is Date Then v = CDate(v).ToString("yyyy-MM-dd")
                    If TypeOf v Is String Then v = If(IsoDate(v, "d-MMM-yyyy"), v)
                    c.Parameters.Add(New SqliteParameter With {.Value = If(v, DBNull.Value)})
                Next
                Try
                    Return f(c)
                Catch e As SqliteException
                    Throw New OleDbException(e.Message, If(e.ErrorCode = SQLiteErrorCode.Constraint, -2147467259, -2147217900))
                End Try
            End Using
        End Function

        ' Access SQL to SQLite: #date# and quoted d-MMM-yyyy literals become 'yyyy-MM-dd', + next to
        ' a text literal or CStr becomes ||, CStr(x) becomes CAST(x AS TEXT), and an alias of the first
        ' select list used later in that list is replaced by its expression.
        Friend Shared Function Translate(ByVal sql As String) As String
            Dim ms As MatchCollection = Regex.Matches(sql, "\s*('(?:[^']|'')*'|#[^#]*#|[\w.]+|.)", RegexOptions.Singleline)
            Dim n As Integer = ms.Count
            Dim raw(n + 1), t(n + 1) As String
            raw(0) = "" : raw(n + 1) = ""
            For i As Integer = 1 To n
                raw(i) = ms(i - 1).Groups(1).Value
            Next
            Dim casts As New Stack(Of Integer), depth, start, list As Integer
            Dim aliases As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            For i As Integer = 1 To n
                Dim s As String = raw(i), d As String = Nothing
                t(i) = s
                If s.Length > 1 And s.StartsWith("#") Then
                    d = IsoDate(s.Trim("#"c), "d-MMM-yyyy", "M/d/yyyy", "yyyy-M-d")
                ElseIf s.Length > 1 And s.StartsWith("'") Then
                    d = IsoDate(s.Substring(1, s.Length - 2), "d-MMM-yyyy")
                ElseIf s = "+" And (raw(i - 1).StartsWith("'") Or raw(i + 1).StartsWith("'") Or Same(raw(i + 1), "CStr")) Then
                    t(i) = "||"
                ElseIf Same(s, "CStr") And raw(i + 1) = "(" Then
                    t(i) = "CAST"
                    casts.Push(depth + 1)
                ElseIf s = "(" Then
                    depth += 1
                ElseIf s = ")" Then
                    If casts.Count > 0 AndAlso casts.Peek() = depth Then t(i) = " AS TEXT)" : casts.Pop()
                    depth -= 1
                ElseIf list = 0 And Same(s, "select") Then
                    list = 1
                    start = i + 1
                ElseIf list = 1 And depth = 0 And (s = "," Or Same(s, "from")) Then
                    Dim a As String = raw(i - 1)
                    If i - start > 2 AndAlso Same(raw(i - 2), "as") AndAlso Array.FindIndex(raw, start, i - 2 - start, Function(x) Same(x, a)) < 0 Then
                        Dim e As String = ""
                        For k As Integer = start To i - 3
                            e &= ms(k - 1).Value.Substring(0, ms(k - 1).Length - raw(k).Length) & t(k)
                        Next
                        aliases(a) = "(" & e & ")"
                    End If
                    start = i + 1
                    If s <> "," Then list = 2
                ElseIf list = 1 AndAlso aliases.ContainsKey(s) Then
                    t(i) = aliases(s)
                End If
                If d IsNot Nothing Then t(i) = "'" & d & "'"
            Next
            Dim sb As New Text.StringBuilder
            For i As Integer = 1 To n
                sb.Append(ms(i - 1).Value, 0, ms(i - 1).Length - raw(i).Length).Append(t(i))
            Next
            Return sb.ToString()
        End Function

        Private Shared Function Same(ByVal a As String, ByVal b As String) As Boolean
            Return String.Equals(a, b, StringComparison.OrdinalIgnoreCase)
        End Function

        Private Shared Function IsoDate(ByVal s As String, ByVal ParamArray formats() As String) As String
            Dim d As Date
            For Each c As CultureInfo In New CultureInfo() {CultureInfo.CurrentCulture, CultureInfo.InvariantCulture}
                If Date.TryParseExact(s.Trim(), formats, c, DateTimeStyles.None, d) Then Return d.ToString("yyyy-MM-dd")
            Next
            Return Nothing
        End Function
    End Class

    ' Holds all rows at once, so that no reader keeps SQLite locked while a transaction writes.
    Public Class OleDbDataReader
        Friend ReadOnly Names As New List(Of String)
        Friend ReadOnly Rows As New List(Of Object())
        Friend Connection As OleDbConnection
        Private pos As Integer = -1

        Friend Sub New(ByVal r As SqliteDataReader)
            For i As Integer = 0 To r.FieldCount - 1
                Names.Add(r.GetName(i))
            Next
            While r.Read()
                Dim row(r.FieldCount - 1) As Object
                For i As Integer = 0 To r.FieldCount - 1
                    row(i) = r.GetValue(i)
                    Dim k As TypeCode = Type.GetTypeCode(row(i).GetType())
                    ' Every integer or decimal value comes back as Double here, where OleDb
                    ' returns the column's own type.
                    If k >= TypeCode.SByte And k <= TypeCode.Decimal Then row(i) = CDbl(row(i))
                Next
                Rows.Add(row)
            End While
            r.Close()
        End Sub

        Public Function Read() As Boolean
            pos += 1
            Return pos < Rows.Count
        End Function

        Default Public ReadOnly Property Item(ByVal i As Integer) As Object
            Get
                Return Rows(pos)(i)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return Rows(pos)(Names.FindIndex(Function(x) String.Equals(x, name, StringComparison.OrdinalIgnoreCase)))
            End Get
        End Property

        Public Sub Close()
            If Connection IsNot Nothing Then Connection.Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Private ReadOnly cmd As OleDbCommand

        Public Sub New(ByVal command As OleDbCommand)
            cmd = command
        End Sub

        Public Function Fill(ByVal ds As DataSet) As Integer
            Dim r As OleDbDataReader = cmd.ExecuteReader()
            ' This throws if the DataSet already has a table named Table, where OleDb's Fill fills
            ' the existing one.
            Dim t As DataTable = ds.Tables.Add("Table")
            For i As Integer = 0 To r.Names.Count - 1
                Dim v As Object = DBNull.Value, name As String = r.Names(i), k As Integer = 0
                For Each row As Object() In r.Rows
                    If Not IsDBNull(v) Then Exit For
                    v = row(i)
                Next
                While t.Columns.Contains(name)
                    k += 1
                    name = r.Names(i) & k
                End While
                ' The column type comes from the first non-null value rather than from a schema,
                ' so a column that is null in every row gets type Object.
                t.Columns.Add(name, If(IsDBNull(v), GetType(Object), v.GetType()))
            Next
            For Each row As Object() In r.Rows
                t.Rows.Add(row)
            Next
            Return r.Rows.Count
        End Function
    End Class

    Public Class OleDbException
        Inherits DbException

        Friend Sub New(ByVal message As String, ByVal code As Integer)
            MyBase.New(message, code)
        End Sub
    End Class
End Namespace

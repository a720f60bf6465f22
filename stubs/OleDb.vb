' Stand-in for the Jet OLE DB provider (System.Data.OleDb), which Mono does not implement and
' which is not to be had here. It holds only the members that WelvaZa calls and hands the work
' to SQLite through Mono.Data.Sqlite: the .mdb files are SQLite files built from the SQL text
' in src/data. The Jet functions that the program's SQL uses and SQLite lacks (LEFT, UCASE and
' the aggregate LAST) are registered with SQLite here; SQLite's parser takes LEFT only as a
' join word, so a call LEFT( is passed on with the name quoted.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Implements IDisposable

        Private ReadOnly file As String = ""
        Friend Inner As SqliteConnection

        Shared Sub New()
            SqliteFunction.RegisterFunction(GetType(JetLeft))
            SqliteFunction.RegisterFunction(GetType(JetUCase))
            SqliteFunction.RegisterFunction(GetType(JetLast))
        End Sub

        ''' <summary>
        ''' Takes the DATA SOURCE path of a Jet connection string; the other keys (provider,
        ''' password) mean nothing to SQLite.
        ''' </summary>
        Public Sub New(ByVal connectionString As String)
            For Each part As String In connectionString.Split(";"c)
                Dim kv() As String = part.Split(New Char() {"="c}, 2)
                If kv.Length = 2 AndAlso kv(0).Trim().ToUpperInvariant() = "DATA SOURCE" Then file = kv(1).Trim().Replace("\", "/")
            Next
        End Sub

        Public ReadOnly Property State() As ConnectionState
            Get
                If Inner Is Nothing Then Return ConnectionState.Closed
                Return Inner.State
            End Get
        End Property

        ''' <summary>
        ''' As with Jet, a missing database file is an error and is not created.
        ''' </summary>
        Public Sub Open()
            If Not IO.File.Exists(file) Then Throw New IO.FileNotFoundException("Could not find file '" & file & "'.", file)
            Inner = New SqliteConnection("Data Source=" & file & ";Version=3")
            Inner.Open()
        End Sub

        Public Sub Close()
            If Inner IsNot Nothing Then Inner.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub
    End Class

    Public Class OleDbCommand
        Implements IDisposable

        Public Property Connection As OleDbConnection
        Public Property CommandText As String
        Public ReadOnly Property Parameters As New OleDbParameterCollection
        Private command As SqliteCommand

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal conn As OleDbConnection)
            CommandText = cmdText
            Connection = conn
        End Sub

        ''' <summary>
        ''' The "?" placeholders bind by position, in the order the values were added; their names
        ''' do not matter, as with OleDb.
        ''' </summary>
        Private Function Prepared() As SqliteCommand
            command = New SqliteCommand(Text.RegularExpressions.Regex.Replace(CommandText, "\bLEFT(?=\s*\()", """LEFT""", Text.RegularExpressions.RegexOptions.IgnoreCase), Connection.Inner)
            For Each value As Object In Parameters.Values
                command.Parameters.Add(New SqliteParameter With {.Value = value})
            Next
            Return command
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(Prepared().ExecuteReader())
        End Function

        Public Function ExecuteNonQuery() As Integer
            Return Prepared().ExecuteNonQuery()
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            If command IsNot Nothing Then command.Dispose()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Friend ReadOnly Values As New Collections.Generic.List(Of Object)

        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            Values.Add(value)
        End Sub

        Public Sub Clear()
            Values.Clear()
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Values.Count
            End Get
        End Property
    End Class

    ''' <summary>
    ''' For Each over the reader gives one DbDataRecord per row, as OleDb's reader does.
    ''' </summary>
    Public Class OleDbDataReader
        Implements Collections.IEnumerable

        Private ReadOnly reader As SqliteDataReader

        Friend Sub New(ByVal reader As SqliteDataReader)
            Me.reader = reader
        End Sub

        Public Function Read() As Boolean
            Return reader.Read()
        End Function

        Public ReadOnly Property HasRows() As Boolean
            Get
                Return reader.HasRows
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return reader(name)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As Object
            Get
                Return reader(index)
            End Get
        End Property

        Public Sub Close()
            reader.Close()
        End Sub

        Public Function GetEnumerator() As Collections.IEnumerator Implements Collections.IEnumerable.GetEnumerator
            Return CType(reader, Collections.IEnumerable).GetEnumerator()
        End Function
    End Class

    ''' <summary>Jet's LEFT(text, n).</summary>
    <SqliteFunction(Name:="LEFT", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend Class JetLeft
        Inherits SqliteFunction

        Public Overrides Function Invoke(ByVal args() As Object) As Object
            If IsDBNull(args(0)) Then Return DBNull.Value
            Return Microsoft.VisualBasic.Strings.Left(CStr(args(0)), CInt(args(1)))
        End Function
    End Class

    ''' <summary>Jet's UCASE(text), for every alphabet (SQLite's UPPER knows only ASCII).</summary>
    <SqliteFunction(Name:="UCASE", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class JetUCase
        Inherits SqliteFunction

        Public Overrides Function Invoke(ByVal args() As Object) As Object
            If IsDBNull(args(0)) Then Return DBNull.Value
            Return CStr(args(0)).ToUpper()
        End Function
    End Class

    ''' <summary>Jet's aggregate LAST(x): the value of the last row.</summary>
    <SqliteFunction(Name:="LAST", Arguments:=1, FuncType:=FunctionType.Aggregate)>
    Friend Class JetLast
        Inherits SqliteFunction

        Public Overrides Sub [Step](ByVal args() As Object, ByVal stepNumber As Integer, ByRef contextData As Object)
            contextData = args(0)
        End Sub

        Public Overrides Function Final(ByVal contextData As Object) As Object
            Return If(contextData, DBNull.Value)
        End Function
    End Class
End Namespace

' Stand-in for Microsoft's ADO (ADODB) COM library, which this machine cannot have.
' It keeps the program's database in an SQLite file through Mono.Data.Sqlite and has only the
' members the program calls. Jet SQL that SQLite does not take is translated here.
Imports System.Runtime.InteropServices
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace ADODB

    <ProgId("ADODB.Connection"), ComVisible(True)>
    Public Class Connection
        Friend Db As SqliteConnection

        ''' <summary>Opens the SQLite file named by "Data Source=" in the connection string.</summary>
        Public Sub Open(ByVal ConnectionString As String)
            Dim m As Match = Regex.Match(ConnectionString, "Data Source=([^;]+)", RegexOptions.IgnoreCase)
            Db = New SqliteConnection("Data Source=" & m.Groups(1).Value.Trim())
            Db.Open()
        End Sub

        Friend Function NewCommand(ByVal sql As String, ByVal values As Object()) As SqliteCommand
            ' Jet takes "delete * from"; SQLite only "delete from".
            sql = Regex.Replace(sql, "^\s*delete\s+\*\s+from", "delete from", RegexOptions.IgnoreCase)
            Dim cmd As SqliteCommand = Db.CreateCommand()
            If values IsNot Nothing Then
                Dim parts() As String = sql.Split("?"c)
                sql = parts(0)
                For k As Integer = 1 To parts.Length - 1
                    sql &= "@p" & (k - 1) & parts(k)
                    cmd.Parameters.AddWithValue("@p" & (k - 1), values(k - 1))
                Next
            End If
            cmd.CommandText = sql
            Return cmd
        End Function
    End Class

    <ProgId("ADODB.Command"), ComVisible(True)>
    Public Class Command
        Public ActiveConnection As Connection
        Public CommandText As String

        ''' <summary>Runs CommandText with Parameters in the places of its "?" marks.</summary>
        Public Function Execute(Optional ByRef RecordsAffected As Object = Nothing, Optional ByVal Parameters As Object = Nothing, Optional ByVal Options As Integer = -1) As Recordset
            Dim rs As New Recordset()
            rs.Load(ActiveConnection, ActiveConnection.NewCommand(CommandText, Parameters))
            Return rs
        End Function
    End Class

    <ProgId("ADODB.Recordset"), ComVisible(True)>
    Public Class Recordset
        Private Conn As Connection
        Private Table As String
        Private Names As New List(Of String)
        Private Rows As New List(Of Object())
        Private Changed As New HashSet(Of Integer)
        Private IsNew As Boolean
        Private Pos As Integer

        ''' <summary>Runs Source; a SELECT's rows can then be read, changed and added to.</summary>
        Public Sub Open(ByVal Source As String, ByVal ActiveConnection As Connection, Optional ByVal CursorType As Integer = 0, Optional ByVal LockType As Integer = 1)
            Load(ActiveConnection, ActiveConnection.NewCommand(Source, Nothing))
        End Sub

        Friend Sub Load(ByVal c As Connection, ByVal cmd As SqliteCommand)
            Conn = c
            Names.Clear()
            Rows.Clear()
            Changed.Clear()
            IsNew = False
            Pos = 0
            Dim m As Match = Regex.Match(cmd.CommandText, "^\s*select\s.*?\sfrom\s+(\w+)", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            If Not m.Success Then
                cmd.ExecuteNonQuery()
                Return
            End If
            Table = m.Groups(1).Value
            Using r As SqliteDataReader = cmd.ExecuteReader()
                For k As Integer = 0 To r.FieldCount - 1
                    Names.Add(r.GetName(k))
                Next
                Do While r.Read()
                    Dim row(r.FieldCount - 1) As Object
                    r.GetValues(row)
                    Rows.Add(row)
                Loop
            End Using
        End Sub

        Public ReadOnly Property EOF() As Boolean
            Get
                Return Pos >= Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal Name As String) As Field
            Get
                Dim k As Integer = Names.FindIndex(Function(n) String.Equals(n, Name, StringComparison.OrdinalIgnoreCase))
                If k < 0 Or EOF Then Throw New ArgumentException("Item cannot be found: " & Name)
                Return New Field(Me, k)
            End Get
        End Property

        Friend Property Cell(ByVal k As Integer) As Object
            Get
                Return Rows(Pos)(k)
            End Get
            Set(ByVal v As Object)
                Rows(Pos)(k) = v
                Changed.Add(k)
            End Set
        End Property

        Public Sub MoveNext()
            Pos += 1
        End Sub

        ''' <summary>Starts a new row at the end; Update writes it.</summary>
        Public Sub AddNew()
            Rows.Add(New Object(Names.Count - 1) {})
            Pos = Rows.Count - 1
            Changed.Clear()
            IsNew = True
        End Sub

        ''' <summary>Writes the fields changed in the current row.</summary>
        Public Sub Update()
            Dim cols As New List(Of String)
            Dim vals As New List(Of Object)
            For Each k As Integer In Changed
                cols.Add(Names(k))
                vals.Add(Rows(Pos)(k))
            Next
            Dim marks As String = String.Join(",", cols.ConvertAll(Function(n) "?").ToArray())
            If IsNew Then
                Conn.NewCommand("insert into " & Table & " (" & String.Join(",", cols.ToArray()) & ") values (" & marks & ")", vals.ToArray()).ExecuteNonQuery()
                Dim id As Integer = Names.FindIndex(Function(n) String.Equals(n, "id", StringComparison.OrdinalIgnoreCase))
                If id >= 0 Then Rows(Pos)(id) = Conn.NewCommand("select last_insert_rowid()", Nothing).ExecuteScalar()
            ElseIf cols.Count > 0 Then
                vals.Add(Item("id").Value)
                Conn.NewCommand("update " & Table & " set " & String.Join(",", cols.ConvertAll(Function(n) n & "=?").ToArray()) & " where id=?", vals.ToArray()).ExecuteNonQuery()
            End If
            Changed.Clear()
            IsNew = False
        End Sub

        Public Sub Close()
            Rows.Clear()
            Pos = 0
        End Sub
    End Class

    Public Class Field
        Private ReadOnly Owner As Recordset
        Private ReadOnly Index As Integer

        Friend Sub New(ByVal rs As Recordset, ByVal k As Integer)
            Owner = rs
            Index = k
        End Sub

        Public Property Value() As Object
            Get
                Return Owner.Cell(Index)
            End Get
            Set(ByVal v As Object)
                Owner.Cell(Index) = v
            End Set
        End Property
    End Class

End Namespace

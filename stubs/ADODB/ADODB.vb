' Stand-in for Microsoft's ADO (ADODB) over SQLite: ADO is a Windows COM library that is not to be
' had here. Only the members that the library calls are here, and they hand the work on to
' Mono.Data.Sqlite. The Data Source of the Jet connection string names an SQLite file.
Imports Mono.Data.Sqlite

Public Enum CursorTypeEnum
    adOpenStatic = 3
End Enum

Public Enum LockTypeEnum
    adLockUnspecified = -1
End Enum

Public Class Connection
    Private Values As New Common.DbConnectionStringBuilder
    Friend Sqlite As SqliteConnection

    ''' <summary>1 when open, 0 when not, as ADO's ObjectStateEnum.</summary>
    Public ReadOnly Property State As Integer
        Get
            Return If(Sqlite IsNot Nothing AndAlso Sqlite.State = ConnectionState.Open, 1, 0)
        End Get
    End Property

    ''' <summary>Position 7 is the Data Source and 63 the Jet database password, as in ADO's list.</summary>
    Public ReadOnly Property Properties As Properties
        Get
            Return New Properties(Values)
        End Get
    End Property

    Public Sub Open(ByVal ConnectionString As String)
        Values.ConnectionString = ConnectionString
        Dim file As String = Replace(Values("Data Source"), "\", IO.Path.DirectorySeparatorChar)
        ' A missing file is an error, as with Jet; SQLite itself would make a new empty one.
        If Not IO.File.Exists(file) Then Throw New IO.FileNotFoundException("Could not find file '" & file & "'.", file)
        Sqlite = New SqliteConnection("Data Source=" & file)
        Sqlite.Open()
    End Sub
End Class

Public Class Properties
    Private Values As Common.DbConnectionStringBuilder

    Friend Sub New(ByVal values As Common.DbConnectionStringBuilder)
        Me.Values = values
    End Sub

    Default Public ReadOnly Property Item(ByVal Index As Integer) As Field
        Get
            Select Case Index
                Case 7 : Return New Field(Value("Data Source"))
                Case 63 : Return New Field(Value("Jet OLEDB:Database Password"))
                Case Else : Throw New ArgumentOutOfRangeException("Index")
            End Select
        End Get
    End Property

    Private Function Value(ByVal name As String) As Object
        Dim found As Object = Nothing
        Values.TryGetValue(name, found)
        Return If(found, "")
    End Function
End Class

Public Class Field
    Public ReadOnly Property Value As Object

    Friend Sub New(ByVal value As Object)
        Me.Value = value
    End Sub
End Class

Public Class Fields
    Private Row As DataRow

    Friend Sub New(ByVal row As DataRow)
        Me.Row = row
    End Sub

    ''' <summary>By column name or position; DBNull for NULL.</summary>
    Default Public ReadOnly Property Item(ByVal Index As Object) As Field
        Get
            If Row Is Nothing Then Throw New InvalidOperationException("Either BOF or EOF is True, or the current record has been deleted.")
            If TypeOf Index Is String Then Return New Field(Row(CStr(Index)))
            Return New Field(Row(CInt(Index)))
        End Get
    End Property
End Class

Public Class Recordset
    Private Table As DataTable
    Private Position As Integer

    Public Sub Open(ByVal Source As String, ByVal ActiveConnection As Connection, ByVal CursorType As CursorTypeEnum, Optional ByVal LockType As LockTypeEnum = LockTypeEnum.adLockUnspecified)
        Using command As New SqliteCommand(Source, ActiveConnection.Sqlite)
            Using reader As SqliteDataReader = command.ExecuteReader()
                Table = New DataTable
                Table.Load(reader)
            End Using
        End Using
        Position = 0
    End Sub

    Public ReadOnly Property RecordCount As Integer
        Get
            Return Table.Rows.Count
        End Get
    End Property

    Public ReadOnly Property Fields As Fields
        Get
            Return New Fields(If(Position < Table.Rows.Count, Table.Rows(Position), Nothing))
        End Get
    End Property

    Public Sub MoveFirst()
        Position = 0
    End Sub

    Public Sub Close()
        Table = Nothing
    End Sub
End Class

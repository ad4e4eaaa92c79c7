' Stands in for the ADODB COM library (ActiveX Data Objects), which Mono cannot load. It has only the
' members that DataProvider and ConfigurationForm use. A Jet connection string opens the SQLite file
' its Data Source names, and a Recordset holds all result rows in a DataTable (a client-side cursor).
Imports System.Data
Imports System.Data.Common
Imports Microsoft.Data.Sqlite

Public Enum CursorLocationEnum
    adUseServer = 2
    adUseClient = 3
End Enum

Public Enum CursorTypeEnum
    adOpenKeyset = 1
    adOpenDynamic = 2
End Enum

Public Enum LockTypeEnum
    adLockPessimistic = 2
    adLockOptimistic = 3
End Enum

Public Enum ObjectStateEnum
    adStateClosed = 0
    adStateOpen = 1
End Enum

''' <summary>
''' A named value: an item of Recordset.Fields, and also of Connection.Properties.
''' </summary>
Public Class Field
    Public Property Value As Object
End Class

Public Class Connection
    Public Property ConnectionString As String
    Public Property ConnectionTimeout As Integer
    Public Property Provider As String
    Public Property CommandTimeout As Integer
    Public Property CursorLocation As CursorLocationEnum
    Public Property DefaultDatabase As String
    Friend Database As SqliteConnection
    Private ReadOnly mProperties As New Dictionary(Of String, Field)(StringComparer.OrdinalIgnoreCase)

    Shared Sub New()
        SQLitePCL.Batteries_V2.Init()
    End Sub

    Public ReadOnly Property Properties(ByVal Name As String) As Field
        Get
            If Not mProperties.ContainsKey(Name) Then mProperties(Name) = New Field
            Return mProperties(Name)
        End Get
    End Property

    ''' <summary>
    ''' Opens the existing file named by "Data Source" in ConnectionString; throws when there is none,
    ''' so a server connection (Properties only) fails as an unreachable server would.
    ''' </summary>
    Public Sub Open()
        Dim settings As New DbConnectionStringBuilder With {.ConnectionString = ConnectionString}
        Dim target As New SqliteConnectionStringBuilder With {
            .DataSource = CStr(settings("Data Source")).Replace("\"c, "/"c),
            .Mode = SqliteOpenMode.ReadWrite}
        Database = New SqliteConnection(target.ToString())
        Database.Open()
    End Sub

    Public Sub Close()
        Database.Close()
    End Sub

    Public ReadOnly Property State As Integer
        Get
            If Database IsNot Nothing AndAlso Database.State = ConnectionState.Open Then Return ObjectStateEnum.adStateOpen
            Return ObjectStateEnum.adStateClosed
        End Get
    End Property
End Class

Public Class Command
    Public Property ActiveConnection As Connection
    Public Property CommandText As String
End Class

Public Class Recordset
    Public Property CursorType As CursorTypeEnum
    Public Property LockType As LockTypeEnum
    Public Property CursorLocation As CursorLocationEnum
    Private mRows As New DataTable
    Private mPosition As Integer

    ''' <summary>Open only while it holds the result of a statement that returns rows.</summary>
    Public ReadOnly Property State As Integer

    Public Sub Close()
        _State = ObjectStateEnum.adStateClosed
        mRows = New DataTable
    End Sub

    Public Sub Open(ByVal Source As Command)
        Open(Source.CommandText, Source.ActiveConnection, CursorType, LockType, 1)
    End Sub

    ''' <summary>
    ''' Runs Source as SQL text (Options is always adCmdText) and loads every row. A column name that
    ''' occurs more than once in the result is named BaseTable.Column, as Jet does; others stay bare.
    ''' </summary>
    Public Sub Open(ByVal Source As String, ByVal ActiveConnection As Connection, ByVal CursorType As CursorTypeEnum, ByVal LockType As LockTypeEnum, ByVal Options As Integer)
        Me.CursorType = CursorType
        Me.LockType = LockType
        Using query As SqliteCommand = ActiveConnection.Database.CreateCommand()
            query.CommandText = Source
            Using reader As SqliteDataReader = query.ExecuteReader()
                Dim names As New List(Of String)
                For i As Integer = 0 To reader.FieldCount - 1
                    names.Add(reader.GetName(i))
                Next
                Dim schema As DataTable = Nothing
                mRows = New DataTable
                For i As Integer = 0 To names.Count - 1
                    Dim name As String = names(i)
                    If names.FindAll(Function(n) String.Equals(n, name, StringComparison.OrdinalIgnoreCase)).Count > 1 Then
                        If schema Is Nothing Then schema = reader.GetSchemaTable()
                        name = CStr(schema.Rows(i)("BaseTableName")) & "." & name
                    End If
                    mRows.Columns.Add(name, GetType(Object))
                Next
                Dim values(names.Count - 1) As Object
                While reader.Read()
                    reader.GetValues(values)
                    mRows.Rows.Add(values)
                End While
                If names.Count > 0 Then _State = ObjectStateEnum.adStateOpen
            End Using
        End Using
        mPosition = 0
    End Sub

    Public ReadOnly Property RecordCount As Integer
        Get
            Return mRows.Rows.Count
        End Get
    End Property

    Public ReadOnly Property EOF As Boolean
        Get
            Return mPosition >= mRows.Rows.Count
        End Get
    End Property

    Public Sub MoveFirst()
        mPosition = 0
    End Sub

    Public Sub MoveLast()
        mPosition = mRows.Rows.Count - 1
    End Sub

    Public Sub MoveNext()
        mPosition += 1
    End Sub

    ''' <summary>
    ''' The current row's value; names are case-insensitive, NULL stays DBNull and an unknown name
    ''' throws, as with ADO.
    ''' </summary>
    Public ReadOnly Property Fields(ByVal Name As String) As Field
        Get
            Return New Field With {.Value = mRows.Rows(mPosition)(Name)}
        End Get
    End Property
End Class

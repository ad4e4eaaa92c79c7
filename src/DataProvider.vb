''' <summary>
''' Wraps one ADO connection, one command and one recordset so callers can connect to a database,
''' open recordsets from query text and run statements that return no rows. ConnectLocal or
''' ConnectSQL must succeed before DataSet, DataSetRead or RunQuery are used, because all three read
''' the shared ModuleConnection. Each connect call closes any open connection before it replaces it.
''' DataSet and DataSetRead reuse ModuleCommand and overwrite LocalRecordSet on every call. Errors
''' come back as False or Nothing rather than being thrown.
''' </summary>
Public Class DataProvider
    Dim ModuleCommand As ADODB.Command
    Dim ModuleConnection As ADODB.Connection
    Dim LocalRecordSet As ADODB.Recordset

    Public Function ConnectLocal(ByVal ConnectionString As String) As Boolean
        Try
            ' State is a bit mask, so the open bit is tested with And; an open connection is
            ' closed before the field is pointed at a new object.
            If ModuleConnection IsNot Nothing AndAlso (ModuleConnection.State And ADODB.ObjectStateEnum.adStateOpen) <> 0 Then ModuleConnection.Close()
            ModuleConnection = New ADODB.Connection
            'connection settings
            ModuleConnection.ConnectionString = ConnectionString
            ' Provider, timeouts and cursor location come only from the connection string here,
            ' unlike ConnectSQL; if the open fails the function returns False and the unopened
            ' connection stays in the field.
            ModuleConnection.Open()
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Function ConnectSQL(ByVal strServer As String, ByVal strCatalog As String, ByVal strUserName As String, ByVal strUserAlias As String) As Boolean
        Dim bReturnValue As Boolean = False
        Try
            If ModuleConnection IsNot Nothing AndAlso (ModuleConnection.State And ADODB.ObjectStateEnum.adStateOpen) <> 0 Then ModuleConnection.Close()
            ModuleConnection = New ADODB.Connection
            ' Both timeouts are in seconds.
            ModuleConnection.ConnectionTimeout = 25
            ModuleConnection.Provider = "MSDASQL"
            ModuleConnection.CommandTimeout = 180
            'connection settings
            ModuleConnection.Properties("Data Source").Value = strServer
            ModuleConnection.Properties("Initial Catalog").Value = strCatalog
            ModuleConnection.Properties("User ID").Value = strUserName
            ModuleConnection.Properties("Password").Value = strUserAlias
            ModuleConnection.CursorLocation = ADODB.CursorLocationEnum.adUseServer
            ModuleConnection.Open()
            bReturnValue = True
            ' DefaultDatabase is set after the open, so if this line throws, the function returns
            ' False even though the connection is already open.
            ModuleConnection.DefaultDatabase = strCatalog
        Catch ex As Exception
            bReturnValue = False
        Finally
            ' The result is assigned through the function name in Finally, so the success path and
            ' the caught-failure path both return bReturnValue.
            ConnectSQL = bReturnValue
        End Try
    End Function

    Public Function Disconnect() As Boolean
        'Shut down a database connection
        Try
            ' This only closes the connection and leaves the object in the field, so a later
            ' connect call replaces it; any error from Close gives False.
            ModuleConnection.Close()
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Function DataSet(ByVal QueryStatement As String) As ADODB.Recordset
        DataSet = Nothing
        Try
            ' A Nothing query is turned into an exception so that it ends in the Catch and the
            ' function returns Nothing, like any other failure.
            If QueryStatement Is Nothing Then Throw New ArgumentNullException
            ' The shared command is pointed at the current connection on each call, so a reconnect
            ' made between calls is picked up.
            ModuleCommand.ActiveConnection = ModuleConnection
            ModuleCommand.CommandText = QueryStatement
            LocalRecordSet = New ADODB.Recordset
            ' This is a dynamic, optimistic, server-side cursor; the returned object is also held
            ' in LocalRecordSet until the next call replaces it.
            LocalRecordSet.CursorType = ADODB.CursorTypeEnum.adOpenDynamic
            LocalRecordSet.LockType = ADODB.LockTypeEnum.adLockOptimistic
            LocalRecordSet.CursorLocation = ADODB.CursorLocationEnum.adUseServer
            LocalRecordSet.Open(ModuleCommand)
        Catch ex As Exception
            LocalRecordSet = Nothing
        Finally
            DataSet = LocalRecordSet
        End Try
    End Function

    Public Function DataSetRead(ByVal QueryStatement As String) As ADODB.Recordset
        DataSetRead = Nothing
        Try
            If QueryStatement Is Nothing Then Throw New ArgumentNullException
            ModuleCommand.ActiveConnection = ModuleConnection
            ModuleCommand.CommandText = QueryStatement
            LocalRecordSet = New ADODB.Recordset
            ' Unlike DataSet, this uses a keyset cursor with pessimistic locking and a client-side
            ' cursor location.
            LocalRecordSet.CursorType = ADODB.CursorTypeEnum.adOpenKeyset
            LocalRecordSet.LockType = ADODB.LockTypeEnum.adLockPessimistic
            LocalRecordSet.CursorLocation = ADODB.CursorLocationEnum.adUseClient
            LocalRecordSet.Open(ModuleCommand)
        Catch ex As Exception
            LocalRecordSet = Nothing
        Finally
            DataSetRead = LocalRecordSet
        End Try
    End Function

    Public Function RunQuery(ByVal QueryStatement As String) As Boolean
        Try
            LocalRecordSet = New ADODB.Recordset
            ' The options argument 1 is adCmdText, so the string is sent as command text; this
            ' recordset is only used to run the statement and is closed in Finally.
            LocalRecordSet.Open(QueryStatement, ModuleConnection, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockOptimistic, 1)
            Return True
        Catch ex As Exception
            ' Unlike the other members, a failure here is shown to the user in a message box that
            ' includes the statement text, and then False is returned.
            MsgBox("RunQuery error;-" & vbCrLf & ex.Message & vbCrLf & QueryStatement)
            Return False
        Finally
            ' This runs on both paths and closes the recordset only if it is open, so
            ' LocalRecordSet is Nothing after every call.
            If LocalRecordSet IsNot Nothing AndAlso (LocalRecordSet.State And ADODB.ObjectStateEnum.adStateOpen) <> 0 Then LocalRecordSet.Close()
            LocalRecordSet = Nothing
        End Try
    End Function

    Public Sub New()
        Try
            ' ModuleCommand is created only here, and DataSet and DataSetRead depend on it; a
            ' failure while creating is swallowed, and later calls then fail into their own Catch
            ' blocks.
            ModuleCommand = New ADODB.Command
            ModuleConnection = New ADODB.Connection
            LocalRecordSet = New ADODB.Recordset
        Catch ex As Exception
        End Try
    End Sub
End Class

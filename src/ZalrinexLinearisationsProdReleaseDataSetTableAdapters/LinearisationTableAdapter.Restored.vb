Option Strict Off
Option Explicit On

' Adapter and connection for Insert: System.Data.Odbc, because Mono has no OleDb.

Namespace ZalrinexLinearisationsProdReleaseDataSetTableAdapters
    
    Partial Public Class LinearisationTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Writes new rows to the Linearisation table over ODBC, and nothing more: the adapter
        ''' holds only an insert command. Adapter and Connection are built on first read. Adapter's
        ''' build reads Connection, which in turn creates the connection from the application
        ''' setting, so either property can be touched first without ordering concerns. Once both
        ''' exist, assigning Connection moves the insert command onto the new connection. Rows reach
        ''' the table when callers pass them to Adapter, and the adapter fills the 53 positional
        ''' parameters from each row's current column values. _adapter stays Nothing until Adapter
        ''' is first read.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.Odbc.OdbcDataAdapter
        
        ''' <summary>
        ''' Stays Nothing until Connection is first read or assigned. The adapter's insert command
        ''' holds the same object, so the two must be changed together, which the Connection setter
        ''' does.
        ''' </summary>
        Private _connection As Global.System.Data.Odbc.OdbcConnection
        
        ''' <summary>
        ''' Creates the adapter on first access rather than in a constructor, so building the
        ''' command and the connection costs nothing until an insert is actually needed. Because
        ''' only InsertCommand is set, only rows in the Added state can be written through it. Rows
        ''' in the Modified or Deleted state make DataAdapter.Update throw for lack of an update or
        ''' delete command, and there is no select command to fill from.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.Odbc.OdbcDataAdapter
            Get
                ' The Nothing test makes construction happen once. Later reads return the same
                ' adapter with its parameter list intact.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        ''' <summary>
        ''' Gives the connection used by the insert command. Reading it may create the connection.
        ''' Assigning it replaces the connection for this adapter and its command together.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.Odbc.OdbcConnection
            Get
                ' InitAdapter also reaches this getter, so the connection may already exist by the
                ' time a caller reads it directly.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' This must come before the Adapter read below. If the adapter does not exist yet,
                ' reading Adapter runs InitAdapter, which reads Connection and so picks up this
                ' new value instead of building a connection from settings that would then be
                ' overwritten.
                Me._connection = value
                ' Reading Adapter here forces the adapter to be built when it is missing. After
                ' InitAdapter the insert command is never Nothing, so the guard only matters if
                ' other code has cleared InsertCommand.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    ' Without this line the adapter would keep inserting through the previous
                    ' connection even though Connection reports the new one.
                    Me.Adapter.InsertCommand.Connection = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Builds the adapter with one text insert command. It attaches the command to the shared
        ''' connection and declares one parameter per inserted column, in the same order as the
        ''' column list.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            ' A data adapter opens a closed connection for the duration of Update and closes it
            ' again afterwards. That is why the connection is only configured here and in
            ' InitConnection, never opened.
            Me._adapter = New Global.System.Data.Odbc.OdbcDataAdapter()
            Me._adapter.InsertCommand = New Global.System.Data.Odbc.OdbcCommand()
            ' Reading Connection rather than _connection makes sure a connection exists. The
            ' getter calls InitConnection when none has been assigned, and InitConnection does not
            ' touch the adapter, so this cannot recurse.
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' The column names are quoted with backticks and the values are ODBC "?" markers.
            ' Markers are bound by position, not by name, so the first parameter added below feeds
            ' LinearisationName, the fourteenth feeds ApparentGasPoint1, and so on. The 53 columns
            ' are 13 scalar fields, then ApparentGasPoint1 to 20, then ActualGasPoint1 to 20.
            ' Adding, removing or reordering a column here needs the same change in the
            ' Parameters.Add sequence.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `Linearisation` (`LinearisationName`, `LinearisationIssue`, `Identif"& _
                "yingUnits`, `Range`, `IdentifyingVersion`, `IdealGain`, `ProdCalLowerLimit`, `Pr"& _
                "odCalUpperLimit`, `FieldCalLowerLimit`, `FieldCalUpperLimit`, `ZeroShiftFraction"& _
                "`, `DefaultCalLevel`, `NumberOfLinearizationPoints`, `ApparentGasPoint1`, `Appar"& _
                "entGasPoint2`, `ApparentGasPoint3`, `ApparentGasPoint4`, `ApparentGasPoint5`, `A"& _
                "pparentGasPoint6`, `ApparentGasPoint7`, `ApparentGasPoint8`, `ApparentGasPoint9`"& _
                ", `ApparentGasPoint10`, `ApparentGasPoint11`, `ApparentGasPoint12`, `ApparentGas"& _
                "Point13`, `ApparentGasPoint14`, `ApparentGasPoint15`, `ApparentGasPoint16`, `App"& _
                "arentGasPoint17`, `ApparentGasPoint18`, `ApparentGasPoint19`, `ApparentGasPoint2"& _
                "0`, `ActualGasPoint1`, `ActualGasPoint2`, `ActualGasPoint3`, `ActualGasPoint4`, "& _
                "`ActualGasPoint5`, `ActualGasPoint6`, `ActualGasPoint7`, `ActualGasPoint8`, `Act"& _
                "ualGasPoint9`, `ActualGasPoint10`, `ActualGasPoint11`, `ActualGasPoint12`, `Actu"& _
                "alGasPoint13`, `ActualGasPoint14`, `ActualGasPoint15`, `ActualGasPoint16`, `Actu"& _
                "alGasPoint17`, `ActualGasPoint18`, `ActualGasPoint19`, `ActualGasPoint20`) VALUE"& _
                "S (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?,"& _
                " ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?"& _
                ")"
            ' Text makes the driver run the string as SQL with positional markers rather than as a
            ' procedure name.
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' The constructor arguments are, in order: name, ODBC type, size 0 (the size is taken
            ' from the value), an input-only direction, precision and scale 0, then the DataTable
            ' source column. Next comes DataRowVersion.Current, so an inserted row supplies its
            ' present value. SourceColumnNullMapping is false and the initial value is Nothing,
            ' because Update overwrites the value for every row.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("LinearisationName", Global.System.Data.Odbc.OdbcType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LinearisationName", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' OdbcType.Int binds as a 32-bit integer, so the row's value for this column must
            ' convert to Int32 or Update fails for that row.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("LinearisationIssue", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LinearisationIssue", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IdentifyingUnits", Global.System.Data.Odbc.OdbcType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IdentifyingUnits", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' OdbcType.Real binds as a single-precision float. A double such as 0.1 in the row is
            ' narrowed to the nearest Single before it reaches the table.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Range", Global.System.Data.Odbc.OdbcType.Real, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Range", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IdentifyingVersion", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IdentifyingVersion", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Same single-precision binding as Range. IdealGain and the limit, shift and level
            ' fields that follow all lose digits beyond Single precision.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IdealGain", Global.System.Data.Odbc.OdbcType.Real, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IdealGain", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("ProdCalLowerLimit", Global.System.Data.Odbc.OdbcType.Real, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ProdCalLowerLimit", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("ProdCalUpperLimit", Global.System.Data.Odbc.OdbcType.Real, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ProdCalUpperLimit", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("FieldCalLowerLimit", Global.System.Data.Odbc.OdbcType.Real, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "FieldCalLowerLimit", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("FieldCalUpperLimit", Global.System.Data.Odbc.OdbcType.Real, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "FieldCalUpperLimit", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("ZeroShiftFraction", Global.System.Data.Odbc.OdbcType.Real, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ZeroShiftFraction", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("DefaultCalLevel", Global.System.Data.Odbc.OdbcType.Real, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DefaultCalLevel", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' The last of the 13 scalar parameters and the third integer one. It occupies position
            ' 13, just before the twenty apparent gas points.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("NumberOfLinearizationPoints", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NumberOfLinearizationPoints", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Starts the twenty ApparentGasPoint parameters, positions 14 to 33. They are all Real
            ' and must stay in ascending order to line up with the column list.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("ApparentGasPoint1", Global.System.Data.Odbc.OdbcType.Real, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ApparentGasPoint1", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("ApparentGasPoint2", Global.System.Data.Odbc.OdbcType.Real, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ApparentGasPoint2", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("ApparentGasPoint3", Global.System.Data.Odbc.OdbcType.Real, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ApparentGasPoint3", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("ApparentGasPoint4", Global.System.Data.Odbc.OdbcType.Real, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ApparentGasPoint4", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("ApparentGasPoint5", Global.System.Data.Odbc.OdbcType.Real, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ApparentGasPoint5", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("ApparentGasPoint6", Global.System.Data.Odbc.OdbcType.Real, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ApparentGasPoint6", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("ApparentGasPoint7", Global.System.Data.Odbc.OdbcType.Real, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ApparentGasPoint7", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("ApparentGasPoint8", Global.System.Data.Odbc.OdbcType.Real, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ApparentGasPoint8", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("ApparentGasPoint9", Global.System.Data.Odbc.OdbcType.Real, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ApparentGasPoint9", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Position 23. A position is the gas point number plus 13 for the apparent series, so
            ' ApparentGasPoint10 sits at 10 + 13 = 23.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("ApparentGasPoint10", Global.System.Data.Odbc.OdbcType.Real, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ApparentGasPoint10", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("ApparentGasPoint11", Global.System.Data.Odbc.OdbcType.Real, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ApparentGasPoint11", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("ApparentGasPoint12", Global.System.Data.Odbc.OdbcType.Real, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ApparentGasPoint12", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("ApparentGasPoint13", Global.System.Data.Odbc.OdbcType.Real, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ApparentGasPoint13", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("ApparentGasPoint14", Global.System.Data.Odbc.OdbcType.Real, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ApparentGasPoint14", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("ApparentGasPoint15", Global.System.Data.Odbc.OdbcType.Real, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ApparentGasPoint15", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("ApparentGasPoint16", Global.System.Data.Odbc.OdbcType.Real, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ApparentGasPoint16", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("ApparentGasPoint17", Global.System.Data.Odbc.OdbcType.Real, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ApparentGasPoint17", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("ApparentGasPoint18", Global.System.Data.Odbc.OdbcType.Real, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ApparentGasPoint18", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("ApparentGasPoint19", Global.System.Data.Odbc.OdbcType.Real, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ApparentGasPoint19", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Position 33, the last apparent point. The actual series starts at the next position.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("ApparentGasPoint20", Global.System.Data.Odbc.OdbcType.Real, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ApparentGasPoint20", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Starts the twenty ActualGasPoint parameters, positions 34 to 53, again all Real.
            ' ActualGasPointN sits at N + 33, so ActualGasPoint1 is 34.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("ActualGasPoint1", Global.System.Data.Odbc.OdbcType.Real, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ActualGasPoint1", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("ActualGasPoint2", Global.System.Data.Odbc.OdbcType.Real, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ActualGasPoint2", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("ActualGasPoint3", Global.System.Data.Odbc.OdbcType.Real, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ActualGasPoint3", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("ActualGasPoint4", Global.System.Data.Odbc.OdbcType.Real, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ActualGasPoint4", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("ActualGasPoint5", Global.System.Data.Odbc.OdbcType.Real, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ActualGasPoint5", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("ActualGasPoint6", Global.System.Data.Odbc.OdbcType.Real, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ActualGasPoint6", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("ActualGasPoint7", Global.System.Data.Odbc.OdbcType.Real, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ActualGasPoint7", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("ActualGasPoint8", Global.System.Data.Odbc.OdbcType.Real, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ActualGasPoint8", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("ActualGasPoint9", Global.System.Data.Odbc.OdbcType.Real, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ActualGasPoint9", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Position 10 + 33 = 43.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("ActualGasPoint10", Global.System.Data.Odbc.OdbcType.Real, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ActualGasPoint10", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("ActualGasPoint11", Global.System.Data.Odbc.OdbcType.Real, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ActualGasPoint11", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("ActualGasPoint12", Global.System.Data.Odbc.OdbcType.Real, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ActualGasPoint12", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("ActualGasPoint13", Global.System.Data.Odbc.OdbcType.Real, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ActualGasPoint13", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("ActualGasPoint14", Global.System.Data.Odbc.OdbcType.Real, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ActualGasPoint14", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("ActualGasPoint15", Global.System.Data.Odbc.OdbcType.Real, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ActualGasPoint15", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("ActualGasPoint16", Global.System.Data.Odbc.OdbcType.Real, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ActualGasPoint16", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("ActualGasPoint17", Global.System.Data.Odbc.OdbcType.Real, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ActualGasPoint17", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("ActualGasPoint18", Global.System.Data.Odbc.OdbcType.Real, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ActualGasPoint18", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("ActualGasPoint19", Global.System.Data.Odbc.OdbcType.Real, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ActualGasPoint19", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' The 53rd and last parameter, matching the final column and the final "?" marker. A
            ' row missing any source column named in this list makes Update fail for that row.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("ActualGasPoint20", Global.System.Data.Odbc.OdbcType.Real, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ActualGasPoint20", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        ''' <summary>
        ''' Creates an unopened connection whose connection string is read once, at creation, from
        ''' the application settings. Later changes to the setting reach this adapter only if
        ''' Connection is assigned again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            ' The connection is left closed here. Opening and closing are left to the adapter
            ' during Update, or to whoever assigns their own connection through the Connection
            ' property.
            Me._connection = New Global.System.Data.Odbc.OdbcConnection()
            ' Reads the default settings instance each time a connection is first created. Each
            ' new adapter therefore picks up the setting's current value at that moment.
            Me._connection.ConnectionString = Global.RalvoTra.My.MySettings.Default.ZalrinexLinearisationsProdReleaseConnectionString
        End Sub
    End Class
End Namespace

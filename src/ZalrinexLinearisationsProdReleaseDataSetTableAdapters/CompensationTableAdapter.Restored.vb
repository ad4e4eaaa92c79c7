Option Strict Off
Option Explicit On

' Adapter and connection for Insert: System.Data.Odbc, because Mono has no OleDb.

Namespace ZalrinexLinearisationsProdReleaseDataSetTableAdapters
    
    Partial Public Class CompensationTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Lazily builds an ODBC data adapter whose one configured command inserts a row into the
        ''' Compensation table, together with the ODBC connection that command runs on. Reading
        ''' Adapter runs InitAdapter, which reads Connection, which runs InitConnection when no
        ''' connection exists yet. So the first read of either property leaves both objects built
        ''' and the insert command attached to the connection. The private fields are the shared
        ''' state and stay Nothing until a property is read or set. The INSERT text uses positional
        ''' markers, so the order of the Parameters.Add calls is part of the contract.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.Odbc.OdbcDataAdapter
        
        ''' <summary>
        ''' Holds Nothing until Connection is read or set. After that, every read returns this same
        ''' instance. The setter overwrites the reference, and nothing in this class closes or
        ''' disposes the object it replaces.
        ''' </summary>
        Private _connection As Global.System.Data.Odbc.OdbcConnection
        
        ''' <summary>
        ''' The first read runs InitAdapter, and each later read returns the same adapter, so all
        ''' callers share one insert command and one set of parameter objects. Being ReadOnly, the
        ''' property lets outside code change the adapter's commands but not swap the adapter
        ''' itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.Odbc.OdbcDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    ' InitAdapter reads Me.Connection, so this first call can also create the
                    ' settings-based connection as a side effect.
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        ''' <summary>
        ''' The getter creates a connection from saved settings the first time it is needed. The
        ''' setter installs a caller-supplied connection and also passes it to the insert command,
        ''' so the field and the command agree after a non-Nothing set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.Odbc.OdbcConnection
            Get
                ' A default connection is built only while the field is Nothing, so a connection
                ' assigned through the setter is kept and returned by later reads.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field must be stored before Adapter is touched on the next line. If the
                ' adapter does not exist yet, reading it runs InitAdapter, which then picks up
                ' this new value instead of building a settings-based connection that would only
                ' be overwritten.
                Me._connection = value
                ' Reading Me.Adapter forces the adapter to be built if it was not built before.
                ' InitAdapter always creates an InsertCommand, so this test is true unless other
                ' code has set InsertCommand on the adapter to Nothing.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    ' Here is how a Nothing value plays out. If the adapter already existed, the
                    ' command loses its connection, and the next Connection read builds a fresh
                    ' settings connection that the command does not receive. If the adapter was
                    ' built during this set, InitAdapter has already replaced the Nothing field
                    ' with a settings connection, yet this line still gives the command Nothing.
                    Me.Adapter.InsertCommand.Connection = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Runs only from the Adapter getter on first access, and builds the adapter with just an
        ''' insert command and its 65 input parameters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            ' Only InsertCommand is assigned in this method. When Update is given rows in Modified
            ' or Deleted state, DbDataAdapter requires an UpdateCommand or DeleteCommand, which
            ' this method does not supply.
            Me._adapter = New Global.System.Data.Odbc.OdbcDataAdapter()
            Me._adapter.InsertCommand = New Global.System.Data.Odbc.OdbcCommand()
            ' This reads the property rather than the field, so a connection is created from
            ' settings when none exists. While the Connection setter is running, the field already
            ' holds the new value, and that value is the one attached here.
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' Identifiers are quoted with backticks, and the driver receives them unchanged.
            ' Values use ODBC positional ? markers, so the driver never sees parameter names, and
            ' the Nth marker takes the Nth entry of Parameters. There are 65 columns: three header
            ' fields, ten temperature points, a compensation count, a grid of 50 compensation
            ' values in which the compensation number changes fastest, and one final field.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `Compensation` (`CompensationName`, `TableIssue`, `NumberOfPoints`, "& _
                "`TemperaturePoint1`, `TemperaturePoint2`, `TemperaturePoint3`, `TemperaturePoint"& _
                "4`, `TemperaturePoint5`, `TemperaturePoint6`, `TemperaturePoint7`, `TemperatureP"& _
                "oint8`, `TemperaturePoint9`, `TemperaturePoint10`, `NumberOfCompensations`, `Com"& _
                "pensation1Temperature1`, `Compensation2Temperature1`, `Compensation3Temperature1"& _
                "`, `Compensation4Temperature1`, `Compensation5Temperature1`, `Compensation1Tempe"& _
                "rature2`, `Compensation2Temperature2`, `Compensation3Temperature2`, `Compensatio"& _
                "n4Temperature2`, `Compensation5Temperature2`, `Compensation1Temperature3`, `Comp"& _
                "ensation2Temperature3`, `Compensation3Temperature3`, `Compensation4Temperature3`"& _
                ", `Compensation5Temperature3`, `Compensation1Temperature4`, `Compensation2Temper"& _
                "ature4`, `Compensation3Temperature4`, `Compensation4Temperature4`, `Compensation"& _
                "5Temperature4`, `Compensation1Temperature5`, `Compensation2Temperature5`, `Compe"& _
                "nsation3Temperature5`, `Compensation4Temperature5`, `Compensation5Temperature5`,"& _
                " `Compensation1Temperature6`, `Compensation2Temperature6`, `Compensation3Tempera"& _
                "ture6`, `Compensation4Temperature6`, `Compensation5Temperature6`, `Compensation1"& _
                "Temperature7`, `Compensation2Temperature7`, `Compensation3Temperature7`, `Compen"& _
                "sation4Temperature7`, `Compensation5Temperature7`, `Compensation1Temperature8`, "& _
                "`Compensation2Temperature8`, `Compensation3Temperature8`, `Compensation4Temperat"& _
                "ure8`, `Compensation5Temperature8`, `Compensation1Temperature9`, `Compensation2T"& _
                "emperature9`, `Compensation3Temperature9`, `Compensation4Temperature9`, `Compens"& _
                "ation5Temperature9`, `Compensation1Temperature10`, `Compensation2Temperature10`,"& _
                " `Compensation3Temperature10`, `Compensation4Temperature10`, `Compensation5Tempe"& _
                "rature10`, `UseIdealGasLaw`) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?"& _
                ", ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, "& _
                "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            ' Text means the string is sent as the SQL statement itself, not treated as the name
            ' of a stored procedure.
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Every parameter below uses the same pattern: input direction, size, precision and
            ' scale of 0, a source column equal to the parameter name, the Current row version, no
            ' null mapping and a Nothing value. During Update, the adapter copies each inserted
            ' row's current value from the source column into Value, so only the source column
            ' name and the position in this list decide what reaches the database. With VarChar
            ' and size 0, the sent length follows the actual string.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("CompensationName", Global.System.Data.Odbc.OdbcType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CompensationName", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' TableIssue, NumberOfPoints, NumberOfCompensations and UseIdealGasLaw are the four
            ' parameters typed OdbcType.Int. The row values for them must convert to a 32-bit
            ' integer, or the command fails when the insert runs.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("TableIssue", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TableIssue", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("NumberOfPoints", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NumberOfPoints", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Positions 4 to 13 hold TemperaturePoint1 to TemperaturePoint10, all Double. All ten
            ' are sent on every insert whatever NumberOfPoints says, and a DBNull in the row goes
            ' out as SQL NULL.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("TemperaturePoint1", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TemperaturePoint1", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("TemperaturePoint2", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TemperaturePoint2", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("TemperaturePoint3", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TemperaturePoint3", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("TemperaturePoint4", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TemperaturePoint4", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("TemperaturePoint5", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TemperaturePoint5", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("TemperaturePoint6", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TemperaturePoint6", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("TemperaturePoint7", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TemperaturePoint7", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("TemperaturePoint8", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TemperaturePoint8", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("TemperaturePoint9", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TemperaturePoint9", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("TemperaturePoint10", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TemperaturePoint10", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Position 14 sits between the point list and the compensation grid, in the same place
            ' the column list puts NumberOfCompensations.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("NumberOfCompensations", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NumberOfCompensations", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' The grid starts at position 15. The slot of CompensationCTemperatureT is 14 + (T -
            ' 1) * 5 + C, so Compensation3Temperature2 lands at 14 + 5 + 3 = 22, and
            ' Compensation5Temperature10 lands at 14 + 45 + 5 = 64. All 50 are Double, so swapping
            ' two Add calls without also swapping the columns would store values in the wrong
            ' columns without raising any error.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Compensation1Temperature1", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Compensation1Temperature1", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Compensation2Temperature1", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Compensation2Temperature1", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Compensation3Temperature1", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Compensation3Temperature1", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Compensation4Temperature1", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Compensation4Temperature1", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Compensation5Temperature1", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Compensation5Temperature1", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' This is the second block of five, positions 20 to 24, holding compensations 1 to 5
            ' at temperature index 2. Adding or removing a compensation or a temperature index
            ' shifts every later position, so the column list, the marker count and this list must
            ' all change together.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Compensation1Temperature2", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Compensation1Temperature2", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Compensation2Temperature2", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Compensation2Temperature2", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Compensation3Temperature2", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Compensation3Temperature2", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Compensation4Temperature2", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Compensation4Temperature2", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Compensation5Temperature2", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Compensation5Temperature2", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' The third block covers positions 25 to 29, for example Compensation1Temperature3 at
            ' 14 + 10 + 1 = 25.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Compensation1Temperature3", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Compensation1Temperature3", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Compensation2Temperature3", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Compensation2Temperature3", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Compensation3Temperature3", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Compensation3Temperature3", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Compensation4Temperature3", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Compensation4Temperature3", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Compensation5Temperature3", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Compensation5Temperature3", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Compensation1Temperature4", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Compensation1Temperature4", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Compensation2Temperature4", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Compensation2Temperature4", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Compensation3Temperature4", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Compensation3Temperature4", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Compensation4Temperature4", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Compensation4Temperature4", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Compensation5Temperature4", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Compensation5Temperature4", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' The fifth block covers positions 35 to 39, halfway through the grid.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Compensation1Temperature5", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Compensation1Temperature5", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Compensation2Temperature5", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Compensation2Temperature5", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Compensation3Temperature5", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Compensation3Temperature5", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Compensation4Temperature5", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Compensation4Temperature5", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Compensation5Temperature5", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Compensation5Temperature5", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Compensation1Temperature6", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Compensation1Temperature6", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Compensation2Temperature6", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Compensation2Temperature6", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Compensation3Temperature6", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Compensation3Temperature6", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Compensation4Temperature6", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Compensation4Temperature6", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Compensation5Temperature6", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Compensation5Temperature6", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' The seventh block covers positions 45 to 49, for example Compensation4Temperature7
            ' at 14 + 30 + 4 = 48.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Compensation1Temperature7", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Compensation1Temperature7", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Compensation2Temperature7", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Compensation2Temperature7", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Compensation3Temperature7", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Compensation3Temperature7", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Compensation4Temperature7", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Compensation4Temperature7", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Compensation5Temperature7", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Compensation5Temperature7", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Compensation1Temperature8", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Compensation1Temperature8", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Compensation2Temperature8", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Compensation2Temperature8", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Compensation3Temperature8", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Compensation3Temperature8", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Compensation4Temperature8", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Compensation4Temperature8", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Compensation5Temperature8", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Compensation5Temperature8", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Compensation1Temperature9", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Compensation1Temperature9", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Compensation2Temperature9", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Compensation2Temperature9", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Compensation3Temperature9", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Compensation3Temperature9", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Compensation4Temperature9", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Compensation4Temperature9", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Compensation5Temperature9", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Compensation5Temperature9", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' The last grid block covers positions 60 to 64 for temperature index 10, since 14 + 9
            ' * 5 + 1 = 60.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Compensation1Temperature10", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Compensation1Temperature10", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Compensation2Temperature10", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Compensation2Temperature10", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Compensation3Temperature10", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Compensation3Temperature10", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Compensation4Temperature10", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Compensation4Temperature10", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Compensation5Temperature10", Global.System.Data.Odbc.OdbcType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Compensation5Temperature10", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' This is position 65, the final marker in the VALUES list, and the last Int-typed
            ' parameter. Any column added after it needs both a new marker and a new Add call
            ' placed after this one.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("UseIdealGasLaw", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "UseIdealGasLaw", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        ''' <summary>
        ''' Only creates the connection object and never opens it. DbDataAdapter.Update opens a
        ''' closed connection for the duration of the update and closes it again, so callers of the
        ''' insert path need not open it first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.Odbc.OdbcConnection()
            ' The connection string is read from the application settings each time this method
            ' runs. A connection that is already built keeps its string until Connection is set to
            ' a new object.
            Me._connection.ConnectionString = Global.RalvoTra.My.MySettings.Default.ZalrinexLinearisationsProdReleaseConnectionString
        End Sub
    End Class
End Namespace

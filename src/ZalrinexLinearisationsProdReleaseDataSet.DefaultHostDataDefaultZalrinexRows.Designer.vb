Option Strict Off
Option Explicit On

Partial Public Class ZalrinexLinearisationsProdReleaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DefaultHostDataRow
        Inherits Global.System.Data.DataRow
        
        Private tableDefaultHostData As DefaultHostDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMsgTurnAroundDelayNull() As Boolean
            Return Me.IsNull(Me.tableDefaultHostData.MsgTurnAroundDelayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMsgTurnAroundDelayNull()
            Me(Me.tableDefaultHostData.MsgTurnAroundDelayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsObscurationWarningOutputThresholdNull() As Boolean
            Return Me.IsNull(Me.tableDefaultHostData.ObscurationWarningOutputThresholdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetObscurationWarningOutputThresholdNull()
            Me(Me.tableDefaultHostData.ObscurationWarningOutputThresholdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DefaultZalrinexRow
        Inherits Global.System.Data.DataRow
        
        Private tableDefaultZalrinex As DefaultZalrinexDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDefaultZalrinex = CType(Me.Table,DefaultZalrinexDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DefaultID As Integer
            Get
                Return CType(Me(Me.tableDefaultZalrinex.DefaultIDColumn),Integer)
            End Get
            Set
                Me(Me.tableDefaultZalrinex.DefaultIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DefaultName As String
            Get
                Try 
                    Return CType(Me(Me.tableDefaultZalrinex.DefaultNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultName' in table 'DefaultZalrinex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefaultZalrinex.DefaultNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DefaultIssue As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDefaultZalrinex.DefaultIssueColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultIssue' in table 'DefaultZalrinex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefaultZalrinex.DefaultIssueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BumpCalLevel As Single
            Get
                Try 
                    Return CType(Me(Me.tableDefaultZalrinex.BumpCalLevelColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BumpCalLevel' in table 'DefaultZalrinex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefaultZalrinex.BumpCalLevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Alarm1Level As Single
            Get
                Try 
                    Return CType(Me(Me.tableDefaultZalrinex.Alarm1LevelColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Alarm1Level' in table 'DefaultZalrinex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefaultZalrinex.Alarm1LevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Alarm1Type As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDefaultZalrinex.Alarm1TypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Alarm1Type' in table 'DefaultZalrinex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefaultZalrinex.Alarm1TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Alarm2Level As Single
            Get
                Try 
                    Return CType(Me(Me.tableDefaultZalrinex.Alarm2LevelColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Alarm2Level' in table 'DefaultZalrinex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefaultZalrinex.Alarm2LevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Alarm2Type As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDefaultZalrinex.Alarm2TypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Alarm2Type' in table 'DefaultZalrinex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefaultZalrinex.Alarm2TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Alarm3Level As Single
            Get
                Try 
                    Return CType(Me(Me.tableDefaultZalrinex.Alarm3LevelColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Alarm3Level' in table 'DefaultZalrinex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefaultZalrinex.Alarm3LevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Alarm3Type As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDefaultZalrinex.Alarm3TypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Alarm3Type' in table 'DefaultZalrinex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefaultZalrinex.Alarm3TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DisplayDecimalPoint As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDefaultZalrinex.DisplayDecimalPointColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisplayDecimalPoint' in table 'DefaultZalrinex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefaultZalrinex.DisplayDecimalPointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZeroSuppression As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDefaultZalrinex.ZeroSuppressionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZeroSuppression' in table 'DefaultZalrinex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefaultZalrinex.ZeroSuppressionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DisplayName As String
            Get
                Try 
                    Return CType(Me(Me.tableDefaultZalrinex.DisplayNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisplayName' in table 'DefaultZalrinex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefaultZalrinex.DisplayNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DisplayUnits As String
            Get
                Try 
                    Return CType(Me(Me.tableDefaultZalrinex.DisplayUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisplayUnits' in table 'DefaultZalrinex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefaultZalrinex.DisplayUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BumpTestPassLowLevel As Single
            Get
                Try 
                    Return CType(Me(Me.tableDefaultZalrinex.BumpTestPassLowLevelColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BumpTestPassLowLevel' in table 'DefaultZalrinex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefaultZalrinex.BumpTestPassLowLevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BumpTestPassHighLevel As Single
            Get
                Try 
                    Return CType(Me(Me.tableDefaultZalrinex.BumpTestPassHighLevelColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BumpTestPassHighLevel' in table 'DefaultZalrinex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefaultZalrinex.BumpTestPassHighLevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DefaultCalibrationLevel As Single
            Get
                Try 
                    Return CType(Me(Me.tableDefaultZalrinex.DefaultCalibrationLevelColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultCalibrationLevel' in table 'DefaultZalrinex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefaultZalrinex.DefaultCalibrationLevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property STWAAlarmLevel As Single
            Get
                Try 
                    Return CType(Me(Me.tableDefaultZalrinex.STWAAlarmLevelColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STWAAlarmLevel' in table 'DefaultZalrinex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefaultZalrinex.STWAAlarmLevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LTWAAlarmLevel As Single
            Get
                Try 
                    Return CType(Me(Me.tableDefaultZalrinex.LTWAAlarmLevelColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LTWAAlarmLevel' in table 'DefaultZalrinex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefaultZalrinex.LTWAAlarmLevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AutoZeroSpan As Single
            Get
                Try 
                    Return CType(Me(Me.tableDefaultZalrinex.AutoZeroSpanColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoZeroSpan' in table 'DefaultZalrinex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefaultZalrinex.AutoZeroSpanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AmbientGasLevel As Single
            Get
                Try 
                    Return CType(Me(Me.tableDefaultZalrinex.AmbientGasLevelColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmbientGasLevel' in table 'DefaultZalrinex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefaultZalrinex.AmbientGasLevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PellistorSaverLevel As Single
            Get
                Try 
                    Return CType(Me(Me.tableDefaultZalrinex.PellistorSaverLevelColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PellistorSaverLevel' in table 'DefaultZalrinex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefaultZalrinex.PellistorSaverLevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property STWATime As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDefaultZalrinex.STWATimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STWATime' in table 'DefaultZalrinex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefaultZalrinex.STWATimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDefaultNameNull() As Boolean
            Return Me.IsNull(Me.tableDefaultZalrinex.DefaultNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDefaultNameNull()
            Me(Me.tableDefaultZalrinex.DefaultNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDefaultIssueNull() As Boolean
            Return Me.IsNull(Me.tableDefaultZalrinex.DefaultIssueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDefaultIssueNull()
            Me(Me.tableDefaultZalrinex.DefaultIssueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumpCalLevelNull() As Boolean
            Return Me.IsNull(Me.tableDefaultZalrinex.BumpCalLevelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumpCalLevelNull()
            Me(Me.tableDefaultZalrinex.BumpCalLevelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAlarm1LevelNull() As Boolean
            Return Me.IsNull(Me.tableDefaultZalrinex.Alarm1LevelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAlarm1LevelNull()
            Me(Me.tableDefaultZalrinex.Alarm1LevelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAlarm1TypeNull() As Boolean
            Return Me.IsNull(Me.tableDefaultZalrinex.Alarm1TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAlarm1TypeNull()
            Me(Me.tableDefaultZalrinex.Alarm1TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAlarm2LevelNull() As Boolean
            Return Me.IsNull(Me.tableDefaultZalrinex.Alarm2LevelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAlarm2LevelNull()
            Me(Me.tableDefaultZalrinex.Alarm2LevelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAlarm2TypeNull() As Boolean
            Return Me.IsNull(Me.tableDefaultZalrinex.Alarm2TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAlarm2TypeNull()
            Me(Me.tableDefaultZalrinex.Alarm2TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAlarm3LevelNull() As Boolean
            Return Me.IsNull(Me.tableDefaultZalrinex.Alarm3LevelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAlarm3LevelNull()
            Me(Me.tableDefaultZalrinex.Alarm3LevelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAlarm3TypeNull() As Boolean
            Return Me.IsNull(Me.tableDefaultZalrinex.Alarm3TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAlarm3TypeNull()
            Me(Me.tableDefaultZalrinex.Alarm3TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDisplayDecimalPointNull() As Boolean
            Return Me.IsNull(Me.tableDefaultZalrinex.DisplayDecimalPointColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDisplayDecimalPointNull()
            Me(Me.tableDefaultZalrinex.DisplayDecimalPointColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeroSuppressionNull() As Boolean
            Return Me.IsNull(Me.tableDefaultZalrinex.ZeroSuppressionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeroSuppressionNull()
            Me(Me.tableDefaultZalrinex.ZeroSuppressionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDisplayNameNull() As Boolean
            Return Me.IsNull(Me.tableDefaultZalrinex.DisplayNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDisplayNameNull()
            Me(Me.tableDefaultZalrinex.DisplayNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDisplayUnitsNull() As Boolean
            Return Me.IsNull(Me.tableDefaultZalrinex.DisplayUnitsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDisplayUnitsNull()
            Me(Me.tableDefaultZalrinex.DisplayUnitsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumpTestPassLowLevelNull() As Boolean
            Return Me.IsNull(Me.tableDefaultZalrinex.BumpTestPassLowLevelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumpTestPassLowLevelNull()
            Me(Me.tableDefaultZalrinex.BumpTestPassLowLevelColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class

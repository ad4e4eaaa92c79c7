Partial Public Class ZalrinexLinearisationsProdReleaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CompensationRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Compensation4Temperature5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.Compensation4Temperature5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compensation4Temperature5' in table 'Compensation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.Compensation4Temperature5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Compensation5Temperature5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.Compensation5Temperature5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compensation5Temperature5' in table 'Compensation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.Compensation5Temperature5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Compensation1Temperature6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.Compensation1Temperature6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compensation1Temperature6' in table 'Compensation' is DBNull" & _
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.Compensation1Temperature6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Compensation2Temperature6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.Compensation2Temperature6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compensation2Temperature6' in table 'Compensation' is DBNull" & _
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.Compensation2Temperature6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Compensation3Temperature6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.Compensation3Temperature6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compensation3Temperature6' in table 'Compensation' is DBNull" & _
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.Compensation3Temperature6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Compensation4Temperature6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.Compensation4Temperature6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compensation4Temperature6' in table 'Compensation' is DBNull" & _
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.Compensation4Temperature6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Compensation5Temperature6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.Compensation5Temperature6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compensation5Temperature6' in table 'Compensation' is DBNull" & _
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.Compensation5Temperature6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Compensation1Temperature7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.Compensation1Temperature7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compensation1Temperature7' in table 'Compensation' is DBNull" & _
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.Compensation1Temperature7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Compensation2Temperature7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.Compensation2Temperature7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compensation2Temperature7' in table 'Compensation' is DBNull" & _
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.Compensation2Temperature7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Compensation3Temperature7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.Compensation3Temperature7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compensation3Temperature7' in table 'Compensation' is DBNull" & _
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.Compensation3Temperature7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Compensation4Temperature7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.Compensation4Temperature7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compensation4Temperature7' in table 'Compensation' is DBNull" & _
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.Compensation4Temperature7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Compensation5Temperature7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.Compensation5Temperature7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compensation5Temperature7' in table 'Compensation' is DBNull" & _
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.Compensation5Temperature7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Compensation1Temperature8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.Compensation1Temperature8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compensation1Temperature8' in table 'Compensation' is DBNull" & _
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.Compensation1Temperature8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Compensation2Temperature8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.Compensation2Temperature8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compensation2Temperature8' in table 'Compensation' is DBNull" & _
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.Compensation2Temperature8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Compensation3Temperature8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.Compensation3Temperature8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compensation3Temperature8' in table 'Compensation' is DBNull" & _
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.Compensation3Temperature8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Compensation4Temperature8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.Compensation4Temperature8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compensation4Temperature8' in table 'Compensation' is DBNull" & _
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.Compensation4Temperature8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Compensation5Temperature8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.Compensation5Temperature8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compensation5Temperature8' in table 'Compensation' is DBNull" & _
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.Compensation5Temperature8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Compensation1Temperature9() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.Compensation1Temperature9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compensation1Temperature9' in table 'Compensation' is DBNull" & _
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.Compensation1Temperature9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Compensation2Temperature9() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.Compensation2Temperature9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compensation2Temperature9' in table 'Compensation' is DBNull" & _
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.Compensation2Temperature9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Compensation3Temperature9() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.Compensation3Temperature9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compensation3Temperature9' in table 'Compensation' is DBNull" & _
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.Compensation3Temperature9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Compensation4Temperature9() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.Compensation4Temperature9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compensation4Temperature9' in table 'Compensation' is DBNull" & _
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.Compensation4Temperature9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Compensation5Temperature9() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.Compensation5Temperature9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compensation5Temperature9' in table 'Compensation' is DBNull" & _
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.Compensation5Temperature9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Compensation1Temperature10() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.Compensation1Temperature10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compensation1Temperature10' in table 'Compensation' is DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.Compensation1Temperature10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Compensation2Temperature10() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.Compensation2Temperature10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compensation2Temperature10' in table 'Compensation' is DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.Compensation2Temperature10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Compensation3Temperature10() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.Compensation3Temperature10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compensation3Temperature10' in table 'Compensation' is DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.Compensation3Temperature10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Compensation4Temperature10() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.Compensation4Temperature10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compensation4Temperature10' in table 'Compensation' is DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.Compensation4Temperature10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Compensation5Temperature10() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.Compensation5Temperature10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compensation5Temperature10' in table 'Compensation' is DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.Compensation5Temperature10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UseIdealGasLaw() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.UseIdealGasLawColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseIdealGasLaw' in table 'Compensation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.UseIdealGasLawColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCompensationNameNull() As Boolean
            Return Me.IsNull(Me.tableCompensation.CompensationNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCompensationNameNull()
            Me(Me.tableCompensation.CompensationNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTableIssueNull() As Boolean
            Return Me.IsNull(Me.tableCompensation.TableIssueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTableIssueNull()
            Me(Me.tableCompensation.TableIssueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNumberOfPointsNull() As Boolean
            Return Me.IsNull(Me.tableCompensation.NumberOfPointsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNumberOfPointsNull()
            Me(Me.tableCompensation.NumberOfPointsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTemperaturePoint1Null() As Boolean
            Return Me.IsNull(Me.tableCompensation.TemperaturePoint1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTemperaturePoint1Null()
            Me(Me.tableCompensation.TemperaturePoint1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTemperaturePoint2Null() As Boolean
            Return Me.IsNull(Me.tableCompensation.TemperaturePoint2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTemperaturePoint2Null()
            Me(Me.tableCompensation.TemperaturePoint2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTemperaturePoint3Null() As Boolean
            Return Me.IsNull(Me.tableCompensation.TemperaturePoint3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTemperaturePoint3Null()
            Me(Me.tableCompensation.TemperaturePoint3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTemperaturePoint4Null() As Boolean
            Return Me.IsNull(Me.tableCompensation.TemperaturePoint4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTemperaturePoint4Null()
            Me(Me.tableCompensation.TemperaturePoint4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTemperaturePoint5Null() As Boolean
            Return Me.IsNull(Me.tableCompensation.TemperaturePoint5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTemperaturePoint5Null()
            Me(Me.tableCompensation.TemperaturePoint5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTemperaturePoint6Null() As Boolean
            Return Me.IsNull(Me.tableCompensation.TemperaturePoint6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTemperaturePoint6Null()
            Me(Me.tableCompensation.TemperaturePoint6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTemperaturePoint7Null() As Boolean
            Return Me.IsNull(Me.tableCompensation.TemperaturePoint7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTemperaturePoint7Null()
            Me(Me.tableCompensation.TemperaturePoint7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTemperaturePoint8Null() As Boolean
            Return Me.IsNull(Me.tableCompensation.TemperaturePoint8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTemperaturePoint8Null()
            Me(Me.tableCompensation.TemperaturePoint8Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class

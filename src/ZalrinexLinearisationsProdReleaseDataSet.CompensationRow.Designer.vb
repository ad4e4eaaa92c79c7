Partial Public Class ZalrinexLinearisationsProdReleaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CompensationRow
        Inherits Global.System.Data.DataRow
        
        Private tableCompensation As CompensationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompensationName() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.CompensationNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompensationName' in table 'Compensation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.CompensationNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TableIssue() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.TableIssueColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TableIssue' in table 'Compensation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.TableIssueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NumberOfPoints() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.NumberOfPointsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumberOfPoints' in table 'Compensation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.NumberOfPointsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TemperaturePoint1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.TemperaturePoint1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TemperaturePoint1' in table 'Compensation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.TemperaturePoint1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TemperaturePoint2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.TemperaturePoint2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TemperaturePoint2' in table 'Compensation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.TemperaturePoint2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TemperaturePoint3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.TemperaturePoint3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TemperaturePoint3' in table 'Compensation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.TemperaturePoint3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TemperaturePoint4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.TemperaturePoint4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TemperaturePoint4' in table 'Compensation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.TemperaturePoint4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TemperaturePoint5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.TemperaturePoint5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TemperaturePoint5' in table 'Compensation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.TemperaturePoint5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TemperaturePoint6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.TemperaturePoint6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TemperaturePoint6' in table 'Compensation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.TemperaturePoint6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TemperaturePoint7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.TemperaturePoint7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TemperaturePoint7' in table 'Compensation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.TemperaturePoint7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TemperaturePoint8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.TemperaturePoint8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TemperaturePoint8' in table 'Compensation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.TemperaturePoint8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TemperaturePoint9() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.TemperaturePoint9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TemperaturePoint9' in table 'Compensation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.TemperaturePoint9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TemperaturePoint10() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.TemperaturePoint10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TemperaturePoint10' in table 'Compensation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.TemperaturePoint10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NumberOfCompensations() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.NumberOfCompensationsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumberOfCompensations' in table 'Compensation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.NumberOfCompensationsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Compensation1Temperature1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.Compensation1Temperature1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compensation1Temperature1' in table 'Compensation' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.Compensation1Temperature1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Compensation2Temperature1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.Compensation2Temperature1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compensation2Temperature1' in table 'Compensation' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.Compensation2Temperature1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Compensation3Temperature1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.Compensation3Temperature1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compensation3Temperature1' in table 'Compensation' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.Compensation3Temperature1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Compensation4Temperature1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.Compensation4Temperature1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compensation4Temperature1' in table 'Compensation' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.Compensation4Temperature1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Compensation5Temperature1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.Compensation5Temperature1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compensation5Temperature1' in table 'Compensation' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.Compensation5Temperature1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Compensation1Temperature2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.Compensation1Temperature2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compensation1Temperature2' in table 'Compensation' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.Compensation1Temperature2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Compensation2Temperature2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.Compensation2Temperature2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compensation2Temperature2' in table 'Compensation' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.Compensation2Temperature2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Compensation3Temperature2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.Compensation3Temperature2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compensation3Temperature2' in table 'Compensation' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.Compensation3Temperature2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Compensation4Temperature2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.Compensation4Temperature2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compensation4Temperature2' in table 'Compensation' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.Compensation4Temperature2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Compensation5Temperature2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.Compensation5Temperature2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compensation5Temperature2' in table 'Compensation' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.Compensation5Temperature2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Compensation1Temperature3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.Compensation1Temperature3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compensation1Temperature3' in table 'Compensation' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.Compensation1Temperature3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Compensation2Temperature3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.Compensation2Temperature3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compensation2Temperature3' in table 'Compensation' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.Compensation2Temperature3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Compensation3Temperature3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.Compensation3Temperature3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compensation3Temperature3' in table 'Compensation' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.Compensation3Temperature3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Compensation4Temperature3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.Compensation4Temperature3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compensation4Temperature3' in table 'Compensation' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.Compensation4Temperature3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Compensation5Temperature3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.Compensation5Temperature3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compensation5Temperature3' in table 'Compensation' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.Compensation5Temperature3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Compensation1Temperature4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.Compensation1Temperature4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compensation1Temperature4' in table 'Compensation' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.Compensation1Temperature4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Compensation2Temperature4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.Compensation2Temperature4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compensation2Temperature4' in table 'Compensation' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.Compensation2Temperature4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Compensation3Temperature4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.Compensation3Temperature4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compensation3Temperature4' in table 'Compensation' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.Compensation3Temperature4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Compensation4Temperature4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.Compensation4Temperature4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compensation4Temperature4' in table 'Compensation' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.Compensation4Temperature4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Compensation5Temperature4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.Compensation5Temperature4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compensation5Temperature4' in table 'Compensation' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.Compensation5Temperature4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Compensation1Temperature5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.Compensation1Temperature5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compensation1Temperature5' in table 'Compensation' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.Compensation1Temperature5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Compensation2Temperature5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.Compensation2Temperature5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compensation2Temperature5' in table 'Compensation' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.Compensation2Temperature5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Compensation3Temperature5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCompensation.Compensation3Temperature5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compensation3Temperature5' in table 'Compensation' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensation.Compensation3Temperature5Column) = value
            End Set
        End Property
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class ZalrinexLinearisationsProdReleaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LinearisationRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApparentGasPoint9() As Single
            Get
                Try 
                    Return CType(Me(Me.tableLinearisation.ApparentGasPoint9Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApparentGasPoint9' in table 'Linearisation' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableLinearisation.ApparentGasPoint9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApparentGasPoint10() As Single
            Get
                Try 
                    Return CType(Me(Me.tableLinearisation.ApparentGasPoint10Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApparentGasPoint10' in table 'Linearisation' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableLinearisation.ApparentGasPoint10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApparentGasPoint11() As Single
            Get
                Try 
                    Return CType(Me(Me.tableLinearisation.ApparentGasPoint11Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApparentGasPoint11' in table 'Linearisation' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableLinearisation.ApparentGasPoint11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApparentGasPoint12() As Single
            Get
                Try 
                    Return CType(Me(Me.tableLinearisation.ApparentGasPoint12Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApparentGasPoint12' in table 'Linearisation' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableLinearisation.ApparentGasPoint12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApparentGasPoint13() As Single
            Get
                Try 
                    Return CType(Me(Me.tableLinearisation.ApparentGasPoint13Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApparentGasPoint13' in table 'Linearisation' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableLinearisation.ApparentGasPoint13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApparentGasPoint14() As Single
            Get
                Try 
                    Return CType(Me(Me.tableLinearisation.ApparentGasPoint14Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApparentGasPoint14' in table 'Linearisation' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableLinearisation.ApparentGasPoint14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApparentGasPoint15() As Single
            Get
                Try 
                    Return CType(Me(Me.tableLinearisation.ApparentGasPoint15Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApparentGasPoint15' in table 'Linearisation' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableLinearisation.ApparentGasPoint15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApparentGasPoint16() As Single
            Get
                Try 
                    Return CType(Me(Me.tableLinearisation.ApparentGasPoint16Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApparentGasPoint16' in table 'Linearisation' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableLinearisation.ApparentGasPoint16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApparentGasPoint17() As Single
            Get
                Try 
                    Return CType(Me(Me.tableLinearisation.ApparentGasPoint17Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApparentGasPoint17' in table 'Linearisation' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableLinearisation.ApparentGasPoint17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApparentGasPoint18() As Single
            Get
                Try 
                    Return CType(Me(Me.tableLinearisation.ApparentGasPoint18Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApparentGasPoint18' in table 'Linearisation' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableLinearisation.ApparentGasPoint18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApparentGasPoint19() As Single
            Get
                Try 
                    Return CType(Me(Me.tableLinearisation.ApparentGasPoint19Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApparentGasPoint19' in table 'Linearisation' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableLinearisation.ApparentGasPoint19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApparentGasPoint20() As Single
            Get
                Try 
                    Return CType(Me(Me.tableLinearisation.ApparentGasPoint20Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApparentGasPoint20' in table 'Linearisation' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableLinearisation.ApparentGasPoint20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ActualGasPoint1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableLinearisation.ActualGasPoint1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActualGasPoint1' in table 'Linearisation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLinearisation.ActualGasPoint1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ActualGasPoint2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableLinearisation.ActualGasPoint2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActualGasPoint2' in table 'Linearisation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLinearisation.ActualGasPoint2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ActualGasPoint3() As Single
            Get
                Try 
                    Return CType(Me(Me.tableLinearisation.ActualGasPoint3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActualGasPoint3' in table 'Linearisation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLinearisation.ActualGasPoint3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ActualGasPoint4() As Single
            Get
                Try 
                    Return CType(Me(Me.tableLinearisation.ActualGasPoint4Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActualGasPoint4' in table 'Linearisation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLinearisation.ActualGasPoint4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ActualGasPoint5() As Single
            Get
                Try 
                    Return CType(Me(Me.tableLinearisation.ActualGasPoint5Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActualGasPoint5' in table 'Linearisation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLinearisation.ActualGasPoint5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ActualGasPoint6() As Single
            Get
                Try 
                    Return CType(Me(Me.tableLinearisation.ActualGasPoint6Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActualGasPoint6' in table 'Linearisation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLinearisation.ActualGasPoint6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ActualGasPoint7() As Single
            Get
                Try 
                    Return CType(Me(Me.tableLinearisation.ActualGasPoint7Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActualGasPoint7' in table 'Linearisation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLinearisation.ActualGasPoint7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ActualGasPoint8() As Single
            Get
                Try 
                    Return CType(Me(Me.tableLinearisation.ActualGasPoint8Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActualGasPoint8' in table 'Linearisation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLinearisation.ActualGasPoint8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ActualGasPoint9() As Single
            Get
                Try 
                    Return CType(Me(Me.tableLinearisation.ActualGasPoint9Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActualGasPoint9' in table 'Linearisation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLinearisation.ActualGasPoint9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ActualGasPoint10() As Single
            Get
                Try 
                    Return CType(Me(Me.tableLinearisation.ActualGasPoint10Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActualGasPoint10' in table 'Linearisation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLinearisation.ActualGasPoint10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ActualGasPoint11() As Single
            Get
                Try 
                    Return CType(Me(Me.tableLinearisation.ActualGasPoint11Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActualGasPoint11' in table 'Linearisation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLinearisation.ActualGasPoint11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ActualGasPoint12() As Single
            Get
                Try 
                    Return CType(Me(Me.tableLinearisation.ActualGasPoint12Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActualGasPoint12' in table 'Linearisation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLinearisation.ActualGasPoint12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ActualGasPoint13() As Single
            Get
                Try 
                    Return CType(Me(Me.tableLinearisation.ActualGasPoint13Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActualGasPoint13' in table 'Linearisation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLinearisation.ActualGasPoint13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ActualGasPoint14() As Single
            Get
                Try 
                    Return CType(Me(Me.tableLinearisation.ActualGasPoint14Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActualGasPoint14' in table 'Linearisation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLinearisation.ActualGasPoint14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ActualGasPoint15() As Single
            Get
                Try 
                    Return CType(Me(Me.tableLinearisation.ActualGasPoint15Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActualGasPoint15' in table 'Linearisation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLinearisation.ActualGasPoint15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ActualGasPoint16() As Single
            Get
                Try 
                    Return CType(Me(Me.tableLinearisation.ActualGasPoint16Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActualGasPoint16' in table 'Linearisation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLinearisation.ActualGasPoint16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ActualGasPoint17() As Single
            Get
                Try 
                    Return CType(Me(Me.tableLinearisation.ActualGasPoint17Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActualGasPoint17' in table 'Linearisation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLinearisation.ActualGasPoint17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ActualGasPoint18() As Single
            Get
                Try 
                    Return CType(Me(Me.tableLinearisation.ActualGasPoint18Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActualGasPoint18' in table 'Linearisation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLinearisation.ActualGasPoint18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ActualGasPoint19() As Single
            Get
                Try 
                    Return CType(Me(Me.tableLinearisation.ActualGasPoint19Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActualGasPoint19' in table 'Linearisation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLinearisation.ActualGasPoint19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ActualGasPoint20() As Single
            Get
                Try 
                    Return CType(Me(Me.tableLinearisation.ActualGasPoint20Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActualGasPoint20' in table 'Linearisation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLinearisation.ActualGasPoint20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLinearisationNameNull() As Boolean
            Return Me.IsNull(Me.tableLinearisation.LinearisationNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLinearisationNameNull()
            Me(Me.tableLinearisation.LinearisationNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLinearisationIssueNull() As Boolean
            Return Me.IsNull(Me.tableLinearisation.LinearisationIssueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLinearisationIssueNull()
            Me(Me.tableLinearisation.LinearisationIssueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIdentifyingUnitsNull() As Boolean
            Return Me.IsNull(Me.tableLinearisation.IdentifyingUnitsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIdentifyingUnitsNull()
            Me(Me.tableLinearisation.IdentifyingUnitsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRangeNull() As Boolean
            Return Me.IsNull(Me.tableLinearisation.RangeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRangeNull()
            Me(Me.tableLinearisation.RangeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIdentifyingVersionNull() As Boolean
            Return Me.IsNull(Me.tableLinearisation.IdentifyingVersionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIdentifyingVersionNull()
            Me(Me.tableLinearisation.IdentifyingVersionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIdealGainNull() As Boolean
            Return Me.IsNull(Me.tableLinearisation.IdealGainColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIdealGainNull()
            Me(Me.tableLinearisation.IdealGainColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class

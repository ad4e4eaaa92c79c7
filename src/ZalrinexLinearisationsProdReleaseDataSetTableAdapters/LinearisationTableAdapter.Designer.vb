Option Strict Off
Option Explicit On

Namespace ZalrinexLinearisationsProdReleaseDataSetTableAdapters
    
    Partial Public Class LinearisationTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal LinearisationName As String, ByVal LinearisationIssue As Global.System.Nullable(Of Integer), ByVal IdentifyingUnits As String, ByVal Range As Global.System.Nullable(Of Single), ByVal IdentifyingVersion As Global.System.Nullable(Of Integer), ByVal IdealGain As Global.System.Nullable(Of Single), ByVal ProdCalLowerLimit As Global.System.Nullable(Of Single), ByVal ProdCalUpperLimit As Global.System.Nullable(Of Single), ByVal FieldCalLowerLimit As Global.System.Nullable(Of Single), ByVal FieldCalUpperLimit As Global.System.Nullable(Of Single), ByVal ZeroShiftFraction As Global.System.Nullable(Of Single), ByVal DefaultCalLevel As Global.System.Nullable(Of Single), ByVal NumberOfLinearizationPoints As Global.System.Nullable(Of Integer), ByVal ApparentGasPoint1 As Global.System.Nullable(Of Single), ByVal ApparentGasPoint2 As Global.System.Nullable(Of Single), ByVal ApparentGasPoint3 As Global.System.Nullable(Of Single), ByVal ApparentGasPoint4 As Global.System.Nullable(Of Single), ByVal ApparentGasPoint5 As Global.System.Nullable(Of Single), ByVal ApparentGasPoint6 As Global.System.Nullable(Of Single), ByVal ApparentGasPoint7 As Global.System.Nullable(Of Single), ByVal ApparentGasPoint8 As Global.System.Nullable(Of Single), ByVal ApparentGasPoint9 As Global.System.Nullable(Of Single), ByVal ApparentGasPoint10 As Global.System.Nullable(Of Single), ByVal ApparentGasPoint11 As Global.System.Nullable(Of Single), ByVal ApparentGasPoint12 As Global.System.Nullable(Of Single), ByVal ApparentGasPoint13 As Global.System.Nullable(Of Single), ByVal ApparentGasPoint14 As Global.System.Nullable(Of Single), ByVal ApparentGasPoint15 As Global.System.Nullable(Of Single), ByVal ApparentGasPoint16 As Global.System.Nullable(Of Single), ByVal ApparentGasPoint17 As Global.System.Nullable(Of Single), ByVal ApparentGasPoint18 As Global.System.Nullable(Of Single), ByVal ApparentGasPoint19 As Global.System.Nullable(Of Single), ByVal ApparentGasPoint20 As Global.System.Nullable(Of Single), ByVal ActualGasPoint1 As Global.System.Nullable(Of Single), ByVal ActualGasPoint2 As Global.System.Nullable(Of Single), ByVal ActualGasPoint3 As Global.System.Nullable(Of Single), ByVal ActualGasPoint4 As Global.System.Nullable(Of Single), ByVal ActualGasPoint5 As Global.System.Nullable(Of Single), ByVal ActualGasPoint6 As Global.System.Nullable(Of Single), ByVal ActualGasPoint7 As Global.System.Nullable(Of Single), ByVal ActualGasPoint8 As Global.System.Nullable(Of Single), ByVal ActualGasPoint9 As Global.System.Nullable(Of Single), ByVal ActualGasPoint10 As Global.System.Nullable(Of Single), ByVal ActualGasPoint11 As Global.System.Nullable(Of Single), ByVal ActualGasPoint12 As Global.System.Nullable(Of Single), ByVal ActualGasPoint13 As Global.System.Nullable(Of Single), ByVal ActualGasPoint14 As Global.System.Nullable(Of Single), ByVal ActualGasPoint15 As Global.System.Nullable(Of Single), ByVal ActualGasPoint16 As Global.System.Nullable(Of Single), ByVal ActualGasPoint17 As Global.System.Nullable(Of Single), ByVal ActualGasPoint18 As Global.System.Nullable(Of Single), ByVal ActualGasPoint19 As Global.System.Nullable(Of Single), ByVal ActualGasPoint20 As Global.System.Nullable(Of Single)) As Integer
            If (LinearisationName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(LinearisationName,String)
            End If
            If (LinearisationIssue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(LinearisationIssue.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (IdentifyingUnits Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(IdentifyingUnits,String)
            End If
            If (Range.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Range.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (IdentifyingVersion.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(IdentifyingVersion.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (IdealGain.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(IdealGain.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (ProdCalLowerLimit.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(ProdCalLowerLimit.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (ProdCalUpperLimit.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(ProdCalUpperLimit.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (FieldCalLowerLimit.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(FieldCalLowerLimit.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (FieldCalUpperLimit.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(FieldCalUpperLimit.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (ZeroShiftFraction.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(ZeroShiftFraction.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (DefaultCalLevel.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(DefaultCalLevel.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (NumberOfLinearizationPoints.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(NumberOfLinearizationPoints.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (ApparentGasPoint1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(ApparentGasPoint1.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (ApparentGasPoint2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(ApparentGasPoint2.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (ApparentGasPoint3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(ApparentGasPoint3.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (ApparentGasPoint4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(ApparentGasPoint4.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (ApparentGasPoint5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(ApparentGasPoint5.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (ApparentGasPoint6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(ApparentGasPoint6.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (ApparentGasPoint7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(ApparentGasPoint7.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (ApparentGasPoint8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(ApparentGasPoint8.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (ApparentGasPoint9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(ApparentGasPoint9.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (ApparentGasPoint10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(ApparentGasPoint10.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (ApparentGasPoint11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(ApparentGasPoint11.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (ApparentGasPoint12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(ApparentGasPoint12.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (ApparentGasPoint13.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(ApparentGasPoint13.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (ApparentGasPoint14.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(ApparentGasPoint14.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (ApparentGasPoint15.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(ApparentGasPoint15.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (ApparentGasPoint16.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(ApparentGasPoint16.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (ApparentGasPoint17.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(ApparentGasPoint17.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (ApparentGasPoint18.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(ApparentGasPoint18.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (ApparentGasPoint19.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(ApparentGasPoint19.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (ApparentGasPoint20.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(ApparentGasPoint20.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (ActualGasPoint1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(ActualGasPoint1.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (ActualGasPoint2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(ActualGasPoint2.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (ActualGasPoint3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(ActualGasPoint3.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (ActualGasPoint4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(ActualGasPoint4.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (ActualGasPoint5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(ActualGasPoint5.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (ActualGasPoint6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(ActualGasPoint6.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (ActualGasPoint7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(ActualGasPoint7.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (ActualGasPoint8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(ActualGasPoint8.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (ActualGasPoint9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(ActualGasPoint9.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (ActualGasPoint10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(ActualGasPoint10.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (ActualGasPoint11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(ActualGasPoint11.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (ActualGasPoint12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(ActualGasPoint12.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (ActualGasPoint13.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(ActualGasPoint13.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (ActualGasPoint14.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(ActualGasPoint14.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (ActualGasPoint15.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(ActualGasPoint15.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (ActualGasPoint16.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(ActualGasPoint16.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (ActualGasPoint17.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(ActualGasPoint17.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (ActualGasPoint18.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(ActualGasPoint18.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (ActualGasPoint19.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(ActualGasPoint19.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (ActualGasPoint20.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(ActualGasPoint20.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace

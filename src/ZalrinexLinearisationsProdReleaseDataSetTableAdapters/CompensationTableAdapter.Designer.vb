Option Strict Off
Option Explicit On

Namespace ZalrinexLinearisationsProdReleaseDataSetTableAdapters
    
    Partial Public Class CompensationTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal CompensationName As String, ByVal TableIssue As Global.System.Nullable(Of Integer), ByVal NumberOfPoints As Global.System.Nullable(Of Integer), ByVal TemperaturePoint1 As Global.System.Nullable(Of Double), ByVal TemperaturePoint2 As Global.System.Nullable(Of Double), ByVal TemperaturePoint3 As Global.System.Nullable(Of Double), ByVal TemperaturePoint4 As Global.System.Nullable(Of Double), ByVal TemperaturePoint5 As Global.System.Nullable(Of Double), ByVal TemperaturePoint6 As Global.System.Nullable(Of Double), ByVal TemperaturePoint7 As Global.System.Nullable(Of Double), ByVal TemperaturePoint8 As Global.System.Nullable(Of Double), ByVal TemperaturePoint9 As Global.System.Nullable(Of Double), ByVal TemperaturePoint10 As Global.System.Nullable(Of Double), ByVal NumberOfCompensations As Global.System.Nullable(Of Integer), ByVal Compensation1Temperature1 As Global.System.Nullable(Of Double), ByVal Compensation2Temperature1 As Global.System.Nullable(Of Double), ByVal Compensation3Temperature1 As Global.System.Nullable(Of Double), ByVal Compensation4Temperature1 As Global.System.Nullable(Of Double), ByVal Compensation5Temperature1 As Global.System.Nullable(Of Double), ByVal Compensation1Temperature2 As Global.System.Nullable(Of Double), ByVal Compensation2Temperature2 As Global.System.Nullable(Of Double), ByVal Compensation3Temperature2 As Global.System.Nullable(Of Double), ByVal Compensation4Temperature2 As Global.System.Nullable(Of Double), ByVal Compensation5Temperature2 As Global.System.Nullable(Of Double), ByVal Compensation1Temperature3 As Global.System.Nullable(Of Double), ByVal Compensation2Temperature3 As Global.System.Nullable(Of Double), ByVal Compensation3Temperature3 As Global.System.Nullable(Of Double), ByVal Compensation4Temperature3 As Global.System.Nullable(Of Double), ByVal Compensation5Temperature3 As Global.System.Nullable(Of Double), ByVal Compensation1Temperature4 As Global.System.Nullable(Of Double), ByVal Compensation2Temperature4 As Global.System.Nullable(Of Double), ByVal Compensation3Temperature4 As Global.System.Nullable(Of Double), ByVal Compensation4Temperature4 As Global.System.Nullable(Of Double), ByVal Compensation5Temperature4 As Global.System.Nullable(Of Double), ByVal Compensation1Temperature5 As Global.System.Nullable(Of Double), ByVal Compensation2Temperature5 As Global.System.Nullable(Of Double), ByVal Compensation3Temperature5 As Global.System.Nullable(Of Double), ByVal Compensation4Temperature5 As Global.System.Nullable(Of Double), ByVal Compensation5Temperature5 As Global.System.Nullable(Of Double), ByVal Compensation1Temperature6 As Global.System.Nullable(Of Double), ByVal Compensation2Temperature6 As Global.System.Nullable(Of Double), ByVal Compensation3Temperature6 As Global.System.Nullable(Of Double), ByVal Compensation4Temperature6 As Global.System.Nullable(Of Double), ByVal Compensation5Temperature6 As Global.System.Nullable(Of Double), ByVal Compensation1Temperature7 As Global.System.Nullable(Of Double), ByVal Compensation2Temperature7 As Global.System.Nullable(Of Double), ByVal Compensation3Temperature7 As Global.System.Nullable(Of Double), ByVal Compensation4Temperature7 As Global.System.Nullable(Of Double), ByVal Compensation5Temperature7 As Global.System.Nullable(Of Double), ByVal Compensation1Temperature8 As Global.System.Nullable(Of Double), ByVal Compensation2Temperature8 As Global.System.Nullable(Of Double), ByVal Compensation3Temperature8 As Global.System.Nullable(Of Double), ByVal Compensation4Temperature8 As Global.System.Nullable(Of Double), ByVal Compensation5Temperature8 As Global.System.Nullable(Of Double), ByVal Compensation1Temperature9 As Global.System.Nullable(Of Double), ByVal Compensation2Temperature9 As Global.System.Nullable(Of Double), ByVal Compensation3Temperature9 As Global.System.Nullable(Of Double), ByVal Compensation4Temperature9 As Global.System.Nullable(Of Double), ByVal Compensation5Temperature9 As Global.System.Nullable(Of Double), ByVal Compensation1Temperature10 As Global.System.Nullable(Of Double), ByVal Compensation2Temperature10 As Global.System.Nullable(Of Double), ByVal Compensation3Temperature10 As Global.System.Nullable(Of Double), ByVal Compensation4Temperature10 As Global.System.Nullable(Of Double), ByVal Compensation5Temperature10 As Global.System.Nullable(Of Double), ByVal UseIdealGasLaw As Global.System.Nullable(Of Integer)) As Integer
            If (CompensationName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(CompensationName,String)
            End If
            If (TableIssue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(TableIssue.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (NumberOfPoints.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(NumberOfPoints.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (TemperaturePoint1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(TemperaturePoint1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (TemperaturePoint2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(TemperaturePoint2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (TemperaturePoint3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(TemperaturePoint3.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (TemperaturePoint4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(TemperaturePoint4.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (TemperaturePoint5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(TemperaturePoint5.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (TemperaturePoint6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(TemperaturePoint6.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (TemperaturePoint7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(TemperaturePoint7.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (TemperaturePoint8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(TemperaturePoint8.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (TemperaturePoint9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(TemperaturePoint9.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (TemperaturePoint10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(TemperaturePoint10.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (NumberOfCompensations.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(NumberOfCompensations.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Compensation1Temperature1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Compensation1Temperature1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Compensation2Temperature1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Compensation2Temperature1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Compensation3Temperature1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Compensation3Temperature1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Compensation4Temperature1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Compensation4Temperature1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Compensation5Temperature1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Compensation5Temperature1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Compensation1Temperature2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Compensation1Temperature2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (Compensation2Temperature2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Compensation2Temperature2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Compensation3Temperature2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Compensation3Temperature2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (Compensation4Temperature2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(Compensation4Temperature2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Compensation5Temperature2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(Compensation5Temperature2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (Compensation1Temperature3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(Compensation1Temperature3.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Compensation2Temperature3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Compensation2Temperature3.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (Compensation3Temperature3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(Compensation3Temperature3.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Compensation4Temperature3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(Compensation4Temperature3.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (Compensation5Temperature3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(Compensation5Temperature3.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (Compensation1Temperature4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(Compensation1Temperature4.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (Compensation2Temperature4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(Compensation2Temperature4.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (Compensation3Temperature4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(Compensation3Temperature4.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (Compensation4Temperature4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(Compensation4Temperature4.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Compensation5Temperature4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(Compensation5Temperature4.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (Compensation1Temperature5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(Compensation1Temperature5.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (Compensation2Temperature5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(Compensation2Temperature5.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (Compensation3Temperature5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(Compensation3Temperature5.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (Compensation4Temperature5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(Compensation4Temperature5.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (Compensation5Temperature5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(Compensation5Temperature5.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (Compensation1Temperature6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(Compensation1Temperature6.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (Compensation2Temperature6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(Compensation2Temperature6.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (Compensation3Temperature6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(Compensation3Temperature6.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (Compensation4Temperature6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(Compensation4Temperature6.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (Compensation5Temperature6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(Compensation5Temperature6.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (Compensation1Temperature7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(Compensation1Temperature7.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (Compensation2Temperature7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(Compensation2Temperature7.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (Compensation3Temperature7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(Compensation3Temperature7.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (Compensation4Temperature7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(Compensation4Temperature7.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (Compensation5Temperature7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(Compensation5Temperature7.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Compensation1Temperature8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(Compensation1Temperature8.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (Compensation2Temperature8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(Compensation2Temperature8.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (Compensation3Temperature8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(Compensation3Temperature8.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (Compensation4Temperature8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(Compensation4Temperature8.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (Compensation5Temperature8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(Compensation5Temperature8.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (Compensation1Temperature9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(Compensation1Temperature9.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (Compensation2Temperature9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(Compensation2Temperature9.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (Compensation3Temperature9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(Compensation3Temperature9.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (Compensation4Temperature9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(Compensation4Temperature9.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (Compensation5Temperature9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(Compensation5Temperature9.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (Compensation1Temperature10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(Compensation1Temperature10.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (Compensation2Temperature10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(Compensation2Temperature10.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (Compensation3Temperature10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(Compensation3Temperature10.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (Compensation4Temperature10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(Compensation4Temperature10.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (Compensation5Temperature10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(Compensation5Temperature10.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (UseIdealGasLaw.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(UseIdealGasLaw.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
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

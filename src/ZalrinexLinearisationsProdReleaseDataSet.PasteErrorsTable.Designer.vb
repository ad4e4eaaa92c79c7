Option Strict Off
Option Explicit On

Partial Public Class ZalrinexLinearisationsProdReleaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Paste_ErrorsDataTable
        Inherits Global.System.Data.TypedTableBase(Of Paste_ErrorsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OnCurrentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOnCurrent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OffCurrentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOffCurrent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PowerControlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPowerControl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TransferedCompleteTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransferedCompleteTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BaudRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaudRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ParityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MessageDelayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMessageDelay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProcessorVccLowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProcessorVccLow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProcessorVccHighColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProcessorVccHigh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ADCRefVoltageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADCRefVoltage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CharacterisationKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCharacterisationKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LinearisationKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinearisationKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompensationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensationID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CharacterisationReleasedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCharacterisationReleased
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Paste_ErrorsRow
            Get
                Return CType(Me.Rows(index),Paste_ErrorsRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddPaste_ErrorsRow(ByVal row As Paste_ErrorsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddPaste_ErrorsRow( _
                    ByVal GasID As Integer,  _
                    ByVal GasAndCertificationCode As String,  _
                    ByVal InstrumentName As String,  _
                    ByVal InstrumentIssue As Integer,  _
                    ByVal ModuleDescription As String,  _
                    ByVal SensorManufacturer As String,  _
                    ByVal SensorIdentification As String,  _
                    ByVal SensorSerialNumber As String,  _
                    ByVal DateOfManufacture As String,  _
                    ByVal ModuleSerialNumber As String,  _
                    ByVal ProdConfigRevision As Integer,  _
                    ByVal OnCurrent As Integer,  _
                    ByVal OffCurrent As Integer,  _
                    ByVal PowerControl As Integer,  _
                    ByVal TransferedCompleteTime As Integer,  _
                    ByVal BaudRate As Integer,  _
                    ByVal Parity As Integer,  _
                    ByVal MessageDelay As Integer,  _
                    ByVal ProcessorVccLow As Integer,  _
                    ByVal ProcessorVccHigh As Integer,  _
                    ByVal ADCRefVoltage As Single,  _
                    ByVal CharacterisationKey As Integer,  _
                    ByVal LinearisationKey As Integer,  _
                    ByVal CompensationID As Integer,  _
                    ByVal CharacterisationReleased As Boolean) As Paste_ErrorsRow
            Dim rowPaste_ErrorsRow As Paste_ErrorsRow = CType(Me.NewRow,Paste_ErrorsRow)
            Dim columnValuesArray() As Object = New Object() {GasID, GasAndCertificationCode, InstrumentName, InstrumentIssue, ModuleDescription, SensorManufacturer, SensorIdentification, SensorSerialNumber, DateOfManufacture, ModuleSerialNumber, ProdConfigRevision, OnCurrent, OffCurrent, PowerControl, TransferedCompleteTime, BaudRate, Parity, MessageDelay, ProcessorVccLow, ProcessorVccHigh, ADCRefVoltage, CharacterisationKey, LinearisationKey, CompensationID, CharacterisationReleased}
            rowPaste_ErrorsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPaste_ErrorsRow)
            Return rowPaste_ErrorsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Paste_ErrorsDataTable = CType(MyBase.Clone,Paste_ErrorsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Paste_ErrorsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnGasID = MyBase.Columns("GasID")
            Me.columnGasAndCertificationCode = MyBase.Columns("GasAndCertificationCode")
            Me.columnInstrumentName = MyBase.Columns("InstrumentName")
            Me.columnInstrumentIssue = MyBase.Columns("InstrumentIssue")
            Me.columnModuleDescription = MyBase.Columns("ModuleDescription")
            Me.columnSensorManufacturer = MyBase.Columns("SensorManufacturer")
            Me.columnSensorIdentification = MyBase.Columns("SensorIdentification")
            Me.columnSensorSerialNumber = MyBase.Columns("SensorSerialNumber")
            Me.columnDateOfManufacture = MyBase.Columns("DateOfManufacture")
            Me.columnModuleSerialNumber = MyBase.Columns("ModuleSerialNumber")
            Me.columnProdConfigRevision = MyBase.Columns("ProdConfigRevision")
            Me.columnOnCurrent = MyBase.Columns("OnCurrent")
            Me.columnOffCurrent = MyBase.Columns("OffCurrent")
            Me.columnPowerControl = MyBase.Columns("PowerControl")
            Me.columnTransferedCompleteTime = MyBase.Columns("TransferedCompleteTime")
            Me.columnBaudRate = MyBase.Columns("BaudRate")
            Me.columnParity = MyBase.Columns("Parity")
            Me.columnMessageDelay = MyBase.Columns("MessageDelay")
            Me.columnProcessorVccLow = MyBase.Columns("ProcessorVccLow")
            Me.columnProcessorVccHigh = MyBase.Columns("ProcessorVccHigh")
            Me.columnADCRefVoltage = MyBase.Columns("ADCRefVoltage")
            Me.columnCharacterisationKey = MyBase.Columns("CharacterisationKey")
            Me.columnLinearisationKey = MyBase.Columns("LinearisationKey")
            Me.columnCompensationID = MyBase.Columns("CompensationID")
            Me.columnCharacterisationReleased = MyBase.Columns("CharacterisationReleased")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnGasID = New Global.System.Data.DataColumn("GasID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGasID)
            Me.columnGasAndCertificationCode = New Global.System.Data.DataColumn("GasAndCertificationCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGasAndCertificationCode)
            Me.columnInstrumentName = New Global.System.Data.DataColumn("InstrumentName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstrumentName)
            Me.columnInstrumentIssue = New Global.System.Data.DataColumn("InstrumentIssue", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstrumentIssue)
            Me.columnModuleDescription = New Global.System.Data.DataColumn("ModuleDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModuleDescription)
            Me.columnSensorManufacturer = New Global.System.Data.DataColumn("SensorManufacturer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSensorManufacturer)
            Me.columnSensorIdentification = New Global.System.Data.DataColumn("SensorIdentification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSensorIdentification)
            Me.columnSensorSerialNumber = New Global.System.Data.DataColumn("SensorSerialNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSensorSerialNumber)
            Me.columnDateOfManufacture = New Global.System.Data.DataColumn("DateOfManufacture", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateOfManufacture)
            Me.columnModuleSerialNumber = New Global.System.Data.DataColumn("ModuleSerialNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModuleSerialNumber)
            Me.columnProdConfigRevision = New Global.System.Data.DataColumn("ProdConfigRevision", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdConfigRevision)
            Me.columnOnCurrent = New Global.System.Data.DataColumn("OnCurrent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOnCurrent)
            Me.columnOffCurrent = New Global.System.Data.DataColumn("OffCurrent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOffCurrent)
            Me.columnPowerControl = New Global.System.Data.DataColumn("PowerControl", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPowerControl)
            Me.columnTransferedCompleteTime = New Global.System.Data.DataColumn("TransferedCompleteTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransferedCompleteTime)
            Me.columnBaudRate = New Global.System.Data.DataColumn("BaudRate", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaudRate)
            Me.columnParity = New Global.System.Data.DataColumn("Parity", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParity)
            Me.columnMessageDelay = New Global.System.Data.DataColumn("MessageDelay", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMessageDelay)
            Me.columnProcessorVccLow = New Global.System.Data.DataColumn("ProcessorVccLow", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcessorVccLow)
            Me.columnProcessorVccHigh = New Global.System.Data.DataColumn("ProcessorVccHigh", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcessorVccHigh)
            Me.columnADCRefVoltage = New Global.System.Data.DataColumn("ADCRefVoltage", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADCRefVoltage)
            Me.columnCharacterisationKey = New Global.System.Data.DataColumn("CharacterisationKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCharacterisationKey)
            Me.columnLinearisationKey = New Global.System.Data.DataColumn("LinearisationKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinearisationKey)
            Me.columnCompensationID = New Global.System.Data.DataColumn("CompensationID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensationID)
            Me.columnCharacterisationReleased = New Global.System.Data.DataColumn("CharacterisationReleased", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCharacterisationReleased)
            Me.columnGasAndCertificationCode.MaxLength = 255
            Me.columnInstrumentName.MaxLength = 255
            Me.columnModuleDescription.MaxLength = 255
            Me.columnSensorManufacturer.MaxLength = 255
            Me.columnSensorIdentification.MaxLength = 255
            Me.columnSensorSerialNumber.MaxLength = 255
            Me.columnDateOfManufacture.MaxLength = 255
            Me.columnModuleSerialNumber.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewPaste_ErrorsRow() As Paste_ErrorsRow
            Return CType(Me.NewRow,Paste_ErrorsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Paste_ErrorsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Paste_ErrorsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Paste_ErrorsRowChangedEvent) Is Nothing) Then
                RaiseEvent Paste_ErrorsRowChanged(Me, New Paste_ErrorsRowChangeEvent(CType(e.Row,Paste_ErrorsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Paste_ErrorsRowChangingEvent) Is Nothing) Then
                RaiseEvent Paste_ErrorsRowChanging(Me, New Paste_ErrorsRowChangeEvent(CType(e.Row,Paste_ErrorsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Paste_ErrorsRowDeletedEvent) Is Nothing) Then
                RaiseEvent Paste_ErrorsRowDeleted(Me, New Paste_ErrorsRowChangeEvent(CType(e.Row,Paste_ErrorsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Paste_ErrorsRowDeletingEvent) Is Nothing) Then
                RaiseEvent Paste_ErrorsRowDeleting(Me, New Paste_ErrorsRowChangeEvent(CType(e.Row,Paste_ErrorsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovePaste_ErrorsRow(ByVal row As Paste_ErrorsRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class ZalrinexLinearisationsProdReleaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class InstrumentDataTable
        Inherits Global.System.Data.TypedTableBase(Of InstrumentRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event InstrumentRowDeleting As InstrumentRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event InstrumentRowDeleted As InstrumentRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddInstrumentRow(ByVal row As InstrumentRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddInstrumentRow( _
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
                    ByVal CharacterisationReleased As Boolean) As InstrumentRow
            Dim rowInstrumentRow As InstrumentRow = CType(Me.NewRow,InstrumentRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, GasAndCertificationCode, InstrumentName, InstrumentIssue, ModuleDescription, SensorManufacturer, SensorIdentification, SensorSerialNumber, DateOfManufacture, ModuleSerialNumber, ProdConfigRevision, OnCurrent, OffCurrent, PowerControl, TransferedCompleteTime, BaudRate, Parity, MessageDelay, ProcessorVccLow, ProcessorVccHigh, ADCRefVoltage, CharacterisationKey, LinearisationKey, CompensationID, CharacterisationReleased}
            rowInstrumentRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowInstrumentRow)
            Return rowInstrumentRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByGasID(ByVal GasID As Integer) As InstrumentRow
            Return CType(Me.Rows.Find(New Object() {GasID}),InstrumentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As InstrumentDataTable = CType(MyBase.Clone,InstrumentDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New InstrumentDataTable()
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnGasID}, true))
            Me.columnGasID.AutoIncrement = true
            Me.columnGasID.AutoIncrementSeed = -1
            Me.columnGasID.AutoIncrementStep = -1
            Me.columnGasID.AllowDBNull = false
            Me.columnGasID.Unique = true
            Me.columnGasAndCertificationCode.MaxLength = 50
            Me.columnInstrumentName.MaxLength = 254
            Me.columnModuleDescription.MaxLength = 254
            Me.columnSensorManufacturer.MaxLength = 254
            Me.columnSensorIdentification.MaxLength = 16
            Me.columnSensorSerialNumber.MaxLength = 16
            Me.columnDateOfManufacture.MaxLength = 24
            Me.columnModuleSerialNumber.MaxLength = 16
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewInstrumentRow() As InstrumentRow
            Return CType(Me.NewRow,InstrumentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New InstrumentRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(InstrumentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.InstrumentRowChangedEvent) Is Nothing) Then
                RaiseEvent InstrumentRowChanged(Me, New InstrumentRowChangeEvent(CType(e.Row,InstrumentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.InstrumentRowChangingEvent) Is Nothing) Then
                RaiseEvent InstrumentRowChanging(Me, New InstrumentRowChangeEvent(CType(e.Row,InstrumentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.InstrumentRowDeletedEvent) Is Nothing) Then
                RaiseEvent InstrumentRowDeleted(Me, New InstrumentRowChangeEvent(CType(e.Row,InstrumentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.InstrumentRowDeletingEvent) Is Nothing) Then
                RaiseEvent InstrumentRowDeleting(Me, New InstrumentRowChangeEvent(CType(e.Row,InstrumentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveInstrumentRow(ByVal row As InstrumentRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ZalrinexLinearisationsProdReleaseDataSet = New ZalrinexLinearisationsProdReleaseDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "InstrumentDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class LinearisationDataTable
        Inherits Global.System.Data.TypedTableBase(Of LinearisationRow)
        
        Private columnLinearisationID As Global.System.Data.DataColumn
        
        Private columnLinearisationName As Global.System.Data.DataColumn
        
        Private columnLinearisationIssue As Global.System.Data.DataColumn
        
        Private columnIdentifyingUnits As Global.System.Data.DataColumn
        
        Private columnRange As Global.System.Data.DataColumn
        
        Private columnIdentifyingVersion As Global.System.Data.DataColumn
        
        Private columnIdealGain As Global.System.Data.DataColumn
        
        Private columnProdCalLowerLimit As Global.System.Data.DataColumn
        
        Private columnProdCalUpperLimit As Global.System.Data.DataColumn
        
        Private columnFieldCalLowerLimit As Global.System.Data.DataColumn
        
        Private columnFieldCalUpperLimit As Global.System.Data.DataColumn
        
        Private columnZeroShiftFraction As Global.System.Data.DataColumn
        
        Private columnDefaultCalLevel As Global.System.Data.DataColumn
        
        Private columnNumberOfLinearizationPoints As Global.System.Data.DataColumn
        
        Private columnApparentGasPoint1 As Global.System.Data.DataColumn
        
        Private columnApparentGasPoint2 As Global.System.Data.DataColumn
        
        Private columnApparentGasPoint3 As Global.System.Data.DataColumn
        
        Private columnApparentGasPoint4 As Global.System.Data.DataColumn
        
        Private columnApparentGasPoint5 As Global.System.Data.DataColumn
        
        Private columnApparentGasPoint6 As Global.System.Data.DataColumn
        
        Private columnApparentGasPoint7 As Global.System.Data.DataColumn
        
        Private columnApparentGasPoint8 As Global.System.Data.DataColumn
        
        Private columnApparentGasPoint9 As Global.System.Data.DataColumn
        
        Private columnApparentGasPoint10 As Global.System.Data.DataColumn
        
        Private columnApparentGasPoint11 As Global.System.Data.DataColumn
        
        Private columnApparentGasPoint12 As Global.System.Data.DataColumn
        
        Private columnApparentGasPoint13 As Global.System.Data.DataColumn
        
        Private columnApparentGasPoint14 As Global.System.Data.DataColumn
        
        Private columnApparentGasPoint15 As Global.System.Data.DataColumn
        
        Private columnApparentGasPoint16 As Global.System.Data.DataColumn
        
        Private columnApparentGasPoint17 As Global.System.Data.DataColumn
        
        Private columnApparentGasPoint18 As Global.System.Data.DataColumn
        
        Private columnApparentGasPoint19 As Global.System.Data.DataColumn
        
        Private columnApparentGasPoint20 As Global.System.Data.DataColumn
        
        Private columnActualGasPoint1 As Global.System.Data.DataColumn
        
        Private columnActualGasPoint2 As Global.System.Data.DataColumn
        
        Private columnActualGasPoint3 As Global.System.Data.DataColumn
        
        Private columnActualGasPoint4 As Global.System.Data.DataColumn
        
        Private columnActualGasPoint5 As Global.System.Data.DataColumn
        
        Private columnActualGasPoint6 As Global.System.Data.DataColumn
        
        Private columnActualGasPoint7 As Global.System.Data.DataColumn
        
        Private columnActualGasPoint8 As Global.System.Data.DataColumn
        
        Private columnActualGasPoint9 As Global.System.Data.DataColumn
        
        Private columnActualGasPoint10 As Global.System.Data.DataColumn
        
        Private columnActualGasPoint11 As Global.System.Data.DataColumn
        
        Private columnActualGasPoint12 As Global.System.Data.DataColumn
        
        Private columnActualGasPoint13 As Global.System.Data.DataColumn
        
        Private columnActualGasPoint14 As Global.System.Data.DataColumn
        
        Private columnActualGasPoint15 As Global.System.Data.DataColumn
        
        Private columnActualGasPoint16 As Global.System.Data.DataColumn
        
        Private columnActualGasPoint17 As Global.System.Data.DataColumn
        
        Private columnActualGasPoint18 As Global.System.Data.DataColumn
        
        Private columnActualGasPoint19 As Global.System.Data.DataColumn
        
        Private columnActualGasPoint20 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Linearisation"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LinearisationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinearisationID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LinearisationNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinearisationName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LinearisationIssueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinearisationIssue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IdentifyingUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdentifyingUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RangeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRange
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IdentifyingVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdentifyingVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IdealGainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdealGain
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProdCalLowerLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdCalLowerLimit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProdCalUpperLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdCalUpperLimit
            End Get
        End Property
        
    End Class
    
End Class

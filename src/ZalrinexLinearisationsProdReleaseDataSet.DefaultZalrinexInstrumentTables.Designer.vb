Option Strict Off
Option Explicit On

Partial Public Class ZalrinexLinearisationsProdReleaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DefaultZalrinexDataTable
        Inherits Global.System.Data.TypedTableBase(Of DefaultZalrinexRow)
        
        Private columnDefaultID As Global.System.Data.DataColumn
        
        Private columnDefaultName As Global.System.Data.DataColumn
        
        Private columnDefaultIssue As Global.System.Data.DataColumn
        
        Private columnBumpCalLevel As Global.System.Data.DataColumn
        
        Private columnAlarm1Level As Global.System.Data.DataColumn
        
        Private columnAlarm1Type As Global.System.Data.DataColumn
        
        Private columnAlarm2Level As Global.System.Data.DataColumn
        
        Private columnAlarm2Type As Global.System.Data.DataColumn
        
        Private columnAlarm3Level As Global.System.Data.DataColumn
        
        Private columnAlarm3Type As Global.System.Data.DataColumn
        
        Private columnDisplayDecimalPoint As Global.System.Data.DataColumn
        
        Private columnZeroSuppression As Global.System.Data.DataColumn
        
        Private columnDisplayName As Global.System.Data.DataColumn
        
        Private columnDisplayUnits As Global.System.Data.DataColumn
        
        Private columnBumpTestPassLowLevel As Global.System.Data.DataColumn
        
        Private columnBumpTestPassHighLevel As Global.System.Data.DataColumn
        
        Private columnDefaultCalibrationLevel As Global.System.Data.DataColumn
        
        Private columnSTWAAlarmLevel As Global.System.Data.DataColumn
        
        Private columnLTWAAlarmLevel As Global.System.Data.DataColumn
        
        Private columnAutoZeroSpan As Global.System.Data.DataColumn
        
        Private columnAmbientGasLevel As Global.System.Data.DataColumn
        
        Private columnPellistorSaverLevel As Global.System.Data.DataColumn
        
        Private columnSTWATime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDefaultID = New Global.System.Data.DataColumn("DefaultID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultID)
            Me.columnDefaultName = New Global.System.Data.DataColumn("DefaultName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultName)
            Me.columnDefaultIssue = New Global.System.Data.DataColumn("DefaultIssue", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultIssue)
            Me.columnBumpCalLevel = New Global.System.Data.DataColumn("BumpCalLevel", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumpCalLevel)
            Me.columnAlarm1Level = New Global.System.Data.DataColumn("Alarm1Level", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlarm1Level)
            Me.columnAlarm1Type = New Global.System.Data.DataColumn("Alarm1Type", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlarm1Type)
            Me.columnAlarm2Level = New Global.System.Data.DataColumn("Alarm2Level", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlarm2Level)
            Me.columnAlarm2Type = New Global.System.Data.DataColumn("Alarm2Type", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlarm2Type)
            Me.columnAlarm3Level = New Global.System.Data.DataColumn("Alarm3Level", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlarm3Level)
            Me.columnAlarm3Type = New Global.System.Data.DataColumn("Alarm3Type", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlarm3Type)
            Me.columnDisplayDecimalPoint = New Global.System.Data.DataColumn("DisplayDecimalPoint", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisplayDecimalPoint)
            Me.columnZeroSuppression = New Global.System.Data.DataColumn("ZeroSuppression", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeroSuppression)
            Me.columnDisplayName = New Global.System.Data.DataColumn("DisplayName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisplayName)
            Me.columnDisplayUnits = New Global.System.Data.DataColumn("DisplayUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisplayUnits)
            Me.columnBumpTestPassLowLevel = New Global.System.Data.DataColumn("BumpTestPassLowLevel", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumpTestPassLowLevel)
            Me.columnBumpTestPassHighLevel = New Global.System.Data.DataColumn("BumpTestPassHighLevel", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumpTestPassHighLevel)
            Me.columnDefaultCalibrationLevel = New Global.System.Data.DataColumn("DefaultCalibrationLevel", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultCalibrationLevel)
            Me.columnSTWAAlarmLevel = New Global.System.Data.DataColumn("STWAAlarmLevel", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTWAAlarmLevel)
            Me.columnLTWAAlarmLevel = New Global.System.Data.DataColumn("LTWAAlarmLevel", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLTWAAlarmLevel)
            Me.columnAutoZeroSpan = New Global.System.Data.DataColumn("AutoZeroSpan", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoZeroSpan)
            Me.columnAmbientGasLevel = New Global.System.Data.DataColumn("AmbientGasLevel", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmbientGasLevel)
            Me.columnPellistorSaverLevel = New Global.System.Data.DataColumn("PellistorSaverLevel", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPellistorSaverLevel)
            Me.columnSTWATime = New Global.System.Data.DataColumn("STWATime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTWATime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDefaultID}, true))
            Me.columnDefaultID.AutoIncrement = true
            Me.columnDefaultID.AutoIncrementSeed = -1
            Me.columnDefaultID.AutoIncrementStep = -1
            Me.columnDefaultID.AllowDBNull = false
            Me.columnDefaultID.Unique = true
            Me.columnDefaultName.MaxLength = 254
            Me.columnDisplayName.MaxLength = 16
            Me.columnDisplayUnits.MaxLength = 16
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDefaultZalrinexRow() As DefaultZalrinexRow
            Return CType(Me.NewRow,DefaultZalrinexRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DefaultZalrinexRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DefaultZalrinexRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DefaultZalrinexRowChangedEvent) Is Nothing) Then
                RaiseEvent DefaultZalrinexRowChanged(Me, New DefaultZalrinexRowChangeEvent(CType(e.Row,DefaultZalrinexRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DefaultZalrinexRowChangingEvent) Is Nothing) Then
                RaiseEvent DefaultZalrinexRowChanging(Me, New DefaultZalrinexRowChangeEvent(CType(e.Row,DefaultZalrinexRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DefaultZalrinexRowDeletedEvent) Is Nothing) Then
                RaiseEvent DefaultZalrinexRowDeleted(Me, New DefaultZalrinexRowChangeEvent(CType(e.Row,DefaultZalrinexRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DefaultZalrinexRowDeletingEvent) Is Nothing) Then
                RaiseEvent DefaultZalrinexRowDeleting(Me, New DefaultZalrinexRowChangeEvent(CType(e.Row,DefaultZalrinexRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDefaultZalrinexRow(ByVal row As DefaultZalrinexRow)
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
            attribute2.FixedValue = "DefaultZalrinexDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class InstrumentDataTable
        Inherits Global.System.Data.TypedTableBase(Of InstrumentRow)
        
        Private columnGasID As Global.System.Data.DataColumn
        
        Private columnGasAndCertificationCode As Global.System.Data.DataColumn
        
        Private columnInstrumentName As Global.System.Data.DataColumn
        
        Private columnInstrumentIssue As Global.System.Data.DataColumn
        
        Private columnModuleDescription As Global.System.Data.DataColumn
        
        Private columnSensorManufacturer As Global.System.Data.DataColumn
        
        Private columnSensorIdentification As Global.System.Data.DataColumn
        
        Private columnSensorSerialNumber As Global.System.Data.DataColumn
        
        Private columnDateOfManufacture As Global.System.Data.DataColumn
        
        Private columnModuleSerialNumber As Global.System.Data.DataColumn
        
        Private columnProdConfigRevision As Global.System.Data.DataColumn
        
        Private columnOnCurrent As Global.System.Data.DataColumn
        
        Private columnOffCurrent As Global.System.Data.DataColumn
        
        Private columnPowerControl As Global.System.Data.DataColumn
        
        Private columnTransferedCompleteTime As Global.System.Data.DataColumn
        
        Private columnBaudRate As Global.System.Data.DataColumn
        
        Private columnParity As Global.System.Data.DataColumn
        
        Private columnMessageDelay As Global.System.Data.DataColumn
        
        Private columnProcessorVccLow As Global.System.Data.DataColumn
        
        Private columnProcessorVccHigh As Global.System.Data.DataColumn
        
        Private columnADCRefVoltage As Global.System.Data.DataColumn
        
        Private columnCharacterisationKey As Global.System.Data.DataColumn
        
        Private columnLinearisationKey As Global.System.Data.DataColumn
        
        Private columnCompensationID As Global.System.Data.DataColumn
        
        Private columnCharacterisationReleased As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Instrument"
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
        Public ReadOnly Property GasIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGasID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GasAndCertificationCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGasAndCertificationCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InstrumentNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstrumentName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InstrumentIssueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstrumentIssue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ModuleDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModuleDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SensorManufacturerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSensorManufacturer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SensorIdentificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSensorIdentification
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SensorSerialNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSensorSerialNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DateOfManufactureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateOfManufacture
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ModuleSerialNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModuleSerialNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProdConfigRevisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdConfigRevision
            End Get
        End Property
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As InstrumentRow
            Get
                Return CType(Me.Rows(index),InstrumentRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event InstrumentRowChanging As InstrumentRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event InstrumentRowChanged As InstrumentRowChangeEventHandler
        
    End Class
    
End Class

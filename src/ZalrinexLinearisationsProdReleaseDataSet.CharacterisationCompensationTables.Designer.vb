Option Strict Off
Option Explicit On

Partial Public Class ZalrinexLinearisationsProdReleaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CharacterisationDataTable
        Inherits Global.System.Data.TypedTableBase(Of CharacterisationRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CharacterisationRowChanged As CharacterisationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CharacterisationRowDeleting As CharacterisationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CharacterisationRowDeleted As CharacterisationRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddCharacterisationRow(ByVal row As CharacterisationRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddCharacterisationRow( _
                    ByVal CharacterisationName As String,  _
                    ByVal CharacterisationIssue As Integer,  _
                    ByVal ModuleType As Integer,  _
                    ByVal ConfigurationVersion As Integer,  _
                    ByVal UniqueModuleType As Integer,  _
                    ByVal ModuleSubtype As Integer,  _
                    ByVal ColdstartTime As Integer,  _
                    ByVal WarmStartTime As Integer,  _
                    ByVal UpdateTime As Single,  _
                    ByVal DampingLevel As Integer,  _
                    ByVal TemperatureLowLimit As Integer,  _
                    ByVal TemperatureHighLimit As Integer,  _
                    ByVal NominalLife As Integer,  _
                    ByVal ObscurationFaultLevel As Single,  _
                    ByVal ZeroFaultLevel As Single,  _
                    ByVal SpanFaultLevel As Single,  _
                    ByVal ZeroDisabled As Integer,  _
                    ByVal ObscurationWarningLevel As Single,  _
                    ByVal DefaultName As Integer) As CharacterisationRow
            Dim rowCharacterisationRow As CharacterisationRow = CType(Me.NewRow,CharacterisationRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CharacterisationName, CharacterisationIssue, ModuleType, ConfigurationVersion, UniqueModuleType, ModuleSubtype, ColdstartTime, WarmStartTime, UpdateTime, DampingLevel, TemperatureLowLimit, TemperatureHighLimit, NominalLife, ObscurationFaultLevel, ZeroFaultLevel, SpanFaultLevel, ZeroDisabled, ObscurationWarningLevel, DefaultName}
            rowCharacterisationRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCharacterisationRow)
            Return rowCharacterisationRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByCharacterisationID(ByVal CharacterisationID As Integer) As CharacterisationRow
            Return CType(Me.Rows.Find(New Object() {CharacterisationID}),CharacterisationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CharacterisationDataTable = CType(MyBase.Clone,CharacterisationDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CharacterisationDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCharacterisationID = MyBase.Columns("CharacterisationID")
            Me.columnCharacterisationName = MyBase.Columns("CharacterisationName")
            Me.columnCharacterisationIssue = MyBase.Columns("CharacterisationIssue")
            Me.columnModuleType = MyBase.Columns("ModuleType")
            Me.columnConfigurationVersion = MyBase.Columns("ConfigurationVersion")
            Me.columnUniqueModuleType = MyBase.Columns("UniqueModuleType")
            Me.columnModuleSubtype = MyBase.Columns("ModuleSubtype")
            Me.columnColdstartTime = MyBase.Columns("ColdstartTime")
            Me.columnWarmStartTime = MyBase.Columns("WarmStartTime")
            Me.columnUpdateTime = MyBase.Columns("UpdateTime")
            Me.columnDampingLevel = MyBase.Columns("DampingLevel")
            Me.columnTemperatureLowLimit = MyBase.Columns("TemperatureLowLimit")
            Me.columnTemperatureHighLimit = MyBase.Columns("TemperatureHighLimit")
            Me.columnNominalLife = MyBase.Columns("NominalLife")
            Me.columnObscurationFaultLevel = MyBase.Columns("ObscurationFaultLevel")
            Me.columnZeroFaultLevel = MyBase.Columns("ZeroFaultLevel")
            Me.columnSpanFaultLevel = MyBase.Columns("SpanFaultLevel")
            Me.columnZeroDisabled = MyBase.Columns("ZeroDisabled")
            Me.columnObscurationWarningLevel = MyBase.Columns("ObscurationWarningLevel")
            Me.columnDefaultName = MyBase.Columns("DefaultName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCharacterisationID = New Global.System.Data.DataColumn("CharacterisationID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCharacterisationID)
            Me.columnCharacterisationName = New Global.System.Data.DataColumn("CharacterisationName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCharacterisationName)
            Me.columnCharacterisationIssue = New Global.System.Data.DataColumn("CharacterisationIssue", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCharacterisationIssue)
            Me.columnModuleType = New Global.System.Data.DataColumn("ModuleType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModuleType)
            Me.columnConfigurationVersion = New Global.System.Data.DataColumn("ConfigurationVersion", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConfigurationVersion)
            Me.columnUniqueModuleType = New Global.System.Data.DataColumn("UniqueModuleType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUniqueModuleType)
            Me.columnModuleSubtype = New Global.System.Data.DataColumn("ModuleSubtype", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModuleSubtype)
            Me.columnColdstartTime = New Global.System.Data.DataColumn("ColdstartTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColdstartTime)
            Me.columnWarmStartTime = New Global.System.Data.DataColumn("WarmStartTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWarmStartTime)
            Me.columnUpdateTime = New Global.System.Data.DataColumn("UpdateTime", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateTime)
            Me.columnDampingLevel = New Global.System.Data.DataColumn("DampingLevel", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDampingLevel)
            Me.columnTemperatureLowLimit = New Global.System.Data.DataColumn("TemperatureLowLimit", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemperatureLowLimit)
            Me.columnTemperatureHighLimit = New Global.System.Data.DataColumn("TemperatureHighLimit", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemperatureHighLimit)
            Me.columnNominalLife = New Global.System.Data.DataColumn("NominalLife", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNominalLife)
            Me.columnObscurationFaultLevel = New Global.System.Data.DataColumn("ObscurationFaultLevel", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObscurationFaultLevel)
            Me.columnZeroFaultLevel = New Global.System.Data.DataColumn("ZeroFaultLevel", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeroFaultLevel)
            Me.columnSpanFaultLevel = New Global.System.Data.DataColumn("SpanFaultLevel", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpanFaultLevel)
            Me.columnZeroDisabled = New Global.System.Data.DataColumn("ZeroDisabled", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeroDisabled)
            Me.columnObscurationWarningLevel = New Global.System.Data.DataColumn("ObscurationWarningLevel", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObscurationWarningLevel)
            Me.columnDefaultName = New Global.System.Data.DataColumn("DefaultName", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCharacterisationID}, true))
            Me.columnCharacterisationID.AutoIncrement = true
            Me.columnCharacterisationID.AutoIncrementSeed = -1
            Me.columnCharacterisationID.AutoIncrementStep = -1
            Me.columnCharacterisationID.AllowDBNull = false
            Me.columnCharacterisationID.Unique = true
            Me.columnCharacterisationName.MaxLength = 254
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewCharacterisationRow() As CharacterisationRow
            Return CType(Me.NewRow,CharacterisationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CharacterisationRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CharacterisationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CharacterisationRowChangedEvent) Is Nothing) Then
                RaiseEvent CharacterisationRowChanged(Me, New CharacterisationRowChangeEvent(CType(e.Row,CharacterisationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CharacterisationRowChangingEvent) Is Nothing) Then
                RaiseEvent CharacterisationRowChanging(Me, New CharacterisationRowChangeEvent(CType(e.Row,CharacterisationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CharacterisationRowDeletedEvent) Is Nothing) Then
                RaiseEvent CharacterisationRowDeleted(Me, New CharacterisationRowChangeEvent(CType(e.Row,CharacterisationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CharacterisationRowDeletingEvent) Is Nothing) Then
                RaiseEvent CharacterisationRowDeleting(Me, New CharacterisationRowChangeEvent(CType(e.Row,CharacterisationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveCharacterisationRow(ByVal row As CharacterisationRow)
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
            attribute2.FixedValue = "CharacterisationDataTable"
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
    Partial Public Class CompensationDataTable
        Inherits Global.System.Data.TypedTableBase(Of CompensationRow)
        
        Private columnCompensationID As Global.System.Data.DataColumn
        
        Private columnCompensationName As Global.System.Data.DataColumn
        
        Private columnTableIssue As Global.System.Data.DataColumn
        
        Private columnNumberOfPoints As Global.System.Data.DataColumn
        
        Private columnTemperaturePoint1 As Global.System.Data.DataColumn
        
        Private columnTemperaturePoint2 As Global.System.Data.DataColumn
        
        Private columnTemperaturePoint3 As Global.System.Data.DataColumn
        
        Private columnTemperaturePoint4 As Global.System.Data.DataColumn
        
        Private columnTemperaturePoint5 As Global.System.Data.DataColumn
        
        Private columnTemperaturePoint6 As Global.System.Data.DataColumn
        
        Private columnTemperaturePoint7 As Global.System.Data.DataColumn
        
        Private columnTemperaturePoint8 As Global.System.Data.DataColumn
        
        Private columnTemperaturePoint9 As Global.System.Data.DataColumn
        
        Private columnTemperaturePoint10 As Global.System.Data.DataColumn
        
        Private columnNumberOfCompensations As Global.System.Data.DataColumn
        
        Private columnCompensation1Temperature1 As Global.System.Data.DataColumn
        
        Private columnCompensation2Temperature1 As Global.System.Data.DataColumn
        
        Private columnCompensation3Temperature1 As Global.System.Data.DataColumn
        
        Private columnCompensation4Temperature1 As Global.System.Data.DataColumn
        
        Private columnCompensation5Temperature1 As Global.System.Data.DataColumn
        
        Private columnCompensation1Temperature2 As Global.System.Data.DataColumn
        
        Private columnCompensation2Temperature2 As Global.System.Data.DataColumn
        
        Private columnCompensation3Temperature2 As Global.System.Data.DataColumn
        
        Private columnCompensation4Temperature2 As Global.System.Data.DataColumn
        
        Private columnCompensation5Temperature2 As Global.System.Data.DataColumn
        
        Private columnCompensation1Temperature3 As Global.System.Data.DataColumn
        
        Private columnCompensation2Temperature3 As Global.System.Data.DataColumn
        
        Private columnCompensation3Temperature3 As Global.System.Data.DataColumn
        
        Private columnCompensation4Temperature3 As Global.System.Data.DataColumn
        
        Private columnCompensation5Temperature3 As Global.System.Data.DataColumn
        
        Private columnCompensation1Temperature4 As Global.System.Data.DataColumn
        
        Private columnCompensation2Temperature4 As Global.System.Data.DataColumn
        
        Private columnCompensation3Temperature4 As Global.System.Data.DataColumn
        
        Private columnCompensation4Temperature4 As Global.System.Data.DataColumn
        
        Private columnCompensation5Temperature4 As Global.System.Data.DataColumn
        
        Private columnCompensation1Temperature5 As Global.System.Data.DataColumn
        
        Private columnCompensation2Temperature5 As Global.System.Data.DataColumn
        
        Private columnCompensation3Temperature5 As Global.System.Data.DataColumn
        
        Private columnCompensation4Temperature5 As Global.System.Data.DataColumn
        
        Private columnCompensation5Temperature5 As Global.System.Data.DataColumn
        
        Private columnCompensation1Temperature6 As Global.System.Data.DataColumn
        
        Private columnCompensation2Temperature6 As Global.System.Data.DataColumn
        
        Private columnCompensation3Temperature6 As Global.System.Data.DataColumn
        
        Private columnCompensation4Temperature6 As Global.System.Data.DataColumn
        
        Private columnCompensation5Temperature6 As Global.System.Data.DataColumn
        
        Private columnCompensation1Temperature7 As Global.System.Data.DataColumn
        
        Private columnCompensation2Temperature7 As Global.System.Data.DataColumn
        
        Private columnCompensation3Temperature7 As Global.System.Data.DataColumn
        
        Private columnCompensation4Temperature7 As Global.System.Data.DataColumn
        
        Private columnCompensation5Temperature7 As Global.System.Data.DataColumn
        
        Private columnCompensation1Temperature8 As Global.System.Data.DataColumn
        
        Private columnCompensation2Temperature8 As Global.System.Data.DataColumn
        
        Private columnCompensation3Temperature8 As Global.System.Data.DataColumn
        
        Private columnCompensation4Temperature8 As Global.System.Data.DataColumn
        
        Private columnCompensation5Temperature8 As Global.System.Data.DataColumn
        
        Private columnCompensation1Temperature9 As Global.System.Data.DataColumn
        
        Private columnCompensation2Temperature9 As Global.System.Data.DataColumn
        
        Private columnCompensation3Temperature9 As Global.System.Data.DataColumn
        
        Private columnCompensation4Temperature9 As Global.System.Data.DataColumn
        
        Private columnCompensation5Temperature9 As Global.System.Data.DataColumn
        
        Private columnCompensation1Temperature10 As Global.System.Data.DataColumn
        
        Private columnCompensation2Temperature10 As Global.System.Data.DataColumn
        
        Private columnCompensation3Temperature10 As Global.System.Data.DataColumn
        
        Private columnCompensation4Temperature10 As Global.System.Data.DataColumn
        
        Private columnCompensation5Temperature10 As Global.System.Data.DataColumn
        
        Private columnUseIdealGasLaw As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Compensation"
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
        Public ReadOnly Property CompensationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensationID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompensationNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensationName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TableIssueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTableIssue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NumberOfPointsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumberOfPoints
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TemperaturePoint1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemperaturePoint1
            End Get
        End Property
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class ZalrinexLinearisationsProdReleaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CalibrationReportsDataTable
        Inherits Global.System.Data.TypedTableBase(Of CalibrationReportsRow)
        
        Private columnAnalogueNumber As Global.System.Data.DataColumn
        
        Private columnCalType As Global.System.Data.DataColumn
        
        Private columnCalResult As Global.System.Data.DataColumn
        
        Private columnCalDate As Global.System.Data.DataColumn
        
        Private columnSerialNumber As Global.System.Data.DataColumn
        
        Private columnGasType As Global.System.Data.DataColumn
        
        Private columnGasRange As Global.System.Data.DataColumn
        
        Private columnGasUnits As Global.System.Data.DataColumn
        
        Private columnOutputType As Global.System.Data.DataColumn
        
        Private columnAnalogueLowOutput As Global.System.Data.DataColumn
        
        Private columnAnalogueHighOutput As Global.System.Data.DataColumn
        
        Private columnAnalogueZeroTrim As Global.System.Data.DataColumn
        
        Private columnAnalogueCheckLow As Global.System.Data.DataColumn
        
        Private columnAnalogueCheckHigh As Global.System.Data.DataColumn
        
        Private columnCalibrationLevel As Global.System.Data.DataColumn
        
        Private columnNextCalDue As Global.System.Data.DataColumn
        
        Private columnPreGasCheck As Global.System.Data.DataColumn
        
        Private columnPostGasCheck As Global.System.Data.DataColumn
        
        Private columnAmbientTemperature As Global.System.Data.DataColumn
        
        Private columnOwnerName As Global.System.Data.DataColumn
        
        Private columnOwnerAddress1 As Global.System.Data.DataColumn
        
        Private columnOwnerAddress2 As Global.System.Data.DataColumn
        
        Private columnOwnerAddress3 As Global.System.Data.DataColumn
        
        Private columnOwnerPostCode As Global.System.Data.DataColumn
        
        Private columnOwnerCountry As Global.System.Data.DataColumn
        
        Private columnOwnerTel As Global.System.Data.DataColumn
        
        Private columnOwnerFax As Global.System.Data.DataColumn
        
        Private columnOwnerEMail As Global.System.Data.DataColumn
        
        Private columnCertificateNumber As Global.System.Data.DataColumn
        
        Private columnOwnerLogo As Global.System.Data.DataColumn
        
        Private columnCylinderLotNumber As Global.System.Data.DataColumn
        
        Private columnCylinderExpiryDate As Global.System.Data.DataColumn
        
        Private columnCylinderGasType As Global.System.Data.DataColumn
        
        Private columnCylinderConcentration As Global.System.Data.DataColumn
        
        Private columnConformityHeader As Global.System.Data.DataColumn
        
        Private columnConformityLine1 As Global.System.Data.DataColumn
        
        Private columnConformityLine2 As Global.System.Data.DataColumn
        
        Private columnConformityLine3 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAnalogueNumber = New Global.System.Data.DataColumn("AnalogueNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnalogueNumber)
            Me.columnCalType = New Global.System.Data.DataColumn("CalType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalType)
            Me.columnCalResult = New Global.System.Data.DataColumn("CalResult", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalResult)
            Me.columnCalDate = New Global.System.Data.DataColumn("CalDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalDate)
            Me.columnSerialNumber = New Global.System.Data.DataColumn("SerialNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerialNumber)
            Me.columnGasType = New Global.System.Data.DataColumn("GasType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGasType)
            Me.columnGasRange = New Global.System.Data.DataColumn("GasRange", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGasRange)
            Me.columnGasUnits = New Global.System.Data.DataColumn("GasUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGasUnits)
            Me.columnOutputType = New Global.System.Data.DataColumn("OutputType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutputType)
            Me.columnAnalogueLowOutput = New Global.System.Data.DataColumn("AnalogueLowOutput", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnalogueLowOutput)
            Me.columnAnalogueHighOutput = New Global.System.Data.DataColumn("AnalogueHighOutput", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnalogueHighOutput)
            Me.columnAnalogueZeroTrim = New Global.System.Data.DataColumn("AnalogueZeroTrim", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnalogueZeroTrim)
            Me.columnAnalogueCheckLow = New Global.System.Data.DataColumn("AnalogueCheckLow", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnalogueCheckLow)
            Me.columnAnalogueCheckHigh = New Global.System.Data.DataColumn("AnalogueCheckHigh", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnalogueCheckHigh)
            Me.columnCalibrationLevel = New Global.System.Data.DataColumn("CalibrationLevel", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalibrationLevel)
            Me.columnNextCalDue = New Global.System.Data.DataColumn("NextCalDue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNextCalDue)
            Me.columnPreGasCheck = New Global.System.Data.DataColumn("PreGasCheck", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreGasCheck)
            Me.columnPostGasCheck = New Global.System.Data.DataColumn("PostGasCheck", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostGasCheck)
            Me.columnAmbientTemperature = New Global.System.Data.DataColumn("AmbientTemperature", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmbientTemperature)
            Me.columnOwnerName = New Global.System.Data.DataColumn("OwnerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerName)
            Me.columnOwnerAddress1 = New Global.System.Data.DataColumn("OwnerAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerAddress1)
            Me.columnOwnerAddress2 = New Global.System.Data.DataColumn("OwnerAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerAddress2)
            Me.columnOwnerAddress3 = New Global.System.Data.DataColumn("OwnerAddress3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerAddress3)
            Me.columnOwnerPostCode = New Global.System.Data.DataColumn("OwnerPostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerPostCode)
            Me.columnOwnerCountry = New Global.System.Data.DataColumn("OwnerCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerCountry)
            Me.columnOwnerTel = New Global.System.Data.DataColumn("OwnerTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerTel)
            Me.columnOwnerFax = New Global.System.Data.DataColumn("OwnerFax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerFax)
            Me.columnOwnerEMail = New Global.System.Data.DataColumn("OwnerEMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerEMail)
            Me.columnCertificateNumber = New Global.System.Data.DataColumn("CertificateNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCertificateNumber)
            Me.columnOwnerLogo = New Global.System.Data.DataColumn("OwnerLogo", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerLogo)
            Me.columnCylinderLotNumber = New Global.System.Data.DataColumn("CylinderLotNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCylinderLotNumber)
            Me.columnCylinderExpiryDate = New Global.System.Data.DataColumn("CylinderExpiryDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCylinderExpiryDate)
            Me.columnCylinderGasType = New Global.System.Data.DataColumn("CylinderGasType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCylinderGasType)
            Me.columnCylinderConcentration = New Global.System.Data.DataColumn("CylinderConcentration", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCylinderConcentration)
            Me.columnConformityHeader = New Global.System.Data.DataColumn("ConformityHeader", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConformityHeader)
            Me.columnConformityLine1 = New Global.System.Data.DataColumn("ConformityLine1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConformityLine1)
            Me.columnConformityLine2 = New Global.System.Data.DataColumn("ConformityLine2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConformityLine2)
            Me.columnConformityLine3 = New Global.System.Data.DataColumn("ConformityLine3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConformityLine3)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAnalogueNumber}, true))
            Me.columnAnalogueNumber.AutoIncrement = true
            Me.columnAnalogueNumber.AutoIncrementSeed = -1
            Me.columnAnalogueNumber.AutoIncrementStep = -1
            Me.columnAnalogueNumber.AllowDBNull = false
            Me.columnAnalogueNumber.Unique = true
            Me.columnCalResult.MaxLength = 4
            Me.columnCalDate.MaxLength = 50
            Me.columnSerialNumber.MaxLength = 16
            Me.columnGasType.MaxLength = 50
            Me.columnGasUnits.MaxLength = 50
            Me.columnOutputType.MaxLength = 3
            Me.columnNextCalDue.MaxLength = 50
            Me.columnOwnerName.MaxLength = 250
            Me.columnOwnerAddress1.MaxLength = 250
            Me.columnOwnerAddress2.MaxLength = 250
            Me.columnOwnerAddress3.MaxLength = 250
            Me.columnOwnerPostCode.MaxLength = 20
            Me.columnOwnerCountry.MaxLength = 50
            Me.columnOwnerTel.MaxLength = 50
            Me.columnOwnerFax.MaxLength = 50
            Me.columnOwnerEMail.MaxLength = 50
            Me.columnCertificateNumber.MaxLength = 10
            Me.columnCylinderLotNumber.MaxLength = 20
            Me.columnCylinderExpiryDate.MaxLength = 20
            Me.columnCylinderGasType.MaxLength = 4
            Me.columnCylinderConcentration.MaxLength = 10
            Me.columnConformityHeader.MaxLength = 254
            Me.columnConformityLine1.MaxLength = 254
            Me.columnConformityLine2.MaxLength = 254
            Me.columnConformityLine3.MaxLength = 254
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewCalibrationReportsRow() As CalibrationReportsRow
            Return CType(Me.NewRow,CalibrationReportsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CalibrationReportsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CalibrationReportsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CalibrationReportsRowChangedEvent) Is Nothing) Then
                RaiseEvent CalibrationReportsRowChanged(Me, New CalibrationReportsRowChangeEvent(CType(e.Row,CalibrationReportsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CalibrationReportsRowChangingEvent) Is Nothing) Then
                RaiseEvent CalibrationReportsRowChanging(Me, New CalibrationReportsRowChangeEvent(CType(e.Row,CalibrationReportsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CalibrationReportsRowDeletedEvent) Is Nothing) Then
                RaiseEvent CalibrationReportsRowDeleted(Me, New CalibrationReportsRowChangeEvent(CType(e.Row,CalibrationReportsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CalibrationReportsRowDeletingEvent) Is Nothing) Then
                RaiseEvent CalibrationReportsRowDeleting(Me, New CalibrationReportsRowChangeEvent(CType(e.Row,CalibrationReportsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveCalibrationReportsRow(ByVal row As CalibrationReportsRow)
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
            attribute2.FixedValue = "CalibrationReportsDataTable"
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
    Partial Public Class CharacterisationDataTable
        Inherits Global.System.Data.TypedTableBase(Of CharacterisationRow)
        
        Private columnCharacterisationID As Global.System.Data.DataColumn
        
        Private columnCharacterisationName As Global.System.Data.DataColumn
        
        Private columnCharacterisationIssue As Global.System.Data.DataColumn
        
        Private columnModuleType As Global.System.Data.DataColumn
        
        Private columnConfigurationVersion As Global.System.Data.DataColumn
        
        Private columnUniqueModuleType As Global.System.Data.DataColumn
        
        Private columnModuleSubtype As Global.System.Data.DataColumn
        
        Private columnColdstartTime As Global.System.Data.DataColumn
        
        Private columnWarmStartTime As Global.System.Data.DataColumn
        
        Private columnUpdateTime As Global.System.Data.DataColumn
        
        Private columnDampingLevel As Global.System.Data.DataColumn
        
        Private columnTemperatureLowLimit As Global.System.Data.DataColumn
        
        Private columnTemperatureHighLimit As Global.System.Data.DataColumn
        
        Private columnNominalLife As Global.System.Data.DataColumn
        
        Private columnObscurationFaultLevel As Global.System.Data.DataColumn
        
        Private columnZeroFaultLevel As Global.System.Data.DataColumn
        
        Private columnSpanFaultLevel As Global.System.Data.DataColumn
        
        Private columnZeroDisabled As Global.System.Data.DataColumn
        
        Private columnObscurationWarningLevel As Global.System.Data.DataColumn
        
        Private columnDefaultName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Characterisation"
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
        Public ReadOnly Property CharacterisationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCharacterisationID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CharacterisationNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCharacterisationName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CharacterisationIssueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCharacterisationIssue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ModuleTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModuleType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ConfigurationVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConfigurationVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UniqueModuleTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUniqueModuleType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ModuleSubtypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModuleSubtype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ColdstartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColdstartTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WarmStartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWarmStartTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UpdateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpdateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DampingLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDampingLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TemperatureLowLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemperatureLowLimit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TemperatureHighLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemperatureHighLimit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NominalLifeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNominalLife
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ObscurationFaultLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObscurationFaultLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeroFaultLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeroFaultLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SpanFaultLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpanFaultLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeroDisabledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeroDisabled
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ObscurationWarningLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObscurationWarningLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DefaultNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultName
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CharacterisationRow
            Get
                Return CType(Me.Rows(index),CharacterisationRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CharacterisationRowChanging As CharacterisationRowChangeEventHandler
        
    End Class
    
End Class

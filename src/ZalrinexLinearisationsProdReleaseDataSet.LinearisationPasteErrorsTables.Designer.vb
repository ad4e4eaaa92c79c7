Option Strict Off
Option Explicit On

Partial Public Class ZalrinexLinearisationsProdReleaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LinearisationDataTable
        Inherits Global.System.Data.TypedTableBase(Of LinearisationRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLinearisationID = MyBase.Columns("LinearisationID")
            Me.columnLinearisationName = MyBase.Columns("LinearisationName")
            Me.columnLinearisationIssue = MyBase.Columns("LinearisationIssue")
            Me.columnIdentifyingUnits = MyBase.Columns("IdentifyingUnits")
            Me.columnRange = MyBase.Columns("Range")
            Me.columnIdentifyingVersion = MyBase.Columns("IdentifyingVersion")
            Me.columnIdealGain = MyBase.Columns("IdealGain")
            Me.columnProdCalLowerLimit = MyBase.Columns("ProdCalLowerLimit")
            Me.columnProdCalUpperLimit = MyBase.Columns("ProdCalUpperLimit")
            Me.columnFieldCalLowerLimit = MyBase.Columns("FieldCalLowerLimit")
            Me.columnFieldCalUpperLimit = MyBase.Columns("FieldCalUpperLimit")
            Me.columnZeroShiftFraction = MyBase.Columns("ZeroShiftFraction")
            Me.columnDefaultCalLevel = MyBase.Columns("DefaultCalLevel")
            Me.columnNumberOfLinearizationPoints = MyBase.Columns("NumberOfLinearizationPoints")
            Me.columnApparentGasPoint1 = MyBase.Columns("ApparentGasPoint1")
            Me.columnApparentGasPoint2 = MyBase.Columns("ApparentGasPoint2")
            Me.columnApparentGasPoint3 = MyBase.Columns("ApparentGasPoint3")
            Me.columnApparentGasPoint4 = MyBase.Columns("ApparentGasPoint4")
            Me.columnApparentGasPoint5 = MyBase.Columns("ApparentGasPoint5")
            Me.columnApparentGasPoint6 = MyBase.Columns("ApparentGasPoint6")
            Me.columnApparentGasPoint7 = MyBase.Columns("ApparentGasPoint7")
            Me.columnApparentGasPoint8 = MyBase.Columns("ApparentGasPoint8")
            Me.columnApparentGasPoint9 = MyBase.Columns("ApparentGasPoint9")
            Me.columnApparentGasPoint10 = MyBase.Columns("ApparentGasPoint10")
            Me.columnApparentGasPoint11 = MyBase.Columns("ApparentGasPoint11")
            Me.columnApparentGasPoint12 = MyBase.Columns("ApparentGasPoint12")
            Me.columnApparentGasPoint13 = MyBase.Columns("ApparentGasPoint13")
            Me.columnApparentGasPoint14 = MyBase.Columns("ApparentGasPoint14")
            Me.columnApparentGasPoint15 = MyBase.Columns("ApparentGasPoint15")
            Me.columnApparentGasPoint16 = MyBase.Columns("ApparentGasPoint16")
            Me.columnApparentGasPoint17 = MyBase.Columns("ApparentGasPoint17")
            Me.columnApparentGasPoint18 = MyBase.Columns("ApparentGasPoint18")
            Me.columnApparentGasPoint19 = MyBase.Columns("ApparentGasPoint19")
            Me.columnApparentGasPoint20 = MyBase.Columns("ApparentGasPoint20")
            Me.columnActualGasPoint1 = MyBase.Columns("ActualGasPoint1")
            Me.columnActualGasPoint2 = MyBase.Columns("ActualGasPoint2")
            Me.columnActualGasPoint3 = MyBase.Columns("ActualGasPoint3")
            Me.columnActualGasPoint4 = MyBase.Columns("ActualGasPoint4")
            Me.columnActualGasPoint5 = MyBase.Columns("ActualGasPoint5")
            Me.columnActualGasPoint6 = MyBase.Columns("ActualGasPoint6")
            Me.columnActualGasPoint7 = MyBase.Columns("ActualGasPoint7")
            Me.columnActualGasPoint8 = MyBase.Columns("ActualGasPoint8")
            Me.columnActualGasPoint9 = MyBase.Columns("ActualGasPoint9")
            Me.columnActualGasPoint10 = MyBase.Columns("ActualGasPoint10")
            Me.columnActualGasPoint11 = MyBase.Columns("ActualGasPoint11")
            Me.columnActualGasPoint12 = MyBase.Columns("ActualGasPoint12")
            Me.columnActualGasPoint13 = MyBase.Columns("ActualGasPoint13")
            Me.columnActualGasPoint14 = MyBase.Columns("ActualGasPoint14")
            Me.columnActualGasPoint15 = MyBase.Columns("ActualGasPoint15")
            Me.columnActualGasPoint16 = MyBase.Columns("ActualGasPoint16")
            Me.columnActualGasPoint17 = MyBase.Columns("ActualGasPoint17")
            Me.columnActualGasPoint18 = MyBase.Columns("ActualGasPoint18")
            Me.columnActualGasPoint19 = MyBase.Columns("ActualGasPoint19")
            Me.columnActualGasPoint20 = MyBase.Columns("ActualGasPoint20")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnLinearisationID = New Global.System.Data.DataColumn("LinearisationID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinearisationID)
            Me.columnLinearisationName = New Global.System.Data.DataColumn("LinearisationName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinearisationName)
            Me.columnLinearisationIssue = New Global.System.Data.DataColumn("LinearisationIssue", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinearisationIssue)
            Me.columnIdentifyingUnits = New Global.System.Data.DataColumn("IdentifyingUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdentifyingUnits)
            Me.columnRange = New Global.System.Data.DataColumn("Range", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRange)
            Me.columnIdentifyingVersion = New Global.System.Data.DataColumn("IdentifyingVersion", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdentifyingVersion)
            Me.columnIdealGain = New Global.System.Data.DataColumn("IdealGain", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdealGain)
            Me.columnProdCalLowerLimit = New Global.System.Data.DataColumn("ProdCalLowerLimit", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdCalLowerLimit)
            Me.columnProdCalUpperLimit = New Global.System.Data.DataColumn("ProdCalUpperLimit", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdCalUpperLimit)
            Me.columnFieldCalLowerLimit = New Global.System.Data.DataColumn("FieldCalLowerLimit", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFieldCalLowerLimit)
            Me.columnFieldCalUpperLimit = New Global.System.Data.DataColumn("FieldCalUpperLimit", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFieldCalUpperLimit)
            Me.columnZeroShiftFraction = New Global.System.Data.DataColumn("ZeroShiftFraction", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeroShiftFraction)
            Me.columnDefaultCalLevel = New Global.System.Data.DataColumn("DefaultCalLevel", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultCalLevel)
            Me.columnNumberOfLinearizationPoints = New Global.System.Data.DataColumn("NumberOfLinearizationPoints", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumberOfLinearizationPoints)
            Me.columnApparentGasPoint1 = New Global.System.Data.DataColumn("ApparentGasPoint1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApparentGasPoint1)
            Me.columnApparentGasPoint2 = New Global.System.Data.DataColumn("ApparentGasPoint2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApparentGasPoint2)
            Me.columnApparentGasPoint3 = New Global.System.Data.DataColumn("ApparentGasPoint3", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApparentGasPoint3)
            Me.columnApparentGasPoint4 = New Global.System.Data.DataColumn("ApparentGasPoint4", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApparentGasPoint4)
            Me.columnApparentGasPoint5 = New Global.System.Data.DataColumn("ApparentGasPoint5", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApparentGasPoint5)
            Me.columnApparentGasPoint6 = New Global.System.Data.DataColumn("ApparentGasPoint6", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApparentGasPoint6)
            Me.columnApparentGasPoint7 = New Global.System.Data.DataColumn("ApparentGasPoint7", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApparentGasPoint7)
            Me.columnApparentGasPoint8 = New Global.System.Data.DataColumn("ApparentGasPoint8", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApparentGasPoint8)
            Me.columnApparentGasPoint9 = New Global.System.Data.DataColumn("ApparentGasPoint9", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApparentGasPoint9)
            Me.columnApparentGasPoint10 = New Global.System.Data.DataColumn("ApparentGasPoint10", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApparentGasPoint10)
            Me.columnApparentGasPoint11 = New Global.System.Data.DataColumn("ApparentGasPoint11", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApparentGasPoint11)
            Me.columnApparentGasPoint12 = New Global.System.Data.DataColumn("ApparentGasPoint12", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApparentGasPoint12)
            Me.columnApparentGasPoint13 = New Global.System.Data.DataColumn("ApparentGasPoint13", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApparentGasPoint13)
            Me.columnApparentGasPoint14 = New Global.System.Data.DataColumn("ApparentGasPoint14", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApparentGasPoint14)
            Me.columnApparentGasPoint15 = New Global.System.Data.DataColumn("ApparentGasPoint15", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApparentGasPoint15)
            Me.columnApparentGasPoint16 = New Global.System.Data.DataColumn("ApparentGasPoint16", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApparentGasPoint16)
            Me.columnApparentGasPoint17 = New Global.System.Data.DataColumn("ApparentGasPoint17", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApparentGasPoint17)
            Me.columnApparentGasPoint18 = New Global.System.Data.DataColumn("ApparentGasPoint18", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApparentGasPoint18)
            Me.columnApparentGasPoint19 = New Global.System.Data.DataColumn("ApparentGasPoint19", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApparentGasPoint19)
            Me.columnApparentGasPoint20 = New Global.System.Data.DataColumn("ApparentGasPoint20", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApparentGasPoint20)
            Me.columnActualGasPoint1 = New Global.System.Data.DataColumn("ActualGasPoint1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActualGasPoint1)
            Me.columnActualGasPoint2 = New Global.System.Data.DataColumn("ActualGasPoint2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActualGasPoint2)
            Me.columnActualGasPoint3 = New Global.System.Data.DataColumn("ActualGasPoint3", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActualGasPoint3)
            Me.columnActualGasPoint4 = New Global.System.Data.DataColumn("ActualGasPoint4", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActualGasPoint4)
            Me.columnActualGasPoint5 = New Global.System.Data.DataColumn("ActualGasPoint5", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActualGasPoint5)
            Me.columnActualGasPoint6 = New Global.System.Data.DataColumn("ActualGasPoint6", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActualGasPoint6)
            Me.columnActualGasPoint7 = New Global.System.Data.DataColumn("ActualGasPoint7", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActualGasPoint7)
            Me.columnActualGasPoint8 = New Global.System.Data.DataColumn("ActualGasPoint8", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActualGasPoint8)
            Me.columnActualGasPoint9 = New Global.System.Data.DataColumn("ActualGasPoint9", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActualGasPoint9)
            Me.columnActualGasPoint10 = New Global.System.Data.DataColumn("ActualGasPoint10", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActualGasPoint10)
            Me.columnActualGasPoint11 = New Global.System.Data.DataColumn("ActualGasPoint11", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActualGasPoint11)
            Me.columnActualGasPoint12 = New Global.System.Data.DataColumn("ActualGasPoint12", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActualGasPoint12)
            Me.columnActualGasPoint13 = New Global.System.Data.DataColumn("ActualGasPoint13", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActualGasPoint13)
            Me.columnActualGasPoint14 = New Global.System.Data.DataColumn("ActualGasPoint14", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActualGasPoint14)
            Me.columnActualGasPoint15 = New Global.System.Data.DataColumn("ActualGasPoint15", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActualGasPoint15)
            Me.columnActualGasPoint16 = New Global.System.Data.DataColumn("ActualGasPoint16", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActualGasPoint16)
            Me.columnActualGasPoint17 = New Global.System.Data.DataColumn("ActualGasPoint17", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActualGasPoint17)
            Me.columnActualGasPoint18 = New Global.System.Data.DataColumn("ActualGasPoint18", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActualGasPoint18)
            Me.columnActualGasPoint19 = New Global.System.Data.DataColumn("ActualGasPoint19", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActualGasPoint19)
            Me.columnActualGasPoint20 = New Global.System.Data.DataColumn("ActualGasPoint20", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActualGasPoint20)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLinearisationID}, true))
            Me.columnLinearisationID.AutoIncrement = true
            Me.columnLinearisationID.AutoIncrementSeed = -1
            Me.columnLinearisationID.AutoIncrementStep = -1
            Me.columnLinearisationID.AllowDBNull = false
            Me.columnLinearisationID.Unique = true
            Me.columnLinearisationName.MaxLength = 254
            Me.columnIdentifyingUnits.MaxLength = 6
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewLinearisationRow() As LinearisationRow
            Return CType(Me.NewRow,LinearisationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LinearisationRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LinearisationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.LinearisationRowChangedEvent) Is Nothing) Then
                RaiseEvent LinearisationRowChanged(Me, New LinearisationRowChangeEvent(CType(e.Row,LinearisationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.LinearisationRowChangingEvent) Is Nothing) Then
                RaiseEvent LinearisationRowChanging(Me, New LinearisationRowChangeEvent(CType(e.Row,LinearisationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.LinearisationRowDeletedEvent) Is Nothing) Then
                RaiseEvent LinearisationRowDeleted(Me, New LinearisationRowChangeEvent(CType(e.Row,LinearisationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.LinearisationRowDeletingEvent) Is Nothing) Then
                RaiseEvent LinearisationRowDeleting(Me, New LinearisationRowChangeEvent(CType(e.Row,LinearisationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveLinearisationRow(ByVal row As LinearisationRow)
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
            attribute2.FixedValue = "LinearisationDataTable"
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
    Partial Public Class Paste_ErrorsDataTable
        Inherits Global.System.Data.TypedTableBase(Of Paste_ErrorsRow)
        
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
            Me.TableName = "Paste Errors"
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Paste_ErrorsRowChanging As Paste_ErrorsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Paste_ErrorsRowChanged As Paste_ErrorsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Paste_ErrorsRowDeleting As Paste_ErrorsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Paste_ErrorsRowDeleted As Paste_ErrorsRowChangeEventHandler
        
    End Class
    
End Class

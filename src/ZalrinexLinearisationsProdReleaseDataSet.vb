' Declares part of a typed DataSet with two nested table classes. CompensationDataTable here only
' supplies an XML schema hook: it describes the table as a complex type and makes sure the whole
' dataset schema is registered in the caller's schema set. DefaultHostDataDataTable holds sixteen
' columns. InitClass creates those columns and their limits at construction, and InitVars re-binds
' the cached column fields after cloning or deserialization. The typed accessors, row factory
' overrides and change events all read those fields, and rows created through NewRow come back as
' DefaultHostDataRow via NewRowFromBuilder.
Option Strict Off
Option Explicit On

Partial Public Class ZalrinexLinearisationsProdReleaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CompensationDataTable
        Inherits Global.System.Data.TypedTableBase(Of CompensationRow)
        
        ''' <summary>
        ''' Builds the complex type that XML serialization uses for this table and registers the
        ''' dataset schema in xs unless an equal copy is already there. The type allows any number
        ''' of elements from the XML Schema namespace, followed by at least one element from the
        ''' diffgram namespace. It carries fixed attributes naming the dataset namespace and the
        ''' table type, so a reader can rebuild the right typed table. The same type object is
        ''' returned on every path; only whether xs gains a schema differs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset instance is created only to read its Namespace and its serializable
            ' schema; no data is loaded into it.
            Dim ds As ZalrinexLinearisationsProdReleaseDataSet = New ZalrinexLinearisationsProdReleaseDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the schema part be absent or
            ' repeated without limit; Lax means matching elements are validated only if a
            ' definition for them is known.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The diffgram element must appear at least once (MinOccurs 1), so the serialized
            ' table always carries its row data block after any schema elements.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' FixedValue ties the attribute to the dataset's own namespace, so an instance
            ' document that carries a different value fails validation against this type.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "CompensationDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The whole dataset schema is produced here, not just this table's part, because the
            ' table type refers to the dataset's target namespace.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs already holds schemas for this target namespace, each one is serialized and
            ' compared with the dataset schema. A match means nothing is added, which keeps
            ' repeated calls from registering the same schema twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' s1 is written once and reused as the reference bytes for every candidate
                    ' schema in the loop.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' SetLength(0) empties s2 before each candidate is written, so bytes from
                        ' an earlier, longer candidate cannot linger and distort the length check.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths are skipped without reading any bytes. For
                        ' example, a 1200-byte s1 against a 1180-byte s2 moves straight to the
                        ' next candidate.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads one byte from each stream per pass and stops at the first
                            ' unequal pair or when s1 runs out; the loop body is empty because the
                            ' reads inside the condition do all the work.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is taken as a match: the method returns at
                            ' once and leaves xs unchanged.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams on every exit, including the
                    ' early Return inside the loop and any exception from writing a schema.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs had no schema for the namespace or when no candidate compared equal;
            ' the dataset schema is then added and the same type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DefaultHostDataDataTable
        Inherits Global.System.Data.TypedTableBase(Of DefaultHostDataRow)
        
        ''' <summary>
        ''' Cached references to this table's columns. InitClass fills them when it creates the
        ''' columns, and InitVars fills them again by name whenever the column objects are replaced,
        ''' as after Clone or deserialization.
        ''' </summary>
        Private columnid As Global.System.Data.DataColumn
        
        Private columnOutputType As Global.System.Data.DataColumn
        
        Private columnStartUpInhibitLevel As Global.System.Data.DataColumn
        
        Private columnOperationalInhibitLevel As Global.System.Data.DataColumn
        
        Private columnErrorLevel As Global.System.Data.DataColumn
        
        Private columnWarningLevel As Global.System.Data.DataColumn
        
        Private columnFSD As Global.System.Data.DataColumn
        
        Private columnOutputLimitLower As Global.System.Data.DataColumn
        
        Private columnOutputLimitUpper As Global.System.Data.DataColumn
        
        Private columnOutputHoldTimeOut As Global.System.Data.DataColumn
        
        Private columnIDString As Global.System.Data.DataColumn
        
        Private columnModBusAddress As Global.System.Data.DataColumn
        
        Private columnBaudRate As Global.System.Data.DataColumn
        
        Private columnParity As Global.System.Data.DataColumn
        
        Private columnMsgTurnAroundDelay As Global.System.Data.DataColumn
        
        Private columnObscurationWarningOutputThreshold As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            ' BeginInit and EndInit bracket InitClass, so the column setup runs as a single
            ' initialization step on the new table.
            MyBase.New
            Me.TableName = "DefaultHostData"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source overrides its
            ' dataset's value; otherwise this table keeps the value it inherits from its own
            ' dataset.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, so two CultureInfo objects for the same
            ' culture count as equal and nothing is copied.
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
            ' The base deserialization constructor restores the columns from info; InitVars then
            ' points the cached fields at those restored columns. InitClass is not called here,
            ' because the columns already exist and adding them again would fail on duplicate
            ' names.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the cached field, so the value can be Nothing if InitVars found no
                ' column named id after a clone or deserialization.
                Return Me.columnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OutputTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutputType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StartUpInhibitLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartUpInhibitLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OperationalInhibitLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOperationalInhibitLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ErrorLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnErrorLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WarningLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWarningLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FSDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFSD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OutputLimitLowerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutputLimitLower
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OutputLimitUpperColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutputLimitUpper
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OutputHoldTimeOutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutputHoldTimeOut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDStringColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDString
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ModBusAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModBusAddress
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
        Public ReadOnly Property MsgTurnAroundDelayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMsgTurnAroundDelay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ObscurationWarningOutputThresholdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObscurationWarningOutputThreshold
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Mirrors Rows.Count; Browsable(false) keeps it out of designer property grids.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As DefaultHostDataRow
            Get
                ' The cast succeeds for rows created through this table's NewRow, because
                ' NewRowFromBuilder builds DefaultHostDataRow instances; an index outside 0 to
                ' Count - 1 throws from the Rows indexer.
                Return CType(Me.Rows(index),DefaultHostDataRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DefaultHostDataRowChanging As DefaultHostDataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DefaultHostDataRowChanged As DefaultHostDataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DefaultHostDataRowDeleting As DefaultHostDataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DefaultHostDataRowDeleted As DefaultHostDataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDefaultHostDataRow(ByVal row As DefaultHostDataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDefaultHostDataRow(ByVal OutputType As String, ByVal StartUpInhibitLevel As String, ByVal OperationalInhibitLevel As String, ByVal ErrorLevel As String, ByVal WarningLevel As String, ByVal FSD As String, ByVal OutputLimitLower As String, ByVal OutputLimitUpper As String, ByVal OutputHoldTimeOut As String, ByVal IDString As String, ByVal ModBusAddress As String, ByVal BaudRate As String, ByVal Parity As String, ByVal MsgTurnAroundDelay As String, ByVal ObscurationWarningOutputThreshold As Single) As DefaultHostDataRow
            Dim rowDefaultHostDataRow As DefaultHostDataRow = CType(Me.NewRow,DefaultHostDataRow)
            ' The array order must match the column order set up in InitClass, index 0 for id
            ' through index 15 for ObscurationWarningOutputThreshold, because ItemArray assigns
            ' values by position.
            Dim columnValuesArray() As Object = New Object() {Nothing, OutputType, StartUpInhibitLevel, OperationalInhibitLevel, ErrorLevel, WarningLevel, FSD, OutputLimitLower, OutputLimitUpper, OutputHoldTimeOut, IDString, ModBusAddress, BaudRate, Parity, MsgTurnAroundDelay, ObscurationWarningOutputThreshold}
            rowDefaultHostDataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDefaultHostDataRow)
            Return rowDefaultHostDataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the structure into a new instance obtained from
            ' CreateInstance. InitVars then re-binds the cached fields by name, so the typed
            ' accessors on the clone return the clone's columns.
            Dim cln As DefaultHostDataDataTable = CType(MyBase.Clone,DefaultHostDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Returning the typed class means the base class produces DefaultHostDataDataTable
            ' objects for clones and copies, not plain DataTable objects.
            Return New DefaultHostDataDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by column name, and the collection indexer returns Nothing for a name
            ' it does not hold. Renaming a column in InitClass without updating the matching line
            ' here leaves that field empty after a clone or deserialization.
            Me.columnid = MyBase.Columns("id")
            Me.columnOutputType = MyBase.Columns("OutputType")
            Me.columnStartUpInhibitLevel = MyBase.Columns("StartUpInhibitLevel")
            Me.columnOperationalInhibitLevel = MyBase.Columns("OperationalInhibitLevel")
            Me.columnErrorLevel = MyBase.Columns("ErrorLevel")
            Me.columnWarningLevel = MyBase.Columns("WarningLevel")
            Me.columnFSD = MyBase.Columns("FSD")
            Me.columnOutputLimitLower = MyBase.Columns("OutputLimitLower")
            Me.columnOutputLimitUpper = MyBase.Columns("OutputLimitUpper")
            Me.columnOutputHoldTimeOut = MyBase.Columns("OutputHoldTimeOut")
            Me.columnIDString = MyBase.Columns("IDString")
            Me.columnModBusAddress = MyBase.Columns("ModBusAddress")
            Me.columnBaudRate = MyBase.Columns("BaudRate")
            Me.columnParity = MyBase.Columns("Parity")
            Me.columnMsgTurnAroundDelay = MyBase.Columns("MsgTurnAroundDelay")
            Me.columnObscurationWarningOutputThreshold = MyBase.Columns("ObscurationWarningOutputThreshold")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in a fixed order that defines each value's position in ItemArray.
            ' AddDefaultHostDataRow depends on this order, so inserting or moving a column here
            ' requires the same change in its value array.
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnOutputType = New Global.System.Data.DataColumn("OutputType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutputType)
            Me.columnStartUpInhibitLevel = New Global.System.Data.DataColumn("StartUpInhibitLevel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartUpInhibitLevel)
            Me.columnOperationalInhibitLevel = New Global.System.Data.DataColumn("OperationalInhibitLevel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOperationalInhibitLevel)
            Me.columnErrorLevel = New Global.System.Data.DataColumn("ErrorLevel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErrorLevel)
            Me.columnWarningLevel = New Global.System.Data.DataColumn("WarningLevel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWarningLevel)
            Me.columnFSD = New Global.System.Data.DataColumn("FSD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFSD)
            Me.columnOutputLimitLower = New Global.System.Data.DataColumn("OutputLimitLower", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutputLimitLower)
            Me.columnOutputLimitUpper = New Global.System.Data.DataColumn("OutputLimitUpper", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutputLimitUpper)
            Me.columnOutputHoldTimeOut = New Global.System.Data.DataColumn("OutputHoldTimeOut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutputHoldTimeOut)
            Me.columnIDString = New Global.System.Data.DataColumn("IDString", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDString)
            Me.columnModBusAddress = New Global.System.Data.DataColumn("ModBusAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModBusAddress)
            Me.columnBaudRate = New Global.System.Data.DataColumn("BaudRate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaudRate)
            Me.columnParity = New Global.System.Data.DataColumn("Parity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParity)
            Me.columnMsgTurnAroundDelay = New Global.System.Data.DataColumn("MsgTurnAroundDelay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMsgTurnAroundDelay)
            ' ObscurationWarningOutputThreshold is the only Single column; every other column
            ' except the Integer id holds a String.
            Me.columnObscurationWarningOutputThreshold = New Global.System.Data.DataColumn("ObscurationWarningOutputThreshold", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObscurationWarningOutputThreshold)
            ' A seed of -1 and a step of -1 number new rows -1, -2, -3 and so on, so ids assigned
            ' in this table are always negative.
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            ' MaxLength 50 on every String column makes the table reject longer values with an
            ' exception when they are assigned, rather than truncating them; the Single column
            ' needs no such limit.
            Me.columnOutputType.MaxLength = 50
            Me.columnStartUpInhibitLevel.MaxLength = 50
            Me.columnOperationalInhibitLevel.MaxLength = 50
            Me.columnErrorLevel.MaxLength = 50
            Me.columnWarningLevel.MaxLength = 50
            Me.columnFSD.MaxLength = 50
            Me.columnOutputLimitLower.MaxLength = 50
            Me.columnOutputLimitUpper.MaxLength = 50
            Me.columnOutputHoldTimeOut.MaxLength = 50
            Me.columnIDString.MaxLength = 50
            Me.columnModBusAddress.MaxLength = 50
            Me.columnBaudRate.MaxLength = 50
            Me.columnParity.MaxLength = 50
            Me.columnMsgTurnAroundDelay.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDefaultHostDataRow() As DefaultHostDataRow
            ' NewRow returns a detached row carrying the column defaults and a fresh
            ' auto-increment id; it joins the table only when it is passed to
            ' AddDefaultHostDataRow or Rows.Add.
            Return CType(Me.NewRow,DefaultHostDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base class calls this whenever it needs a row object, which is why NewRow can be
            ' cast to DefaultHostDataRow.
            Return New DefaultHostDataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base class the concrete row type, so typed arrays and row construction use
            ' DefaultHostDataRow.
            Return GetType(DefaultHostDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handling runs first so its RowChanged subscribers are notified before the
            ' typed event. The typed event is raised only when a handler is attached, which skips
            ' creating the event argument when nobody listens.
            MyBase.OnRowChanged(e)
            If (Not (Me.DefaultHostDataRowChangedEvent) Is Nothing) Then
                RaiseEvent DefaultHostDataRowChanged(Me, New DefaultHostDataRowChangeEvent(CType(e.Row,DefaultHostDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same order as OnRowChanged: the base RowChanging notification, then the typed event,
            ' and only if a handler is attached. An exception thrown by a handler here propagates
            ' out of the change that triggered it.
            MyBase.OnRowChanging(e)
            If (Not (Me.DefaultHostDataRowChangingEvent) Is Nothing) Then
                RaiseEvent DefaultHostDataRowChanging(Me, New DefaultHostDataRowChangeEvent(CType(e.Row,DefaultHostDataRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class

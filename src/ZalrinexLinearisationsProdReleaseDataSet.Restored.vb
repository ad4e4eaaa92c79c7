Option Strict Off
Option Explicit On

' Typed DataSet members that the other pieces of this class need, in the generator's layout.

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ZalrinexLinearisationsProdReleaseDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ZalrinexLinearisationsProdReleaseDataSet
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached typed reference to the CalibrationReports table held in Tables. InitClass fills it
    ''' when a new DataSet is built. InitVars reads it again from Tables after a load or after a
    ''' table is removed, so the CalibrationReports property never searches the collection itself.
    ''' The field is Nothing whenever no table of that name is present.
    ''' </summary>
    Private tableCalibrationReports As CalibrationReportsDataTable
    
    ''' <summary>
    ''' Like the other table fields, this one is only as current as the last InitVars call.
    ''' SchemaChanged refreshes the fields on removals only. Code that adds or replaces a table
    ''' named Characterisation directly in Tables must therefore call InitVars again before using
    ''' the Characterisation property.
    ''' </summary>
    Private tableCharacterisation As CharacterisationDataTable
    
    Private tableCompensation As CompensationDataTable
    
    Private tableDefaultHostData As DefaultHostDataDataTable
    
    Private tableDefaultZalrinex As DefaultZalrinexDataTable
    
    Private tableInstrument As InstrumentDataTable
    
    Private tableLinearisation As LinearisationDataTable
    
    ''' <summary>
    ''' The table behind this field is named "Paste Errors", with a space, which an identifier
    ''' cannot contain. The field and the Paste_Errors property use an underscore, while every
    ''' lookup by name in this class uses the spaced form. Changing one spelling without the other
    ''' leaves this field Nothing after the next InitVars.
    ''' </summary>
    Private tablePaste_Errors As Paste_ErrorsDataTable
    
    ''' <summary>
    ''' Backing value for the SchemaSerializationMode override. IncludeSchema means the schema
    ''' travels together with the serialized data. InitClass assigns the same value again, so a new
    ''' instance starts in this mode either way.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        ' Starts from an empty DataSet. All eight tables come from InitClass below, not from a
        ' schema read at run time.
        MyBase.New
        ' BeginInit and EndInit bracket InitClass, so the DataSet treats the name, namespace,
        ' constraint flag and the eight table additions as a single initialisation.
        Me.BeginInit
        Me.InitClass
        ' One handler serves both the Tables and the Relations collections. It is attached only
        ' after InitClass has added the tables, so those eight additions never reach
        ' SchemaChanged. SchemaChanged would ignore them anyway, because it reacts only to
        ' removals.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' The third argument, False, tells the DataSet base constructor not to build the schema
        ' from the serialized data itself. The branches below decide, from the serialization
        ' format and the schema mode, how the typed tables are rebuilt.
        MyBase.New(info, context, false)
        ' Binary format: the base constructor has already restored the tables, each through its
        ' own serialization constructor, and that constructor runs the table's InitVars.
        ' InitVars(False) therefore only points the table fields at the restored tables, without
        ' binding their columns a second time. The Return skips all the XML schema handling below.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema is stored as XML text under the "XmlSchema" key. Both branches below need it,
        ' so it is read before the mode is checked.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' The mode is read from the serialized data, not from this instance's
        ' SchemaSerializationMode property. With IncludeSchema the schema is first parsed into a
        ' scratch DataSet, so that each known table name can be found and wrapped in its typed
        ' class.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' The scratch DataSet exists only to hold the parsed schema during this constructor.
            ' Its tables are never added here themselves; only typed wrappers built from them are
            ' added.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' Each known table is wrapped only when the parsed schema contains it. For example, if
            ' the schema holds only Instrument and Linearisation, just those two typed tables are
            ' added. After InitVars the other six fields, and their properties, are Nothing.
            If (Not (ds.Tables("CalibrationReports")) Is Nothing) Then
                ' The wrapping constructor copies only the table's name and a few settings, not
                ' its columns. The columns arrive later through the Merge call.
                MyBase.Tables.Add(New CalibrationReportsDataTable(ds.Tables("CalibrationReports")))
            End If
            If (Not (ds.Tables("Characterisation")) Is Nothing) Then
                MyBase.Tables.Add(New CharacterisationDataTable(ds.Tables("Characterisation")))
            End If
            If (Not (ds.Tables("Compensation")) Is Nothing) Then
                MyBase.Tables.Add(New CompensationDataTable(ds.Tables("Compensation")))
            End If
            If (Not (ds.Tables("DefaultHostData")) Is Nothing) Then
                MyBase.Tables.Add(New DefaultHostDataDataTable(ds.Tables("DefaultHostData")))
            End If
            If (Not (ds.Tables("DefaultZalrinex")) Is Nothing) Then
                MyBase.Tables.Add(New DefaultZalrinexDataTable(ds.Tables("DefaultZalrinex")))
            End If
            If (Not (ds.Tables("Instrument")) Is Nothing) Then
                MyBase.Tables.Add(New InstrumentDataTable(ds.Tables("Instrument")))
            End If
            If (Not (ds.Tables("Linearisation")) Is Nothing) Then
                MyBase.Tables.Add(New LinearisationDataTable(ds.Tables("Linearisation")))
            End If
            ' The schema name contains a space, so this check looks up "Paste Errors". A lookup of
            ' "Paste_Errors" would find nothing and leave this table out of the rebuilt DataSet.
            If (Not (ds.Tables("Paste Errors")) Is Nothing) Then
                MyBase.Tables.Add(New Paste_ErrorsDataTable(ds.Tables("Paste Errors")))
            End If
            ' DataSet-level settings are copied from the parsed schema before Merge. The tables
            ' merged next then follow the source's name, prefix, namespace, locale and case rules
            ' rather than the defaults of this new instance.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            ' EnforceConstraints is copied as well, so constraints are checked during the later
            ' data load only when the source had them switched on.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with preserveChanges False and MissingSchemaAction.Add adds to the typed
            ' tables the columns and constraints they still lack, taken from the parsed schema.
            ' Here the scratch DataSet holds only a schema, so the rows come afterwards from
            ' GetSerializationData.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' This must follow Merge. InitVars binds every table's column fields by name, and
            ' before Merge the wrapped tables have no columns, so each column field would end up
            ' Nothing.
            Me.InitVars
        Else
            ' The other mode: the schema text is read straight into this DataSet, with no wrapping
            ' step. The data still follows from GetSerializationData.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Loads the serialized row data in both branches. It runs after the schema steps because
        ' the rows need the columns those steps have just supplied.
        Me.GetSerializationData(info, context)
        ' The removal handlers are attached last, as in the other constructor, so the table
        ' additions made while loading never run SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CalibrationReports() As CalibrationReportsDataTable
        Get
            ' Returns the field that InitClass or InitVars set, not a fresh lookup. After a load
            ' whose schema had no CalibrationReports table it returns Nothing, so code working on
            ' externally loaded data should test the result before use.
            Return Me.tableCalibrationReports
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Characterisation() As CharacterisationDataTable
        Get
            ' Same caching rule as CalibrationReports. The reference stays valid until the table
            ' is removed; then SchemaChanged runs InitVars and this property returns Nothing.
            Return Me.tableCharacterisation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Compensation() As CompensationDataTable
        Get
            Return Me.tableCompensation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DefaultHostData() As DefaultHostDataDataTable
        Get
            Return Me.tableDefaultHostData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DefaultZalrinex() As DefaultZalrinexDataTable
        Get
            Return Me.tableDefaultZalrinex
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Instrument() As InstrumentDataTable
        Get
            ' Returns Nothing rather than throwing when the loaded schema had no Instrument table,
            ' so a missing table shows up only where the result is used.
            Return Me.tableInstrument
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Linearisation() As LinearisationDataTable
        Get
            Return Me.tableLinearisation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Paste_Errors() As Paste_ErrorsDataTable
        Get
            ' Exposes the "Paste Errors" table under a name an identifier can carry. The value is
            ' the same cached field that InitVars fills from the spaced name.
            Return Me.tablePaste_Errors
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            ' Returns the stored mode. The DataSet base reads this property when it serializes, so
            ' a value of ExcludeSchema leaves the schema out of later serialized copies, which the
            ' deserializing constructor then handles in its non-IncludeSchema branch.
            Return Me._schemaSerializationMode
        End Get
        Set
            ' Stores any value as given, without checks. Nothing else in this class reacts to the
            ' change until the next serialization.
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False stops design-time code serialization from writing out the Tables
        ' collection. The constructor always recreates all eight tables through InitClass, so they
        ' do not need to be written.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' The same applies to Relations. InitClass creates none, and the designer is told not to
        ' write any.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' Runs when the DataSet is read as IXmlSerializable. The reader is checked for an inline
        ' schema, and that decides between wrapping the incoming tables and reading directly into
        ' the existing typed ones.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset empties this DataSet first. Removing the old tables raises
            ' Tables.CollectionChanged with Remove, so SchemaChanged runs InitVars, and the table
            ' fields stay Nothing until the new tables are bound at the end of this branch.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' Unlike the constructor's scratch copy, which reads only a schema, this scratch
            ' DataSet reads both the schema and the rows.
            ds.ReadXml(reader)
            ' Only tables present in the incoming XML are re-created. A document without
            ' CalibrationReports leaves that table absent after the reset, and its property
            ' returns Nothing.
            If (Not (ds.Tables("CalibrationReports")) Is Nothing) Then
                MyBase.Tables.Add(New CalibrationReportsDataTable(ds.Tables("CalibrationReports")))
            End If
            If (Not (ds.Tables("Characterisation")) Is Nothing) Then
                MyBase.Tables.Add(New CharacterisationDataTable(ds.Tables("Characterisation")))
            End If
            If (Not (ds.Tables("Compensation")) Is Nothing) Then
                MyBase.Tables.Add(New CompensationDataTable(ds.Tables("Compensation")))
            End If
            If (Not (ds.Tables("DefaultHostData")) Is Nothing) Then
                MyBase.Tables.Add(New DefaultHostDataDataTable(ds.Tables("DefaultHostData")))
            End If
            If (Not (ds.Tables("DefaultZalrinex")) Is Nothing) Then
                MyBase.Tables.Add(New DefaultZalrinexDataTable(ds.Tables("DefaultZalrinex")))
            End If
            If (Not (ds.Tables("Instrument")) Is Nothing) Then
                MyBase.Tables.Add(New InstrumentDataTable(ds.Tables("Instrument")))
            End If
            If (Not (ds.Tables("Linearisation")) Is Nothing) Then
                MyBase.Tables.Add(New LinearisationDataTable(ds.Tables("Linearisation")))
            End If
            If (Not (ds.Tables("Paste Errors")) Is Nothing) Then
                MyBase.Tables.Add(New Paste_ErrorsDataTable(ds.Tables("Paste Errors")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Here Merge brings in the rows together with the columns, because the scratch DataSet
            ' was filled by ReadXml rather than by ReadXmlSchema.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Binds the table and column fields only after Merge has supplied the columns, for the
            ' same reason as in the constructor.
            Me.InitVars
        Else
            ' Without an inline schema, the XML is read directly into this DataSet, whose typed
            ' tables already exist. InitVars then binds the fields to whatever tables the read
            ' leaves in place.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' The schema is written to memory and read back as an XmlSchema object rather than built
        ' by hand, so it always matches the tables and columns that exist at the time of the call.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        ' An encoding of Nothing lets the writer use its default. The bytes are only read back by
        ' the reader below, so no encoding declaration is needed.
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinding is required. After writing, the stream sits at its end, and the reader would
        ' otherwise find no content.
        stream.Position = 0
        ' GetTypedTableSchema calls this to get the DataSet schema that it compares with the
        ' schemas already registered in a schema set.
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' The parameterless form binds the tables and also each table's columns. Only the binary
        ' branch of the deserializing constructor passes False.
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Tables(name) returns Nothing for a name it does not hold, and CType of Nothing stays
        ' Nothing, so an absent table simply leaves the field Nothing. If a table of that name
        ' exists but is a plain DataTable rather than the typed class, this CType throws
        ' InvalidCastException.
        Me.tableCalibrationReports = CType(MyBase.Tables("CalibrationReports"),CalibrationReportsDataTable)
        ' With initTable True, each table that exists also binds its column fields again, so the
        ' column accessors follow columns added by Merge or ReadXml.
        If (initTable = true) Then
            If (Not (Me.tableCalibrationReports) Is Nothing) Then
                Me.tableCalibrationReports.InitVars
            End If
        End If
        Me.tableCharacterisation = CType(MyBase.Tables("Characterisation"),CharacterisationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCharacterisation) Is Nothing) Then
                Me.tableCharacterisation.InitVars
            End If
        End If
        Me.tableCompensation = CType(MyBase.Tables("Compensation"),CompensationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCompensation) Is Nothing) Then
                Me.tableCompensation.InitVars
            End If
        End If
        Me.tableDefaultHostData = CType(MyBase.Tables("DefaultHostData"),DefaultHostDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDefaultHostData) Is Nothing) Then
                Me.tableDefaultHostData.InitVars
            End If
        End If
        Me.tableDefaultZalrinex = CType(MyBase.Tables("DefaultZalrinex"),DefaultZalrinexDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDefaultZalrinex) Is Nothing) Then
                Me.tableDefaultZalrinex.InitVars
            End If
        End If
        ' Every table goes through the same assign-then-check pair. Adding a ninth table needs a
        ' field, a property, an InitClass entry, a pair here and an entry in both wrapping lists,
        ' or one of the load paths will leave it unbound.
        Me.tableInstrument = CType(MyBase.Tables("Instrument"),InstrumentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInstrument) Is Nothing) Then
                Me.tableInstrument.InitVars
            End If
        End If
        Me.tableLinearisation = CType(MyBase.Tables("Linearisation"),LinearisationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLinearisation) Is Nothing) Then
                Me.tableLinearisation.InitVars
            End If
        End If
        ' The lookup uses the spaced name, matching InitClass and both wrapping lists.
        Me.tablePaste_Errors = CType(MyBase.Tables("Paste Errors"),Paste_ErrorsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePaste_Errors) Is Nothing) Then
                Me.tablePaste_Errors.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        ' DataSetName is the root element name when this DataSet is written as XML. It matches the
        ' XmlRoot attribute on the class, so both serializers use the same root.
        Me.DataSetName = "ZalrinexLinearisationsProdReleaseDataSet"
        Me.Prefix = ""
        ' This namespace also becomes the target namespace of the schema that
        ' GetSchemaSerializable returns. GetTypedTableSchema uses that namespace to find existing
        ' copies in a schema set, so changing it changes which copies match.
        Me.Namespace = "http://tempuri.org/ZalrinexLinearisationsProdReleaseDataSet.xsd"
        ' Constraints are enforced from the start. An edit that breaks a constraint on these
        ' tables raises an exception at once, rather than when constraints are next switched on.
        Me.EnforceConstraints = true
        ' This goes through the property override, so it sets the same backing field that was
        ' already initialised to this value.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Tables are created and added in a fixed order, and Tables reports them in that order by
        ' index: index 0 is CalibrationReports and index 7 is "Paste Errors". Each field is
        ' assigned before its Add, so the typed reference and the collection entry are the same
        ' object.
        Me.tableCalibrationReports = New CalibrationReportsDataTable()
        MyBase.Tables.Add(Me.tableCalibrationReports)
        Me.tableCharacterisation = New CharacterisationDataTable()
        MyBase.Tables.Add(Me.tableCharacterisation)
        Me.tableCompensation = New CompensationDataTable()
        MyBase.Tables.Add(Me.tableCompensation)
        Me.tableDefaultHostData = New DefaultHostDataDataTable()
        MyBase.Tables.Add(Me.tableDefaultHostData)
        Me.tableDefaultZalrinex = New DefaultZalrinexDataTable()
        MyBase.Tables.Add(Me.tableDefaultZalrinex)
        Me.tableInstrument = New InstrumentDataTable()
        MyBase.Tables.Add(Me.tableInstrument)
        Me.tableLinearisation = New LinearisationDataTable()
        MyBase.Tables.Add(Me.tableLinearisation)
        Me.tablePaste_Errors = New Paste_ErrorsDataTable()
        MyBase.Tables.Add(Me.tablePaste_Errors)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals rebind the fields. For example, after Tables.Remove("Instrument") this
        ' handler runs InitVars, and the Instrument property returns Nothing instead of the
        ' detached table. An Add does not rebind, so a newly added table is invisible through the
        ' properties until InitVars runs.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Handler type for the typed CalibrationReports row events. Its argument carries a
    ''' CalibrationReportsRow, so subscribers need no cast from DataRow.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub CalibrationReportsRowChangeEventHandler(ByVal sender As Object, ByVal e As CalibrationReportsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub CharacterisationRowChangeEventHandler(ByVal sender As Object, ByVal e As CharacterisationRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub CompensationRowChangeEventHandler(ByVal sender As Object, ByVal e As CompensationRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DefaultHostDataRowChangeEventHandler(ByVal sender As Object, ByVal e As DefaultHostDataRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DefaultZalrinexRowChangeEventHandler(ByVal sender As Object, ByVal e As DefaultZalrinexRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub InstrumentRowChangeEventHandler(ByVal sender As Object, ByVal e As InstrumentRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub LinearisationRowChangeEventHandler(ByVal sender As Object, ByVal e As LinearisationRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for the "Paste Errors" row events. It uses the underscore name, as all
    ''' identifiers for that table do.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Paste_ErrorsRowChangeEventHandler(ByVal sender As Object, ByVal e As Paste_ErrorsRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CalibrationReportsDataTable
        Inherits Global.System.Data.TypedTableBase(Of CalibrationReportsRow)
        
        ''' <summary>
        ''' Builds an empty typed table standalone, as InitClass does for each of the eight tables.
        ''' The name is set before BeginInit, so it is in place when the DataSet later finds this
        ''' table by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CalibrationReports"
            ' BeginInit and EndInit wrap the table's own InitClass, so its setup is applied as a
            ' single initialisation.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' The name is always copied, so that InitVars in the DataSet can find this wrapper
            ' under the same name the source table had.
            Me.TableName = table.TableName
            ' Table-level settings are copied only where they differ from the source DataSet's
            ' settings. Where they match, this table keeps following the DataSet it joins. The
            ' source table must belong to a DataSet, because table.DataSet is read here without a
            ' check.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their names. A table in "en-US" inside a DataSet in "en-GB"
            ' gets its own Locale, while matching names copy nothing.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied. Columns are not copied at all, which
            ' is why every caller follows with Merge.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor rebuilds the columns and rows from the serialized data.
            ' InitVars then binds the column fields, which the DataSet's binary branch relies on
            ' when it calls InitVars(False).
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnalogueNumberColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the column that InitVars bound. The value is Nothing if the table has no
                ' AnalogueNumber column, for instance after loading a schema that omits it.
                Return Me.columnAnalogueNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CalTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCalType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CalResultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCalResult
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CalDateColumn() As Global.System.Data.DataColumn
            Get
                ' Like every column accessor, this returns a cached field. It does not follow a
                ' column that was renamed or replaced after InitVars last ran.
                Return Me.columnCalDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SerialNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerialNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GasTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGasType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GasRangeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGasRange
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GasUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGasUnits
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
        Public ReadOnly Property AnalogueLowOutputColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnalogueLowOutput
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnalogueHighOutputColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnalogueHighOutput
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnalogueZeroTrimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnalogueZeroTrim
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnalogueCheckLowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnalogueCheckLow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnalogueCheckHighColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnalogueCheckHigh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CalibrationLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCalibrationLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NextCalDueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNextCalDue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PreGasCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreGasCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PostGasCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostGasCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AmbientTemperatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmbientTemperature
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OwnerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OwnerAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerAddress1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OwnerAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerAddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OwnerAddress3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerAddress3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OwnerPostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerPostCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OwnerCountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerCountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OwnerTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerTel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OwnerFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OwnerEMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerEMail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CertificateNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCertificateNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OwnerLogoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerLogo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CylinderLotNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCylinderLotNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CylinderExpiryDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCylinderExpiryDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CylinderGasTypeColumn() As Global.System.Data.DataColumn
            Get
                ' Last accessor in this table. All of them return fields only and never touch
                ' Columns directly.
                Return Me.columnCylinderGasType
            End Get
        End Property
        
        ''' <summary>
        ''' Declared with the typed handler type, so subscribers receive a CalibrationReportsRow
        ''' directly instead of a DataRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CalibrationReportsRowChanging As CalibrationReportsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CalibrationReportsRowChanged As CalibrationReportsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CalibrationReportsRowDeleting As CalibrationReportsRowChangeEventHandler
        
        ''' <summary>
        ''' Uses the same handler type as the other three events. Only the event name tells a
        ''' subscriber which stage of the change it is hearing about.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CalibrationReportsRowDeleted As CalibrationReportsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Binds each column field by its exact name through Columns. A name the table lacks
            ' returns Nothing without an error, so a change to the schema shows up only when that
            ' field is used.
            Me.columnAnalogueNumber = MyBase.Columns("AnalogueNumber")
            Me.columnCalType = MyBase.Columns("CalType")
            Me.columnCalResult = MyBase.Columns("CalResult")
            Me.columnCalDate = MyBase.Columns("CalDate")
            Me.columnSerialNumber = MyBase.Columns("SerialNumber")
            Me.columnGasType = MyBase.Columns("GasType")
            Me.columnGasRange = MyBase.Columns("GasRange")
            Me.columnGasUnits = MyBase.Columns("GasUnits")
            Me.columnOutputType = MyBase.Columns("OutputType")
            Me.columnAnalogueLowOutput = MyBase.Columns("AnalogueLowOutput")
            Me.columnAnalogueHighOutput = MyBase.Columns("AnalogueHighOutput")
            Me.columnAnalogueZeroTrim = MyBase.Columns("AnalogueZeroTrim")
            Me.columnAnalogueCheckLow = MyBase.Columns("AnalogueCheckLow")
            Me.columnAnalogueCheckHigh = MyBase.Columns("AnalogueCheckHigh")
            Me.columnCalibrationLevel = MyBase.Columns("CalibrationLevel")
            Me.columnNextCalDue = MyBase.Columns("NextCalDue")
            Me.columnPreGasCheck = MyBase.Columns("PreGasCheck")
            Me.columnPostGasCheck = MyBase.Columns("PostGasCheck")
            Me.columnAmbientTemperature = MyBase.Columns("AmbientTemperature")
            Me.columnOwnerName = MyBase.Columns("OwnerName")
            Me.columnOwnerAddress1 = MyBase.Columns("OwnerAddress1")
            Me.columnOwnerAddress2 = MyBase.Columns("OwnerAddress2")
            Me.columnOwnerAddress3 = MyBase.Columns("OwnerAddress3")
            Me.columnOwnerPostCode = MyBase.Columns("OwnerPostCode")
            Me.columnOwnerCountry = MyBase.Columns("OwnerCountry")
            Me.columnOwnerTel = MyBase.Columns("OwnerTel")
            Me.columnOwnerFax = MyBase.Columns("OwnerFax")
            Me.columnOwnerEMail = MyBase.Columns("OwnerEMail")
            Me.columnCertificateNumber = MyBase.Columns("CertificateNumber")
            Me.columnOwnerLogo = MyBase.Columns("OwnerLogo")
            Me.columnCylinderLotNumber = MyBase.Columns("CylinderLotNumber")
            Me.columnCylinderExpiryDate = MyBase.Columns("CylinderExpiryDate")
            Me.columnCylinderGasType = MyBase.Columns("CylinderGasType")
            Me.columnCylinderConcentration = MyBase.Columns("CylinderConcentration")
            Me.columnConformityHeader = MyBase.Columns("ConformityHeader")
            Me.columnConformityLine1 = MyBase.Columns("ConformityLine1")
            Me.columnConformityLine2 = MyBase.Columns("ConformityLine2")
            Me.columnConformityLine3 = MyBase.Columns("ConformityLine3")
        End Sub
        
    End Class
    
    Partial Public Class CompensationDataTable
        Inherits Global.System.Data.TypedTableBase(Of CompensationRow)
        
        ''' <summary>
        ''' These accessors take no index. Code that walks the temperature points by number must
        ''' build the column name, such as "TemperaturePoint" &amp; 5, and look it up through
        ''' Columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TemperaturePoint2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemperaturePoint2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TemperaturePoint3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemperaturePoint3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TemperaturePoint4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemperaturePoint4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TemperaturePoint5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemperaturePoint5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TemperaturePoint6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemperaturePoint6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TemperaturePoint7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemperaturePoint7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TemperaturePoint8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemperaturePoint8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TemperaturePoint9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemperaturePoint9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TemperaturePoint10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemperaturePoint10
            End Get
        End Property
        
        ''' <summary>
        ''' Stored as a column of its own, separate from the grid of compensation values below.
        ''' Nothing in these accessors ties the count to how many of those columns hold data.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NumberOfCompensationsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumberOfCompensations
            End Get
        End Property
        
        ''' <summary>
        ''' The compensation values form a grid named CompensationNTemperatureM, with N from 1 to 5
        ''' and M from 1 to 10: fifty columns in all. The accessors vary N fastest, so
        ''' Compensation1Temperature2 follows directly after Compensation5Temperature1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Compensation1Temperature1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensation1Temperature1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Compensation2Temperature1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensation2Temperature1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Compensation3Temperature1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensation3Temperature1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Compensation4Temperature1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensation4Temperature1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Compensation5Temperature1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensation5Temperature1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Compensation1Temperature2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensation1Temperature2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Compensation2Temperature2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensation2Temperature2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Compensation3Temperature2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensation3Temperature2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Compensation4Temperature2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensation4Temperature2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Compensation5Temperature2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensation5Temperature2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Compensation1Temperature3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensation1Temperature3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Compensation2Temperature3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensation2Temperature3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Compensation3Temperature3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensation3Temperature3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Compensation4Temperature3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensation4Temperature3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Compensation5Temperature3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensation5Temperature3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Compensation1Temperature4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensation1Temperature4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Compensation2Temperature4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensation2Temperature4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Compensation3Temperature4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensation3Temperature4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Compensation4Temperature4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensation4Temperature4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Compensation5Temperature4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensation5Temperature4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Compensation1Temperature5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensation1Temperature5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Compensation2Temperature5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensation2Temperature5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Compensation3Temperature5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensation3Temperature5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Compensation4Temperature5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensation4Temperature5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Compensation5Temperature5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensation5Temperature5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Compensation1Temperature6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensation1Temperature6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Compensation2Temperature6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensation2Temperature6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Compensation3Temperature6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensation3Temperature6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Compensation4Temperature6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensation4Temperature6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Compensation5Temperature6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensation5Temperature6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Compensation1Temperature7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensation1Temperature7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Compensation2Temperature7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensation2Temperature7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Compensation3Temperature7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensation3Temperature7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Compensation4Temperature7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensation4Temperature7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Compensation5Temperature7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensation5Temperature7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Compensation1Temperature8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensation1Temperature8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Compensation2Temperature8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensation2Temperature8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Compensation3Temperature8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensation3Temperature8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Compensation4Temperature8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensation4Temperature8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Compensation5Temperature8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensation5Temperature8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Compensation1Temperature9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensation1Temperature9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Compensation2Temperature9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensation2Temperature9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Compensation3Temperature9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensation3Temperature9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Compensation4Temperature9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensation4Temperature9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Compensation5Temperature9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensation5Temperature9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Compensation1Temperature10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensation1Temperature10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Compensation2Temperature10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensation2Temperature10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Compensation3Temperature10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensation3Temperature10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Compensation4Temperature10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensation4Temperature10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Compensation5Temperature10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensation5Temperature10
            End Get
        End Property
        
        ''' <summary>
        ''' Follows the fifty grid accessors, returning its cached field in the same way.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UseIdealGasLawColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseIdealGasLaw
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the DataTable row events for this table. Their argument carries a
        ''' CompensationRow and the DataRowAction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CompensationRowChanging As CompensationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CompensationRowChanged As CompensationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CompensationRowDeleting As CompensationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CompensationRowDeleted As CompensationRowChangeEventHandler
        
    End Class
    
    Partial Public Class DefaultHostDataDataTable
        Inherits Global.System.Data.TypedTableBase(Of DefaultHostDataRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base OnRowDeleted runs first, so listeners on the untyped DataTable.RowDeleted
            ' event hear about the deletion before typed subscribers do.
            MyBase.OnRowDeleted(e)
            ' DefaultHostDataRowDeletedEvent is the hidden delegate field that Visual Basic
            ' creates for the event. Testing it first skips building the typed argument when
            ' nobody has subscribed.
            If (Not (Me.DefaultHostDataRowDeletedEvent) Is Nothing) Then
                ' The untyped row is cast to DefaultHostDataRow and passed together with the
                ' action reported by the base event.
                RaiseEvent DefaultHostDataRowDeleted(Me, New DefaultHostDataRowChangeEvent(CType(e.Row,DefaultHostDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same order for the Deleting notification. The base raises it before the row is
            ' marked as deleted, so typed handlers can still read the row's current values.
            MyBase.OnRowDeleting(e)
            If (Not (Me.DefaultHostDataRowDeletingEvent) Is Nothing) Then
                RaiseEvent DefaultHostDataRowDeleting(Me, New DefaultHostDataRowChangeEvent(CType(e.Row,DefaultHostDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The returned type describes this table's element to XML serialization: a sequence of
            ' schema content followed by diffgram content, plus two fixed attributes.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DataSet instance supplies the namespace and the full schema. Its own tables
            ' are never used here.
            Dim ds As ZalrinexLinearisationsProdReleaseDataSet = New ZalrinexLinearisationsProdReleaseDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' First wildcard: zero or more elements from the XML Schema namespace, meaning an
            ' optional inline schema. A MaxOccurs of Decimal.MaxValue is how the schema object
            ' model expresses unbounded.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Second wildcard: at least one element in the diffgram namespace, which holds the
            ' data. MaxOccurs keeps its default of one. Lax processing validates either part only
            ' when a matching schema is available.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The namespace attribute is fixed to the DataSet's namespace and tableTypeName to
            ' this class's name, so a reader of the schema can tell which typed table the content
            ' belongs to.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DefaultHostDataDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The full DataSet schema must appear in the set only once. The check below avoids
            ' adding a duplicate when an identical copy is already registered for the same target
            ' namespace.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 receives the new schema's bytes once. s2 is refilled with each registered
                ' schema in turn for comparison.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' SetLength(0) clears the previous candidate, so bytes left over from a
                        ' longer earlier schema cannot pad out the next comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Lengths are compared first, and only equal lengths go on to a
                        ' byte-by-byte test. For example, with both at 900 bytes and a difference
                        ' at index 40, the loop stops with s1.Position at 41, not 900, and the
                        ' next candidate is tried.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' AndAlso stops at s1's end before s2 is read again. Each pass
                            ' advances both streams by one byte, so their positions stay in step.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end means every byte matched. The same schema is
                            ' already in the set, so the type is returned without adding it again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed whether the search returns early, runs to the end or
                    ' throws.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' No identical copy was found, or none was registered under that namespace, so the
            ' DataSet schema is added before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DefaultZalrinexDataTable
        Inherits Global.System.Data.TypedTableBase(Of DefaultZalrinexRow)
        
        ''' <summary>
        ''' Same sequence as the CalibrationReports table: the name is set first, then InitClass
        ''' runs between BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DefaultZalrinex"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' The name is copied so that the DataSet's InitVars, which looks up "DefaultZalrinex",
            ' finds this wrapper.
            Me.TableName = table.TableName
            ' The settings rule matches the other wrapping constructor. Case sensitivity, locale
            ' and namespace are copied only when they differ from the source DataSet, and the
            ' source table must belong to a DataSet.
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
            ' Columns are not copied. They arrive through the Merge call that follows every use of
            ' this constructor.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns and rows, and InitVars then binds all 23
            ' column fields listed below.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached DefaultID column, or Nothing when the loaded table has no column of
        ''' that name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DefaultIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultID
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DefaultIssueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultIssue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BumpCalLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumpCalLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Alarm1LevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlarm1Level
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Alarm1TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlarm1Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Alarm2LevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlarm2Level
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Alarm2TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlarm2Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Alarm3LevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlarm3Level
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Alarm3TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlarm3Type
            End Get
        End Property
        
        ''' <summary>
        ''' Like the other accessors in this table, this one is only as current as the last InitVars
        ''' call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DisplayDecimalPointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisplayDecimalPoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeroSuppressionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeroSuppression
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DisplayNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisplayName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DisplayUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisplayUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BumpTestPassLowLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumpTestPassLowLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BumpTestPassHighLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumpTestPassHighLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DefaultCalibrationLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultCalibrationLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STWAAlarmLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTWAAlarmLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LTWAAlarmLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLTWAAlarmLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AutoZeroSpanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoZeroSpan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AmbientGasLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmbientGasLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PellistorSaverLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPellistorSaverLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STWATimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTWATime
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row events for this table. Subscribers receive a DefaultZalrinexRow and the
        ''' DataRowAction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DefaultZalrinexRowChanging As DefaultZalrinexRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DefaultZalrinexRowChanged As DefaultZalrinexRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DefaultZalrinexRowDeleting As DefaultZalrinexRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DefaultZalrinexRowDeleted As DefaultZalrinexRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Binds exactly the 23 columns that the accessors above return, by name. A column
            ' added later under another name gets no field, and a missing name leaves its field
            ' Nothing.
            Me.columnDefaultID = MyBase.Columns("DefaultID")
            Me.columnDefaultName = MyBase.Columns("DefaultName")
            Me.columnDefaultIssue = MyBase.Columns("DefaultIssue")
            Me.columnBumpCalLevel = MyBase.Columns("BumpCalLevel")
            Me.columnAlarm1Level = MyBase.Columns("Alarm1Level")
            Me.columnAlarm1Type = MyBase.Columns("Alarm1Type")
            Me.columnAlarm2Level = MyBase.Columns("Alarm2Level")
            Me.columnAlarm2Type = MyBase.Columns("Alarm2Type")
            Me.columnAlarm3Level = MyBase.Columns("Alarm3Level")
            Me.columnAlarm3Type = MyBase.Columns("Alarm3Type")
            Me.columnDisplayDecimalPoint = MyBase.Columns("DisplayDecimalPoint")
            Me.columnZeroSuppression = MyBase.Columns("ZeroSuppression")
            Me.columnDisplayName = MyBase.Columns("DisplayName")
            Me.columnDisplayUnits = MyBase.Columns("DisplayUnits")
            Me.columnBumpTestPassLowLevel = MyBase.Columns("BumpTestPassLowLevel")
            Me.columnBumpTestPassHighLevel = MyBase.Columns("BumpTestPassHighLevel")
            Me.columnDefaultCalibrationLevel = MyBase.Columns("DefaultCalibrationLevel")
            Me.columnSTWAAlarmLevel = MyBase.Columns("STWAAlarmLevel")
            Me.columnLTWAAlarmLevel = MyBase.Columns("LTWAAlarmLevel")
            Me.columnAutoZeroSpan = MyBase.Columns("AutoZeroSpan")
            Me.columnAmbientGasLevel = MyBase.Columns("AmbientGasLevel")
            Me.columnPellistorSaverLevel = MyBase.Columns("PellistorSaverLevel")
            Me.columnSTWATime = MyBase.Columns("STWATime")
        End Sub
        
    End Class
    
    Partial Public Class LinearisationDataTable
        Inherits Global.System.Data.TypedTableBase(Of LinearisationRow)
        
        ''' <summary>
        ''' Returns the cached column that the table binds by name, like every accessor in this
        ''' class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FieldCalLowerLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFieldCalLowerLimit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FieldCalUpperLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFieldCalUpperLimit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeroShiftFractionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeroShiftFraction
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DefaultCalLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultCalLevel
            End Get
        End Property
        
        ''' <summary>
        ''' The column name is spelt with a z while the table name uses an s. Lookups by name must
        ''' match each spelling exactly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NumberOfLinearizationPointsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumberOfLinearizationPoints
            End Get
        End Property
        
        ''' <summary>
        ''' ApparentGasPoint1 to ApparentGasPoint20 are twenty separate columns with one accessor
        ''' each. Code that loops over them builds names such as "ApparentGasPoint" &amp; 7.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ApparentGasPoint1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApparentGasPoint1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ApparentGasPoint2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApparentGasPoint2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ApparentGasPoint3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApparentGasPoint3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ApparentGasPoint4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApparentGasPoint4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ApparentGasPoint5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApparentGasPoint5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ApparentGasPoint6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApparentGasPoint6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ApparentGasPoint7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApparentGasPoint7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ApparentGasPoint8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApparentGasPoint8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ApparentGasPoint9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApparentGasPoint9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ApparentGasPoint10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApparentGasPoint10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ApparentGasPoint11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApparentGasPoint11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ApparentGasPoint12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApparentGasPoint12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ApparentGasPoint13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApparentGasPoint13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ApparentGasPoint14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApparentGasPoint14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ApparentGasPoint15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApparentGasPoint15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ApparentGasPoint16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApparentGasPoint16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ApparentGasPoint17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApparentGasPoint17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ApparentGasPoint18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApparentGasPoint18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ApparentGasPoint19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApparentGasPoint19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ApparentGasPoint20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApparentGasPoint20
            End Get
        End Property
        
        ''' <summary>
        ''' ActualGasPoint1 to ActualGasPoint20 run over the same twenty numbers as the
        ''' ApparentGasPoint columns, each with its own accessor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActualGasPoint1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActualGasPoint1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActualGasPoint2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActualGasPoint2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActualGasPoint3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActualGasPoint3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActualGasPoint4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActualGasPoint4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActualGasPoint5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActualGasPoint5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActualGasPoint6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActualGasPoint6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActualGasPoint7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActualGasPoint7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActualGasPoint8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActualGasPoint8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActualGasPoint9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActualGasPoint9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActualGasPoint10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActualGasPoint10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActualGasPoint11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActualGasPoint11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActualGasPoint12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActualGasPoint12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActualGasPoint13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActualGasPoint13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActualGasPoint14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActualGasPoint14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActualGasPoint15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActualGasPoint15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActualGasPoint16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActualGasPoint16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActualGasPoint17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActualGasPoint17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActualGasPoint18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActualGasPoint18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActualGasPoint19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActualGasPoint19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActualGasPoint20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActualGasPoint20
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row events for the Linearisation table, declared with
        ''' LinearisationRowChangeEventHandler.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LinearisationRowChanging As LinearisationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LinearisationRowChanged As LinearisationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LinearisationRowDeleting As LinearisationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LinearisationRowDeleted As LinearisationRowChangeEventHandler
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CharacterisationRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning table, set once in the constructor, so the row can reach
        ''' the table's column accessors without casting each time.
        ''' </summary>
        Private tableCharacterisation As CharacterisationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Rows are created by the table through a DataRowBuilder, so Me.Table is already set
            ' when this cast runs. If that table is not a CharacterisationDataTable, the cast
            ' throws InvalidCastException.
            Me.tableCharacterisation = CType(Me.Table,CharacterisationDataTable)
        End Sub
    End Class
    
    Partial Public Class CompensationRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table with the same cast, so the row's code reaches
            ' CompensationDataTable members directly.
            Me.tableCompensation = CType(Me.Table,CompensationDataTable)
        End Sub
    End Class
    
    Partial Public Class DefaultHostDataRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Same pattern: the owning DefaultHostDataDataTable is cached as soon as the base row
            ' is built.
            Me.tableDefaultHostData = CType(Me.Table,DefaultHostDataDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class CalibrationReportsRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row and action are set once in the constructor and are only read afterwards, so a
        ''' handler sees exactly what was raised.
        ''' </summary>
        Private eventRow As CalibrationReportsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Built by the table whenever it raises a typed row event. The row may already be marked
        ''' as deleted when the action is a delete.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As CalibrationReportsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As CalibrationReportsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Tells the handler which kind of change happened, for example
                ' DataRowAction.Change or DataRowAction.Delete, since all four events share this
                ' argument type.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class CharacterisationRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CharacterisationRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Pairs a CharacterisationRow with its action. Nothing here validates that the action
        ''' matches the row's state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As CharacterisationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As CharacterisationRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class CompensationRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CompensationRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the CompensationRow and action for a typed row event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As CompensationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As CompensationRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class DefaultHostDataRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DefaultHostDataRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Created by OnRowDeleted and OnRowDeleting with the cast row and the base event's action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As DefaultHostDataRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As DefaultHostDataRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class DefaultZalrinexRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DefaultZalrinexRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Carries a DefaultZalrinexRow to subscribers of that table's typed events.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As DefaultZalrinexRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As DefaultZalrinexRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class InstrumentRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As InstrumentRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Carries an InstrumentRow and its action to InstrumentRowChangeEventHandler subscribers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As InstrumentRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As InstrumentRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class LinearisationRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As LinearisationRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Carries a LinearisationRow and its action to subscribers of the Linearisation events.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As LinearisationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As LinearisationRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class Paste_ErrorsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Paste_ErrorsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The argument for the "Paste Errors" table, named with the underscore form used by all
        ''' its identifiers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As Paste_ErrorsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As Paste_ErrorsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the action captured at construction. It does not change if the row is
                ' edited again later.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class

' Defines a DataSet subclass holding twelve typed tables, from tblIpdBillingDetails through
' tblipddischarge, each kept in a private field and exposed through a read-only property. A new
' instance gets its tables from InitClass. The serialization constructor and ReadXmlSerializable
' instead rebuild them from an XML schema, then call InitVars to point the fields at whatever
' tables the Tables collection now holds. The fields and MyBase.Tables must stay in step:
' SchemaChanged re-runs InitVars when a table or relation is removed, and Clone re-runs it on the
' copy. GetTypedDataSetSchema supplies the schema for XML serialization and adds it to the
' caller's schema set only when no byte-identical schema is already there.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<System.Serializable(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.ComponentModel.ToolboxItem(True), _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 System.Xml.Serialization.XmlRootAttribute("DataSet1"), _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")> _
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Backing field for the tblIpdBillingDetails property. Like the eleven table fields below,
    ''' InitClass assigns it and InitVars reassigns it. It is Nothing after InitVars if no table of
    ''' this name is in Tables.
    ''' </summary>
    Private tabletblIpdBillingDetails As tblIpdBillingDetailsDataTable

    Private tableDataTable1 As DataTable1DataTable

    Private tableDataTable2 As DataTable2DataTable

    Private tableDataTable4 As DataTable4DataTable

    Private tableipdrecmaster As ipdrecmasterDataTable

    Private tabledischarge As dischargeDataTable

    Private tabletblipddischargemed As tblipddischargemedDataTable

    Private tabletblipdrefund As tblipdrefundDataTable

    Private tableipdrefund As ipdrefundDataTable

    Private tablevoucher As voucherDataTable

    Private tablecashbookdetails As cashbookdetailsDataTable

    Private tabletblipddischarge As tblipddischargeDataTable

    ''' <summary>
    ''' Starts as IncludeSchema, so serialization writes the schema along with the data. InitClass
    ''' sets the same value again, and Clone copies it onto the copy.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Sub New()
        MyBase.New()
        ' InitClass runs between BeginInit and EndInit, so all twelve tables are added while the
        ' DataSet is in its initializing state.
        Me.BeginInit()
        Me.InitClass()
        ' The handler is attached only after InitClass has added the tables. From here on, any
        ' change to Tables or Relations reaches SchemaChanged, which acts only on removals.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passes False for constructSchema, so the base constructor does not build the schema
        ' itself; one of the branches below does that instead.
        MyBase.New(info, context, False)
        ' For binary-serialized input the base constructor has already restored the tables, so
        ' only the fields are rebound. InitVars(False) skips each table's own InitVars, and the
        ' method returns before the XML-schema path runs.
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' On the XML path the schema arrives as a string under the XmlSchema key. The row data is
        ' read later by GetSerializationData.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        ' For IncludeSchema the schema is first loaded into a plain DataSet. Each known table name
        ' found there is then wrapped in its typed class, so Tables holds the typed classes rather
        ' than plain DataTable objects.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' Each name is checked on its own, so a schema with only some of the twelve tables
            ' still loads. Missing tables stay out of Tables, and their fields end up Nothing
            ' after InitVars.
            If (Not (ds.Tables("tblIpdBillingDetails")) Is Nothing) Then
                MyBase.Tables.Add(New tblIpdBillingDetailsDataTable(ds.Tables("tblIpdBillingDetails")))
            End If
            If (Not (ds.Tables("DataTable1")) Is Nothing) Then
                MyBase.Tables.Add(New DataTable1DataTable(ds.Tables("DataTable1")))
            End If
            If (Not (ds.Tables("DataTable2")) Is Nothing) Then
                MyBase.Tables.Add(New DataTable2DataTable(ds.Tables("DataTable2")))
            End If
            If (Not (ds.Tables("DataTable4")) Is Nothing) Then
                MyBase.Tables.Add(New DataTable4DataTable(ds.Tables("DataTable4")))
            End If
            If (Not (ds.Tables("ipdrecmaster")) Is Nothing) Then
                MyBase.Tables.Add(New ipdrecmasterDataTable(ds.Tables("ipdrecmaster")))
            End If
            If (Not (ds.Tables("discharge")) Is Nothing) Then
                MyBase.Tables.Add(New dischargeDataTable(ds.Tables("discharge")))
            End If
            If (Not (ds.Tables("tblipddischargemed")) Is Nothing) Then
                MyBase.Tables.Add(New tblipddischargemedDataTable(ds.Tables("tblipddischargemed")))
            End If
            If (Not (ds.Tables("tblipdrefund")) Is Nothing) Then
                MyBase.Tables.Add(New tblipdrefundDataTable(ds.Tables("tblipdrefund")))
            End If
            If (Not (ds.Tables("ipdrefund")) Is Nothing) Then
                MyBase.Tables.Add(New ipdrefundDataTable(ds.Tables("ipdrefund")))
            End If
            If (Not (ds.Tables("voucher")) Is Nothing) Then
                MyBase.Tables.Add(New voucherDataTable(ds.Tables("voucher")))
            End If
            If (Not (ds.Tables("cashbookdetails")) Is Nothing) Then
                MyBase.Tables.Add(New cashbookdetailsDataTable(ds.Tables("cashbookdetails")))
            End If
            If (Not (ds.Tables("tblipddischarge")) Is Nothing) Then
                MyBase.Tables.Add(New tblipddischargeDataTable(ds.Tables("tblipddischarge")))
            End If
            ' Copies the dataset-level settings from the schema before merging, so the merge lands
            ' in a dataset with the same name, namespace, locale, case rule and constraint
            ' setting.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add brings in any table, column or relation in the schema that
            ' the typed tables lack; preserveChanges is False.
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            ' Rebinds the fields to the typed tables just added, this time also calling each
            ' table's InitVars.
            Me.InitVars()
        Else
            ' For ExcludeSchema the schema string is read straight into this instance, without the
            ' typed wrapping of the branch above.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Loads the row data from the serialization info into the tables prepared above, so it has
        ' to come after the schema steps.
        Me.GetSerializationData(info, context)
        ' Handlers are attached only once deserialization is done, so building the tables in this
        ' constructor does not invoke SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property tblIpdBillingDetails() As tblIpdBillingDetailsDataTable
        Get
            ' Returns the field set by InitClass or InitVars. On a deserialized instance whose
            ' schema lacked this table it returns Nothing, and the other eleven table properties
            ' behave the same way.
            Return Me.tabletblIpdBillingDetails
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property DataTable1() As DataTable1DataTable
        Get
            Return Me.tableDataTable1
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property DataTable2() As DataTable2DataTable
        Get
            Return Me.tableDataTable2
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property DataTable4() As DataTable4DataTable
        Get
            Return Me.tableDataTable4
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property ipdrecmaster() As ipdrecmasterDataTable
        Get
            Return Me.tableipdrecmaster
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property discharge() As dischargeDataTable
        Get
            Return Me.tabledischarge
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property tblipddischargemed() As tblipddischargemedDataTable
        Get
            Return Me.tabletblipddischargemed
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property tblipdrefund() As tblipdrefundDataTable
        Get
            Return Me.tabletblipdrefund
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property ipdrefund() As ipdrefundDataTable
        Get
            Return Me.tableipdrefund
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property voucher() As voucherDataTable
        Get
            Return Me.tablevoucher
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property cashbookdetails() As cashbookdetailsDataTable
        Get
            Return Me.tablecashbookdetails
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property tblipddischarge() As tblipddischargeDataTable
        Get
            Return Me.tabletblipddischarge
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.BrowsableAttribute(True), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            ' Backed by the field of this class rather than by base-class storage; InitClass and
            ' Clone both go through this property.
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            ' Shadows the base Tables only to hide it from designer serialization; it returns the
            ' same collection, as does Relations below.
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' Overrides the base hook for initializing a derived DataSet with the same BeginInit,
        ' InitClass, EndInit sequence as the public constructor, but attaches no SchemaChanged
        ' handler.
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base Clone copies structure without rows. InitVars then rebinds the copy's fields
        ' from the copy's own Tables collection, so its typed properties return the copy's tables.
        Dim cln As DataSet1 = CType(MyBase.Clone, DataSet1)
        cln.InitVars()
        ' The mode lives in a field of this class, so it is copied across explicitly.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False here and in ShouldSerializeRelations keeps designer serialization from
        ' writing the collections, because InitClass recreates the tables.
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' Follows the XML-schema branch of the serialization constructor, but reads schema and
        ' rows together from the reader into a temporary DataSet.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset empties this instance first, so adding typed tables with the same names below
            ' does not clash with tables already in the collection.
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("tblIpdBillingDetails")) Is Nothing) Then
                MyBase.Tables.Add(New tblIpdBillingDetailsDataTable(ds.Tables("tblIpdBillingDetails")))
            End If
            If (Not (ds.Tables("DataTable1")) Is Nothing) Then
                MyBase.Tables.Add(New DataTable1DataTable(ds.Tables("DataTable1")))
            End If
            If (Not (ds.Tables("DataTable2")) Is Nothing) Then
                MyBase.Tables.Add(New DataTable2DataTable(ds.Tables("DataTable2")))
            End If
            If (Not (ds.Tables("DataTable4")) Is Nothing) Then
                MyBase.Tables.Add(New DataTable4DataTable(ds.Tables("DataTable4")))
            End If
            If (Not (ds.Tables("ipdrecmaster")) Is Nothing) Then
                MyBase.Tables.Add(New ipdrecmasterDataTable(ds.Tables("ipdrecmaster")))
            End If
            If (Not (ds.Tables("discharge")) Is Nothing) Then
                MyBase.Tables.Add(New dischargeDataTable(ds.Tables("discharge")))
            End If
            If (Not (ds.Tables("tblipddischargemed")) Is Nothing) Then
                MyBase.Tables.Add(New tblipddischargemedDataTable(ds.Tables("tblipddischargemed")))
            End If
            If (Not (ds.Tables("tblipdrefund")) Is Nothing) Then
                MyBase.Tables.Add(New tblipdrefundDataTable(ds.Tables("tblipdrefund")))
            End If
            If (Not (ds.Tables("ipdrefund")) Is Nothing) Then
                MyBase.Tables.Add(New ipdrefundDataTable(ds.Tables("ipdrefund")))
            End If
            If (Not (ds.Tables("voucher")) Is Nothing) Then
                MyBase.Tables.Add(New voucherDataTable(ds.Tables("voucher")))
            End If
            If (Not (ds.Tables("cashbookdetails")) Is Nothing) Then
                MyBase.Tables.Add(New cashbookdetailsDataTable(ds.Tables("cashbookdetails")))
            End If
            If (Not (ds.Tables("tblipddischarge")) Is Nothing) Then
                MyBase.Tables.Add(New tblipddischargeDataTable(ds.Tables("tblipddischarge")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Because ds was filled from the reader with rows as well as schema, this merge copies
            ' the rows into the typed tables, along with any missing schema.
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            ' For ExcludeSchema the reader fills the typed tables already created by InitClass,
            ' and InitVars then refreshes the fields and each table.
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' Writes this instance's schema to a memory stream and parses it back as an XmlSchema
        ' object. Rewinding to position 0 is required, because the write leaves the stream at its
        ' end.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Friend Overloads Sub InitVars()
        ' Parameterless form used once the tables exist; passing True also runs each table's own
        ' InitVars.
        Me.InitVars(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Each lookup is by table name, cast to the typed class. A missing name yields Nothing,
        ' which the checks below skip. A table with the right name but a different type makes
        ' CType throw.
        Me.tabletblIpdBillingDetails = CType(MyBase.Tables("tblIpdBillingDetails"), tblIpdBillingDetailsDataTable)
        ' initTable is False only on the binary-deserialization path of the constructor, where
        ' just the field references are refreshed.
        If (initTable = True) Then
            If (Not (Me.tabletblIpdBillingDetails) Is Nothing) Then
                Me.tabletblIpdBillingDetails.InitVars()
            End If
        End If
        Me.tableDataTable1 = CType(MyBase.Tables("DataTable1"), DataTable1DataTable)
        If (initTable = True) Then
            If (Not (Me.tableDataTable1) Is Nothing) Then
                Me.tableDataTable1.InitVars()
            End If
        End If
        Me.tableDataTable2 = CType(MyBase.Tables("DataTable2"), DataTable2DataTable)
        If (initTable = True) Then
            If (Not (Me.tableDataTable2) Is Nothing) Then
                Me.tableDataTable2.InitVars()
            End If
        End If
        Me.tableDataTable4 = CType(MyBase.Tables("DataTable4"), DataTable4DataTable)
        If (initTable = True) Then
            If (Not (Me.tableDataTable4) Is Nothing) Then
                Me.tableDataTable4.InitVars()
            End If
        End If
        Me.tableipdrecmaster = CType(MyBase.Tables("ipdrecmaster"), ipdrecmasterDataTable)
        If (initTable = True) Then
            If (Not (Me.tableipdrecmaster) Is Nothing) Then
                Me.tableipdrecmaster.InitVars()
            End If
        End If
        Me.tabledischarge = CType(MyBase.Tables("discharge"), dischargeDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledischarge) Is Nothing) Then
                Me.tabledischarge.InitVars()
            End If
        End If
        Me.tabletblipddischargemed = CType(MyBase.Tables("tblipddischargemed"), tblipddischargemedDataTable)
        If (initTable = True) Then
            If (Not (Me.tabletblipddischargemed) Is Nothing) Then
                Me.tabletblipddischargemed.InitVars()
            End If
        End If
        Me.tabletblipdrefund = CType(MyBase.Tables("tblipdrefund"), tblipdrefundDataTable)
        If (initTable = True) Then
            If (Not (Me.tabletblipdrefund) Is Nothing) Then
                Me.tabletblipdrefund.InitVars()
            End If
        End If
        Me.tableipdrefund = CType(MyBase.Tables("ipdrefund"), ipdrefundDataTable)
        If (initTable = True) Then
            If (Not (Me.tableipdrefund) Is Nothing) Then
                Me.tableipdrefund.InitVars()
            End If
        End If
        Me.tablevoucher = CType(MyBase.Tables("voucher"), voucherDataTable)
        If (initTable = True) Then
            If (Not (Me.tablevoucher) Is Nothing) Then
                Me.tablevoucher.InitVars()
            End If
        End If
        Me.tablecashbookdetails = CType(MyBase.Tables("cashbookdetails"), cashbookdetailsDataTable)
        If (initTable = True) Then
            If (Not (Me.tablecashbookdetails) Is Nothing) Then
                Me.tablecashbookdetails.InitVars()
            End If
        End If
        Me.tabletblipddischarge = CType(MyBase.Tables("tblipddischarge"), tblipddischargeDataTable)
        If (initTable = True) Then
            If (Not (Me.tabletblipddischarge) Is Nothing) Then
                Me.tabletblipddischarge.InitVars()
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub InitClass()
        ' Sets the dataset-level identity written into the XML schema. GetTypedDataSetSchema uses
        ' this namespace both for its xs:any element and as the schema's target namespace.
        Me.DataSetName = "DataSet1"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet1.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Each typed table is created empty and registered in Tables under its own name, while the
        ' field keeps a direct reference. The order of these calls is the order the tables take in
        ' Tables.
        Me.tabletblIpdBillingDetails = New tblIpdBillingDetailsDataTable()
        MyBase.Tables.Add(Me.tabletblIpdBillingDetails)
        Me.tableDataTable1 = New DataTable1DataTable()
        MyBase.Tables.Add(Me.tableDataTable1)
        Me.tableDataTable2 = New DataTable2DataTable()
        MyBase.Tables.Add(Me.tableDataTable2)
        Me.tableDataTable4 = New DataTable4DataTable()
        MyBase.Tables.Add(Me.tableDataTable4)
        Me.tableipdrecmaster = New ipdrecmasterDataTable()
        MyBase.Tables.Add(Me.tableipdrecmaster)
        Me.tabledischarge = New dischargeDataTable()
        MyBase.Tables.Add(Me.tabledischarge)
        Me.tabletblipddischargemed = New tblipddischargemedDataTable()
        MyBase.Tables.Add(Me.tabletblipddischargemed)
        Me.tabletblipdrefund = New tblipdrefundDataTable()
        MyBase.Tables.Add(Me.tabletblipdrefund)
        Me.tableipdrefund = New ipdrefundDataTable()
        MyBase.Tables.Add(Me.tableipdrefund)
        Me.tablevoucher = New voucherDataTable()
        MyBase.Tables.Add(Me.tablevoucher)
        Me.tablecashbookdetails = New cashbookdetailsDataTable()
        MyBase.Tables.Add(Me.tablecashbookdetails)
        Me.tabletblipddischarge = New tblipddischargeDataTable()
        MyBase.Tables.Add(Me.tabletblipddischarge)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializetblIpdBillingDetails() As Boolean
        ' Each per-table ShouldSerialize method returns False, so designer serialization skips the
        ' typed table properties, which InitClass recreates anyway.
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeDataTable1() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeDataTable2() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeDataTable4() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeipdrecmaster() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializedischarge() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializetblipddischargemed() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializetblipdrefund() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeipdrefund() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializevoucher() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializecashbookdetails() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializetblipddischarge() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals matter here: a removed table would leave its field pointing at a table no
        ' longer in Tables, so InitVars rebinds every field and that one becomes Nothing.
        ' Additions are ignored, which is why the deserialization paths call InitVars themselves.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A throwaway instance supplies the namespace and the schema; its tables are never filled.
        Dim ds As DataSet1 = New DataSet1()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' The returned type is a sequence holding one xs:any element in the dataset's namespace.
        ' The XML serializer therefore accepts any content from that namespace, while the full
        ' schema goes into xs.
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' If the caller's set already holds schemas for this target namespace, each is written out
        ' and compared byte for byte with this one. An identical match returns early, so no
        ' duplicate is added.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                    ' SetLength(0) empties the reused buffer, so each candidate is compared on its
                    ' own bytes only.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Schemas of different lengths cannot match, so the byte loop runs only for
                    ' equal lengths. For example, a 900-byte candidate against an 850-byte schema
                    ' is passed over at once.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0

                        ' Advances both streams together and stops at the first differing byte or
                        ' at the end. Only a run that reaches the end means every byte matched.
                        Do While ((s1.Position <> s1.Length) _
                                    AndAlso (s1.ReadByte = s2.ReadByte))


                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If

                Loop
            Finally
                ' The Finally block closes both streams whether a match returned early or the loop
                ' ran out of candidates.
                If (Not (s1) Is Nothing) Then
                    s1.Close()
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close()
                End If
            End Try
        End If
        ' Reached when no identical schema was found, including when the namespace was absent from
        ' the set; the schema is added and the same xs:any type is returned.
        xs.Add(dsSchema)
        Return type
    End Function
End Class

Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ds_sts"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ds_sts
    Inherits Global.System.Data.DataSet
    
    Private tabletbl_sts_ord_m As tbl_sts_ord_mDataTable
    
    Private tabletbl_sts_ord_q As tbl_sts_ord_qDataTable
    
    Private tabletbl_sts_ord_glb As tbl_sts_ord_glbDataTable
    
    Private tabletbl_sts_cust As tbl_sts_custDataTable
    
    Private tabletbl_sts_cust_glb As tbl_sts_cust_glbDataTable
    
    Private tabletbl_sts_lng_s As tbl_sts_lng_sDataTable
    
    Private tabletbl_sts_lng_t As tbl_sts_lng_tDataTable
    
    Private tabletbl_sts_cat As tbl_sts_catDataTable
    
    Private tabletbl_sts_lng_cmb As tbl_sts_lng_cmbDataTable
    
    Private tabletbl_sts_lng_cmb_glb As tbl_sts_lng_cmb_glbDataTable
    
    Private tabletbl_sts_cat_glb As tbl_sts_cat_glbDataTable
    
    Private tabletbl_sts_ord_adv As tbl_sts_ord_advDataTable
    
    Private tabletbl_sts_ord_adv_1 As tbl_sts_ord_adv_1DataTable
    
    Private tabletbl_sts_lng_s_glb As tbl_sts_lng_s_glbDataTable
    
    Private tabletbl_sts_lng_t_glb As tbl_sts_lng_t_glbDataTable
    
    Private tabletbl_test As tbl_testDataTable
    
    Private tabletbl_sts_ord_m_1 As tbl_sts_ord_m_1DataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("tbl_sts_ord_m")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_sts_ord_mDataTable(ds.Tables("tbl_sts_ord_m")))
            End If
            If (Not (ds.Tables("tbl_sts_ord_q")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_sts_ord_qDataTable(ds.Tables("tbl_sts_ord_q")))
            End If
            If (Not (ds.Tables("tbl_sts_ord_glb")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_sts_ord_glbDataTable(ds.Tables("tbl_sts_ord_glb")))
            End If
            If (Not (ds.Tables("tbl_sts_cust")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_sts_custDataTable(ds.Tables("tbl_sts_cust")))
            End If
            If (Not (ds.Tables("tbl_sts_cust_glb")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_sts_cust_glbDataTable(ds.Tables("tbl_sts_cust_glb")))
            End If
            If (Not (ds.Tables("tbl_sts_lng_s")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_sts_lng_sDataTable(ds.Tables("tbl_sts_lng_s")))
            End If
            If (Not (ds.Tables("tbl_sts_lng_t")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_sts_lng_tDataTable(ds.Tables("tbl_sts_lng_t")))
            End If
            If (Not (ds.Tables("tbl_sts_cat")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_sts_catDataTable(ds.Tables("tbl_sts_cat")))
            End If
            If (Not (ds.Tables("tbl_sts_lng_cmb")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_sts_lng_cmbDataTable(ds.Tables("tbl_sts_lng_cmb")))
            End If
            If (Not (ds.Tables("tbl_sts_lng_cmb_glb")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_sts_lng_cmb_glbDataTable(ds.Tables("tbl_sts_lng_cmb_glb")))
            End If
            If (Not (ds.Tables("tbl_sts_cat_glb")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_sts_cat_glbDataTable(ds.Tables("tbl_sts_cat_glb")))
            End If
            If (Not (ds.Tables("tbl_sts_ord_adv")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_sts_ord_advDataTable(ds.Tables("tbl_sts_ord_adv")))
            End If
            If (Not (ds.Tables("tbl_sts_ord_adv_1")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_sts_ord_adv_1DataTable(ds.Tables("tbl_sts_ord_adv_1")))
            End If
            If (Not (ds.Tables("tbl_sts_lng_s_glb")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_sts_lng_s_glbDataTable(ds.Tables("tbl_sts_lng_s_glb")))
            End If
            If (Not (ds.Tables("tbl_sts_lng_t_glb")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_sts_lng_t_glbDataTable(ds.Tables("tbl_sts_lng_t_glb")))
            End If
            If (Not (ds.Tables("tbl_test")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_testDataTable(ds.Tables("tbl_test")))
            End If
            If (Not (ds.Tables("tbl_sts_ord_m_1")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_sts_ord_m_1DataTable(ds.Tables("tbl_sts_ord_m_1")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_sts_ord_m As tbl_sts_ord_mDataTable
        Get
            Return Me.tabletbl_sts_ord_m
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_sts_ord_q As tbl_sts_ord_qDataTable
        Get
            Return Me.tabletbl_sts_ord_q
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_sts_ord_glb As tbl_sts_ord_glbDataTable
        Get
            Return Me.tabletbl_sts_ord_glb
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_sts_cust As tbl_sts_custDataTable
        Get
            Return Me.tabletbl_sts_cust
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_sts_cust_glb As tbl_sts_cust_glbDataTable
        Get
            Return Me.tabletbl_sts_cust_glb
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_sts_lng_s As tbl_sts_lng_sDataTable
        Get
            Return Me.tabletbl_sts_lng_s
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_sts_lng_t As tbl_sts_lng_tDataTable
        Get
            Return Me.tabletbl_sts_lng_t
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_sts_cat As tbl_sts_catDataTable
        Get
            Return Me.tabletbl_sts_cat
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_sts_lng_cmb As tbl_sts_lng_cmbDataTable
        Get
            Return Me.tabletbl_sts_lng_cmb
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_sts_lng_cmb_glb As tbl_sts_lng_cmb_glbDataTable
        Get
            Return Me.tabletbl_sts_lng_cmb_glb
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_sts_cat_glb As tbl_sts_cat_glbDataTable
        Get
            Return Me.tabletbl_sts_cat_glb
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_sts_ord_adv As tbl_sts_ord_advDataTable
        Get
            Return Me.tabletbl_sts_ord_adv
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_sts_ord_adv_1 As tbl_sts_ord_adv_1DataTable
        Get
            Return Me.tabletbl_sts_ord_adv_1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_sts_lng_s_glb As tbl_sts_lng_s_glbDataTable
        Get
            Return Me.tabletbl_sts_lng_s_glb
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_sts_lng_t_glb As tbl_sts_lng_t_glbDataTable
        Get
            Return Me.tabletbl_sts_lng_t_glb
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_test As tbl_testDataTable
        Get
            Return Me.tabletbl_test
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_sts_ord_m_1 As tbl_sts_ord_m_1DataTable
        Get
            Return Me.tabletbl_sts_ord_m_1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ds_sts = CType(MyBase.Clone,ds_sts)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("tbl_sts_ord_m")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_sts_ord_mDataTable(ds.Tables("tbl_sts_ord_m")))
            End If
            If (Not (ds.Tables("tbl_sts_ord_q")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_sts_ord_qDataTable(ds.Tables("tbl_sts_ord_q")))
            End If
            If (Not (ds.Tables("tbl_sts_ord_glb")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_sts_ord_glbDataTable(ds.Tables("tbl_sts_ord_glb")))
            End If
            If (Not (ds.Tables("tbl_sts_cust")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_sts_custDataTable(ds.Tables("tbl_sts_cust")))
            End If
            If (Not (ds.Tables("tbl_sts_cust_glb")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_sts_cust_glbDataTable(ds.Tables("tbl_sts_cust_glb")))
            End If
            If (Not (ds.Tables("tbl_sts_lng_s")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_sts_lng_sDataTable(ds.Tables("tbl_sts_lng_s")))
            End If
            If (Not (ds.Tables("tbl_sts_lng_t")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_sts_lng_tDataTable(ds.Tables("tbl_sts_lng_t")))
            End If
            If (Not (ds.Tables("tbl_sts_cat")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_sts_catDataTable(ds.Tables("tbl_sts_cat")))
            End If
            If (Not (ds.Tables("tbl_sts_lng_cmb")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_sts_lng_cmbDataTable(ds.Tables("tbl_sts_lng_cmb")))
            End If
            If (Not (ds.Tables("tbl_sts_lng_cmb_glb")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_sts_lng_cmb_glbDataTable(ds.Tables("tbl_sts_lng_cmb_glb")))
            End If
            If (Not (ds.Tables("tbl_sts_cat_glb")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_sts_cat_glbDataTable(ds.Tables("tbl_sts_cat_glb")))
            End If
            If (Not (ds.Tables("tbl_sts_ord_adv")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_sts_ord_advDataTable(ds.Tables("tbl_sts_ord_adv")))
            End If
            If (Not (ds.Tables("tbl_sts_ord_adv_1")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_sts_ord_adv_1DataTable(ds.Tables("tbl_sts_ord_adv_1")))
            End If
            If (Not (ds.Tables("tbl_sts_lng_s_glb")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_sts_lng_s_glbDataTable(ds.Tables("tbl_sts_lng_s_glb")))
            End If
            If (Not (ds.Tables("tbl_sts_lng_t_glb")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_sts_lng_t_glbDataTable(ds.Tables("tbl_sts_lng_t_glb")))
            End If
            If (Not (ds.Tables("tbl_test")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_testDataTable(ds.Tables("tbl_test")))
            End If
            If (Not (ds.Tables("tbl_sts_ord_m_1")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_sts_ord_m_1DataTable(ds.Tables("tbl_sts_ord_m_1")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletbl_sts_ord_m = CType(MyBase.Tables("tbl_sts_ord_m"),tbl_sts_ord_mDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_sts_ord_m) Is Nothing) Then
                Me.tabletbl_sts_ord_m.InitVars
            End If
        End If
        Me.tabletbl_sts_ord_q = CType(MyBase.Tables("tbl_sts_ord_q"),tbl_sts_ord_qDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_sts_ord_q) Is Nothing) Then
                Me.tabletbl_sts_ord_q.InitVars
            End If
        End If
        Me.tabletbl_sts_ord_glb = CType(MyBase.Tables("tbl_sts_ord_glb"),tbl_sts_ord_glbDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_sts_ord_glb) Is Nothing) Then
                Me.tabletbl_sts_ord_glb.InitVars
            End If
        End If
        Me.tabletbl_sts_cust = CType(MyBase.Tables("tbl_sts_cust"),tbl_sts_custDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_sts_cust) Is Nothing) Then
                Me.tabletbl_sts_cust.InitVars
            End If
        End If
        Me.tabletbl_sts_cust_glb = CType(MyBase.Tables("tbl_sts_cust_glb"),tbl_sts_cust_glbDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_sts_cust_glb) Is Nothing) Then
                Me.tabletbl_sts_cust_glb.InitVars
            End If
        End If
        Me.tabletbl_sts_lng_s = CType(MyBase.Tables("tbl_sts_lng_s"),tbl_sts_lng_sDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_sts_lng_s) Is Nothing) Then
                Me.tabletbl_sts_lng_s.InitVars
            End If
        End If
        Me.tabletbl_sts_lng_t = CType(MyBase.Tables("tbl_sts_lng_t"),tbl_sts_lng_tDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_sts_lng_t) Is Nothing) Then
                Me.tabletbl_sts_lng_t.InitVars
            End If
        End If
        Me.tabletbl_sts_cat = CType(MyBase.Tables("tbl_sts_cat"),tbl_sts_catDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_sts_cat) Is Nothing) Then
                Me.tabletbl_sts_cat.InitVars
            End If
        End If
        Me.tabletbl_sts_lng_cmb = CType(MyBase.Tables("tbl_sts_lng_cmb"),tbl_sts_lng_cmbDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_sts_lng_cmb) Is Nothing) Then
                Me.tabletbl_sts_lng_cmb.InitVars
            End If
        End If
        Me.tabletbl_sts_lng_cmb_glb = CType(MyBase.Tables("tbl_sts_lng_cmb_glb"),tbl_sts_lng_cmb_glbDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_sts_lng_cmb_glb) Is Nothing) Then
                Me.tabletbl_sts_lng_cmb_glb.InitVars
            End If
        End If
        Me.tabletbl_sts_cat_glb = CType(MyBase.Tables("tbl_sts_cat_glb"),tbl_sts_cat_glbDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_sts_cat_glb) Is Nothing) Then
                Me.tabletbl_sts_cat_glb.InitVars
            End If
        End If
        Me.tabletbl_sts_ord_adv = CType(MyBase.Tables("tbl_sts_ord_adv"),tbl_sts_ord_advDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_sts_ord_adv) Is Nothing) Then
                Me.tabletbl_sts_ord_adv.InitVars
            End If
        End If
        Me.tabletbl_sts_ord_adv_1 = CType(MyBase.Tables("tbl_sts_ord_adv_1"),tbl_sts_ord_adv_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_sts_ord_adv_1) Is Nothing) Then
                Me.tabletbl_sts_ord_adv_1.InitVars
            End If
        End If
        Me.tabletbl_sts_lng_s_glb = CType(MyBase.Tables("tbl_sts_lng_s_glb"),tbl_sts_lng_s_glbDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_sts_lng_s_glb) Is Nothing) Then
                Me.tabletbl_sts_lng_s_glb.InitVars
            End If
        End If
        Me.tabletbl_sts_lng_t_glb = CType(MyBase.Tables("tbl_sts_lng_t_glb"),tbl_sts_lng_t_glbDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_sts_lng_t_glb) Is Nothing) Then
                Me.tabletbl_sts_lng_t_glb.InitVars
            End If
        End If
        Me.tabletbl_test = CType(MyBase.Tables("tbl_test"),tbl_testDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_test) Is Nothing) Then
                Me.tabletbl_test.InitVars
            End If
        End If
        Me.tabletbl_sts_ord_m_1 = CType(MyBase.Tables("tbl_sts_ord_m_1"),tbl_sts_ord_m_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_sts_ord_m_1) Is Nothing) Then
                Me.tabletbl_sts_ord_m_1.InitVars
            End If
        End If
    End Sub
    
End Class

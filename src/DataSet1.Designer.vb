'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet1"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Private tabletbl_cheq As tbl_cheqDataTable
    
    Private tabletbl_ghore_keshi As tbl_ghore_keshiDataTable
    
    Private tableview_bardasht_hesab As view_bardasht_hesabDataTable
    
    Private tableview_pardakht_vam As view_pardakht_vamDataTable
    
    Private tabletbl_moshtari As tbl_moshtariDataTable
    
    Private tablelist_hesab As list_hesabDataTable
    
    Private tabletbl_variz_bardasht As tbl_variz_bardashtDataTable
    
    Private tablerep_all_vam As rep_all_vamDataTable
    
    Private tabletbl_daftar_aghsat As tbl_daftar_aghsatDataTable
    
    Private tableaghsat_moavagh As aghsat_moavaghDataTable
    
    Private tabletbl_taraz_kol As tbl_taraz_kolDataTable
    
    Private tablezamenin As zameninDataTable
    
    Private tabletbl_rep_vam_jari As tbl_rep_vam_jariDataTable
    
    Private tabletbl_sandoogh_motofareghe As tbl_sandoogh_motofaregheDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("tbl_cheq")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_cheqDataTable(ds.Tables("tbl_cheq")))
            End If
            If (Not (ds.Tables("tbl_ghore_keshi")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_ghore_keshiDataTable(ds.Tables("tbl_ghore_keshi")))
            End If
            If (Not (ds.Tables("view_bardasht_hesab")) Is Nothing) Then
                MyBase.Tables.Add(New view_bardasht_hesabDataTable(ds.Tables("view_bardasht_hesab")))
            End If
            If (Not (ds.Tables("view_pardakht_vam")) Is Nothing) Then
                MyBase.Tables.Add(New view_pardakht_vamDataTable(ds.Tables("view_pardakht_vam")))
            End If
            If (Not (ds.Tables("tbl_moshtari")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_moshtariDataTable(ds.Tables("tbl_moshtari")))
            End If
            If (Not (ds.Tables("list_hesab")) Is Nothing) Then
                MyBase.Tables.Add(New list_hesabDataTable(ds.Tables("list_hesab")))
            End If
            If (Not (ds.Tables("tbl_variz_bardasht")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_variz_bardashtDataTable(ds.Tables("tbl_variz_bardasht")))
            End If
            If (Not (ds.Tables("rep_all_vam")) Is Nothing) Then
                MyBase.Tables.Add(New rep_all_vamDataTable(ds.Tables("rep_all_vam")))
            End If
            If (Not (ds.Tables("tbl_daftar_aghsat")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_daftar_aghsatDataTable(ds.Tables("tbl_daftar_aghsat")))
            End If
            If (Not (ds.Tables("aghsat_moavagh")) Is Nothing) Then
                MyBase.Tables.Add(New aghsat_moavaghDataTable(ds.Tables("aghsat_moavagh")))
            End If
            If (Not (ds.Tables("tbl_taraz_kol")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_taraz_kolDataTable(ds.Tables("tbl_taraz_kol")))
            End If
            If (Not (ds.Tables("zamenin")) Is Nothing) Then
                MyBase.Tables.Add(New zameninDataTable(ds.Tables("zamenin")))
            End If
            If (Not (ds.Tables("tbl_rep_vam_jari")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_rep_vam_jariDataTable(ds.Tables("tbl_rep_vam_jari")))
            End If
            If (Not (ds.Tables("tbl_sandoogh_motofareghe")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_sandoogh_motofaregheDataTable(ds.Tables("tbl_sandoogh_motofareghe")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_cheq() As tbl_cheqDataTable
        Get
            Return Me.tabletbl_cheq
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_ghore_keshi() As tbl_ghore_keshiDataTable
        Get
            Return Me.tabletbl_ghore_keshi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property view_bardasht_hesab() As view_bardasht_hesabDataTable
        Get
            Return Me.tableview_bardasht_hesab
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property view_pardakht_vam() As view_pardakht_vamDataTable
        Get
            Return Me.tableview_pardakht_vam
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_moshtari() As tbl_moshtariDataTable
        Get
            Return Me.tabletbl_moshtari
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property list_hesab() As list_hesabDataTable
        Get
            Return Me.tablelist_hesab
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_variz_bardasht() As tbl_variz_bardashtDataTable
        Get
            Return Me.tabletbl_variz_bardasht
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rep_all_vam() As rep_all_vamDataTable
        Get
            Return Me.tablerep_all_vam
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_daftar_aghsat() As tbl_daftar_aghsatDataTable
        Get
            Return Me.tabletbl_daftar_aghsat
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aghsat_moavagh() As aghsat_moavaghDataTable
        Get
            Return Me.tableaghsat_moavagh
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_taraz_kol() As tbl_taraz_kolDataTable
        Get
            Return Me.tabletbl_taraz_kol
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property zamenin() As zameninDataTable
        Get
            Return Me.tablezamenin
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_rep_vam_jari() As tbl_rep_vam_jariDataTable
        Get
            Return Me.tabletbl_rep_vam_jari
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_sandoogh_motofareghe() As tbl_sandoogh_motofaregheDataTable
        Get
            Return Me.tabletbl_sandoogh_motofareghe
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DataSet1 = CType(MyBase.Clone,DataSet1)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("tbl_cheq")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_cheqDataTable(ds.Tables("tbl_cheq")))
            End If
            If (Not (ds.Tables("tbl_ghore_keshi")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_ghore_keshiDataTable(ds.Tables("tbl_ghore_keshi")))
            End If
            If (Not (ds.Tables("view_bardasht_hesab")) Is Nothing) Then
                MyBase.Tables.Add(New view_bardasht_hesabDataTable(ds.Tables("view_bardasht_hesab")))
            End If
            If (Not (ds.Tables("view_pardakht_vam")) Is Nothing) Then
                MyBase.Tables.Add(New view_pardakht_vamDataTable(ds.Tables("view_pardakht_vam")))
            End If
            If (Not (ds.Tables("tbl_moshtari")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_moshtariDataTable(ds.Tables("tbl_moshtari")))
            End If
            If (Not (ds.Tables("list_hesab")) Is Nothing) Then
                MyBase.Tables.Add(New list_hesabDataTable(ds.Tables("list_hesab")))
            End If
            If (Not (ds.Tables("tbl_variz_bardasht")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_variz_bardashtDataTable(ds.Tables("tbl_variz_bardasht")))
            End If
            If (Not (ds.Tables("rep_all_vam")) Is Nothing) Then
                MyBase.Tables.Add(New rep_all_vamDataTable(ds.Tables("rep_all_vam")))
            End If
            If (Not (ds.Tables("tbl_daftar_aghsat")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_daftar_aghsatDataTable(ds.Tables("tbl_daftar_aghsat")))
            End If
            If (Not (ds.Tables("aghsat_moavagh")) Is Nothing) Then
                MyBase.Tables.Add(New aghsat_moavaghDataTable(ds.Tables("aghsat_moavagh")))
            End If
            If (Not (ds.Tables("tbl_taraz_kol")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_taraz_kolDataTable(ds.Tables("tbl_taraz_kol")))
            End If
            If (Not (ds.Tables("zamenin")) Is Nothing) Then
                MyBase.Tables.Add(New zameninDataTable(ds.Tables("zamenin")))
            End If
            If (Not (ds.Tables("tbl_rep_vam_jari")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_rep_vam_jariDataTable(ds.Tables("tbl_rep_vam_jari")))
            End If
            If (Not (ds.Tables("tbl_sandoogh_motofareghe")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_sandoogh_motofaregheDataTable(ds.Tables("tbl_sandoogh_motofareghe")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletbl_cheq = CType(MyBase.Tables("tbl_cheq"),tbl_cheqDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_cheq) Is Nothing) Then
                Me.tabletbl_cheq.InitVars
            End If
        End If
        Me.tabletbl_ghore_keshi = CType(MyBase.Tables("tbl_ghore_keshi"),tbl_ghore_keshiDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_ghore_keshi) Is Nothing) Then
                Me.tabletbl_ghore_keshi.InitVars
            End If
        End If
        Me.tableview_bardasht_hesab = CType(MyBase.Tables("view_bardasht_hesab"),view_bardasht_hesabDataTable)
        If (initTable = true) Then
            If (Not (Me.tableview_bardasht_hesab) Is Nothing) Then
                Me.tableview_bardasht_hesab.InitVars
            End If
        End If
        Me.tableview_pardakht_vam = CType(MyBase.Tables("view_pardakht_vam"),view_pardakht_vamDataTable)
        If (initTable = true) Then
            If (Not (Me.tableview_pardakht_vam) Is Nothing) Then
                Me.tableview_pardakht_vam.InitVars
            End If
        End If
        Me.tabletbl_moshtari = CType(MyBase.Tables("tbl_moshtari"),tbl_moshtariDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_moshtari) Is Nothing) Then
                Me.tabletbl_moshtari.InitVars
            End If
        End If
        Me.tablelist_hesab = CType(MyBase.Tables("list_hesab"),list_hesabDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelist_hesab) Is Nothing) Then
                Me.tablelist_hesab.InitVars
            End If
        End If
        Me.tabletbl_variz_bardasht = CType(MyBase.Tables("tbl_variz_bardasht"),tbl_variz_bardashtDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_variz_bardasht) Is Nothing) Then
                Me.tabletbl_variz_bardasht.InitVars
            End If
        End If
        Me.tablerep_all_vam = CType(MyBase.Tables("rep_all_vam"),rep_all_vamDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerep_all_vam) Is Nothing) Then
                Me.tablerep_all_vam.InitVars
            End If
        End If
        Me.tabletbl_daftar_aghsat = CType(MyBase.Tables("tbl_daftar_aghsat"),tbl_daftar_aghsatDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_daftar_aghsat) Is Nothing) Then
                Me.tabletbl_daftar_aghsat.InitVars
            End If
        End If
        Me.tableaghsat_moavagh = CType(MyBase.Tables("aghsat_moavagh"),aghsat_moavaghDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaghsat_moavagh) Is Nothing) Then
                Me.tableaghsat_moavagh.InitVars
            End If
        End If
        Me.tabletbl_taraz_kol = CType(MyBase.Tables("tbl_taraz_kol"),tbl_taraz_kolDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_taraz_kol) Is Nothing) Then
                Me.tabletbl_taraz_kol.InitVars
            End If
        End If
        Me.tablezamenin = CType(MyBase.Tables("zamenin"),zameninDataTable)
        If (initTable = true) Then
            If (Not (Me.tablezamenin) Is Nothing) Then
                Me.tablezamenin.InitVars
            End If
        End If
        Me.tabletbl_rep_vam_jari = CType(MyBase.Tables("tbl_rep_vam_jari"),tbl_rep_vam_jariDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_rep_vam_jari) Is Nothing) Then
                Me.tabletbl_rep_vam_jari.InitVars
            End If
        End If
        Me.tabletbl_sandoogh_motofareghe = CType(MyBase.Tables("tbl_sandoogh_motofareghe"),tbl_sandoogh_motofaregheDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_sandoogh_motofareghe) Is Nothing) Then
                Me.tabletbl_sandoogh_motofareghe.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet1"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletbl_cheq = New tbl_cheqDataTable()
        MyBase.Tables.Add(Me.tabletbl_cheq)
        Me.tabletbl_ghore_keshi = New tbl_ghore_keshiDataTable()
        MyBase.Tables.Add(Me.tabletbl_ghore_keshi)
        Me.tableview_bardasht_hesab = New view_bardasht_hesabDataTable()
        MyBase.Tables.Add(Me.tableview_bardasht_hesab)
        Me.tableview_pardakht_vam = New view_pardakht_vamDataTable()
        MyBase.Tables.Add(Me.tableview_pardakht_vam)
        Me.tabletbl_moshtari = New tbl_moshtariDataTable()
        MyBase.Tables.Add(Me.tabletbl_moshtari)
        Me.tablelist_hesab = New list_hesabDataTable()
        MyBase.Tables.Add(Me.tablelist_hesab)
        Me.tabletbl_variz_bardasht = New tbl_variz_bardashtDataTable()
        MyBase.Tables.Add(Me.tabletbl_variz_bardasht)
        Me.tablerep_all_vam = New rep_all_vamDataTable()
        MyBase.Tables.Add(Me.tablerep_all_vam)
        Me.tabletbl_daftar_aghsat = New tbl_daftar_aghsatDataTable()
        MyBase.Tables.Add(Me.tabletbl_daftar_aghsat)
        Me.tableaghsat_moavagh = New aghsat_moavaghDataTable()
        MyBase.Tables.Add(Me.tableaghsat_moavagh)
        Me.tabletbl_taraz_kol = New tbl_taraz_kolDataTable()
        MyBase.Tables.Add(Me.tabletbl_taraz_kol)
        Me.tablezamenin = New zameninDataTable()
        MyBase.Tables.Add(Me.tablezamenin)
        Me.tabletbl_rep_vam_jari = New tbl_rep_vam_jariDataTable()
        MyBase.Tables.Add(Me.tabletbl_rep_vam_jari)
        Me.tabletbl_sandoogh_motofareghe = New tbl_sandoogh_motofaregheDataTable()
        MyBase.Tables.Add(Me.tabletbl_sandoogh_motofareghe)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetbl_cheq() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetbl_ghore_keshi() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeview_bardasht_hesab() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeview_pardakht_vam() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetbl_moshtari() As Boolean
        Return false
    End Function
    
End Class

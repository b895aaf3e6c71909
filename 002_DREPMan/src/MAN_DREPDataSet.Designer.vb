Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<System.Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 System.Xml.Serialization.XmlRootAttribute("MAN_DREPDataSet"),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class MAN_DREPDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablecolors_table As colors_tableDataTable
    
    Private tabledate As dateDataTable
    
    Private tabledbo_Actl2MstrNIIN As dbo_Actl2MstrNIINDataTable
    
    Private tabledbo_ApplicationData As dbo_ApplicationDataDataTable
    
    Private tabledbo_CatalogDataItemData As dbo_CatalogDataItemDataDataTable
    
    Private tabledbo_MasterQueryTable As dbo_MasterQueryTableDataTable
    
    Private tabledbo_nsn_niin_id_xref As dbo_nsn_niin_id_xrefDataTable
    
    Private tabledbo_part_depot As dbo_part_depotDataTable
    
    Private tabledbo_part_description As dbo_part_descriptionDataTable
    
    Private tabledbo_part_model As dbo_part_modelDataTable
    
    Private tabledbo_RepairData As dbo_RepairDataDataTable
    
    Private tabledbo_requisition As dbo_requisitionDataTable
    
    Private tabledbo_spt_results As dbo_spt_resultsDataTable
    
    Private tabledbo_tblDataDates As dbo_tblDataDatesDataTable
    
    Private tableLocal As LocalDataTable
    
    Private tableMTP_master As MTP_masterDataTable
    
    Private tablepast_repair As past_repairDataTable
    
    Private tableproblems_table As problems_tableDataTable
    
    Private tableswitchboard_items As switchboard_itemsDataTable
    
    Private tabletargets As targetsDataTable
    
    Private tabletemp_table_subs_in_2_column_format As temp_table_subs_in_2_column_formatDataTable
    
    Private tableversion As versionDataTable
    
    Private tableworking_level As working_levelDataTable
    
    Private table1a_MTP_master As _1a_MTP_masterDataTable
    
    Private table4_NRO As _4_NRODataTable
    
    Private tablecount_subs As count_subsDataTable
    
    Private tableMTAA_BO_BURNDOWN_DATA As MTAA_BO_BURNDOWN_DATADataTable
    
    Private tableSelect_Airframe_by_NIIN As Select_Airframe_by_NIINDataTable
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("colors_table")) Is Nothing) Then
                MyBase.Tables.Add(New colors_tableDataTable(ds.Tables("colors_table")))
            End If
            If (Not (ds.Tables("date")) Is Nothing) Then
                MyBase.Tables.Add(New dateDataTable(ds.Tables("date")))
            End If
            If (Not (ds.Tables("dbo_Actl2MstrNIIN")) Is Nothing) Then
                MyBase.Tables.Add(New dbo_Actl2MstrNIINDataTable(ds.Tables("dbo_Actl2MstrNIIN")))
            End If
            If (Not (ds.Tables("dbo_ApplicationData")) Is Nothing) Then
                MyBase.Tables.Add(New dbo_ApplicationDataDataTable(ds.Tables("dbo_ApplicationData")))
            End If
            If (Not (ds.Tables("dbo_CatalogDataItemData")) Is Nothing) Then
                MyBase.Tables.Add(New dbo_CatalogDataItemDataDataTable(ds.Tables("dbo_CatalogDataItemData")))
            End If
            If (Not (ds.Tables("dbo_MasterQueryTable")) Is Nothing) Then
                MyBase.Tables.Add(New dbo_MasterQueryTableDataTable(ds.Tables("dbo_MasterQueryTable")))
            End If
            If (Not (ds.Tables("dbo_nsn_niin_id_xref")) Is Nothing) Then
                MyBase.Tables.Add(New dbo_nsn_niin_id_xrefDataTable(ds.Tables("dbo_nsn_niin_id_xref")))
            End If
            If (Not (ds.Tables("dbo_part_depot")) Is Nothing) Then
                MyBase.Tables.Add(New dbo_part_depotDataTable(ds.Tables("dbo_part_depot")))
            End If
            If (Not (ds.Tables("dbo_part_description")) Is Nothing) Then
                MyBase.Tables.Add(New dbo_part_descriptionDataTable(ds.Tables("dbo_part_description")))
            End If
            If (Not (ds.Tables("dbo_part_model")) Is Nothing) Then
                MyBase.Tables.Add(New dbo_part_modelDataTable(ds.Tables("dbo_part_model")))
            End If
            If (Not (ds.Tables("dbo_RepairData")) Is Nothing) Then
                MyBase.Tables.Add(New dbo_RepairDataDataTable(ds.Tables("dbo_RepairData")))
            End If
            If (Not (ds.Tables("dbo_requisition")) Is Nothing) Then
                MyBase.Tables.Add(New dbo_requisitionDataTable(ds.Tables("dbo_requisition")))
            End If
            If (Not (ds.Tables("dbo_spt_results")) Is Nothing) Then
                MyBase.Tables.Add(New dbo_spt_resultsDataTable(ds.Tables("dbo_spt_results")))
            End If
            If (Not (ds.Tables("dbo_tblDataDates")) Is Nothing) Then
                MyBase.Tables.Add(New dbo_tblDataDatesDataTable(ds.Tables("dbo_tblDataDates")))
            End If
            If (Not (ds.Tables("Local")) Is Nothing) Then
                MyBase.Tables.Add(New LocalDataTable(ds.Tables("Local")))
            End If
            If (Not (ds.Tables("MTP_master")) Is Nothing) Then
                MyBase.Tables.Add(New MTP_masterDataTable(ds.Tables("MTP_master")))
            End If
            If (Not (ds.Tables("past_repair")) Is Nothing) Then
                MyBase.Tables.Add(New past_repairDataTable(ds.Tables("past_repair")))
            End If
            If (Not (ds.Tables("problems_table")) Is Nothing) Then
                MyBase.Tables.Add(New problems_tableDataTable(ds.Tables("problems_table")))
            End If
            If (Not (ds.Tables("switchboard items")) Is Nothing) Then
                MyBase.Tables.Add(New switchboard_itemsDataTable(ds.Tables("switchboard items")))
            End If
            If (Not (ds.Tables("targets")) Is Nothing) Then
                MyBase.Tables.Add(New targetsDataTable(ds.Tables("targets")))
            End If
            If (Not (ds.Tables("temp table subs in 2 column format")) Is Nothing) Then
                MyBase.Tables.Add(New temp_table_subs_in_2_column_formatDataTable(ds.Tables("temp table subs in 2 column format")))
            End If
            If (Not (ds.Tables("version")) Is Nothing) Then
                MyBase.Tables.Add(New versionDataTable(ds.Tables("version")))
            End If
            If (Not (ds.Tables("working_level")) Is Nothing) Then
                MyBase.Tables.Add(New working_levelDataTable(ds.Tables("working_level")))
            End If
            If (Not (ds.Tables("1a_MTP_master")) Is Nothing) Then
                MyBase.Tables.Add(New _1a_MTP_masterDataTable(ds.Tables("1a_MTP_master")))
            End If
            If (Not (ds.Tables("4_NRO")) Is Nothing) Then
                MyBase.Tables.Add(New _4_NRODataTable(ds.Tables("4_NRO")))
            End If
            If (Not (ds.Tables("count subs")) Is Nothing) Then
                MyBase.Tables.Add(New count_subsDataTable(ds.Tables("count subs")))
            End If
            If (Not (ds.Tables("MTAA BO BURNDOWN DATA")) Is Nothing) Then
                MyBase.Tables.Add(New MTAA_BO_BURNDOWN_DATADataTable(ds.Tables("MTAA BO BURNDOWN DATA")))
            End If
            If (Not (ds.Tables("Select Airframe by NIIN")) Is Nothing) Then
                MyBase.Tables.Add(New Select_Airframe_by_NIINDataTable(ds.Tables("Select Airframe by NIIN")))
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
    Public ReadOnly Property colors_table() As colors_tableDataTable
        Get
            Return Me.tablecolors_table
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _date() As dateDataTable
        Get
            Return Me.tabledate
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dbo_Actl2MstrNIIN() As dbo_Actl2MstrNIINDataTable
        Get
            Return Me.tabledbo_Actl2MstrNIIN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dbo_ApplicationData() As dbo_ApplicationDataDataTable
        Get
            Return Me.tabledbo_ApplicationData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dbo_CatalogDataItemData() As dbo_CatalogDataItemDataDataTable
        Get
            Return Me.tabledbo_CatalogDataItemData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dbo_MasterQueryTable() As dbo_MasterQueryTableDataTable
        Get
            Return Me.tabledbo_MasterQueryTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dbo_nsn_niin_id_xref() As dbo_nsn_niin_id_xrefDataTable
        Get
            Return Me.tabledbo_nsn_niin_id_xref
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dbo_part_depot() As dbo_part_depotDataTable
        Get
            Return Me.tabledbo_part_depot
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dbo_part_description() As dbo_part_descriptionDataTable
        Get
            Return Me.tabledbo_part_description
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dbo_part_model() As dbo_part_modelDataTable
        Get
            Return Me.tabledbo_part_model
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dbo_RepairData() As dbo_RepairDataDataTable
        Get
            Return Me.tabledbo_RepairData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dbo_requisition() As dbo_requisitionDataTable
        Get
            Return Me.tabledbo_requisition
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dbo_spt_results() As dbo_spt_resultsDataTable
        Get
            Return Me.tabledbo_spt_results
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dbo_tblDataDates() As dbo_tblDataDatesDataTable
        Get
            Return Me.tabledbo_tblDataDates
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Local() As LocalDataTable
        Get
            Return Me.tableLocal
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MTP_master() As MTP_masterDataTable
        Get
            Return Me.tableMTP_master
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property past_repair() As past_repairDataTable
        Get
            Return Me.tablepast_repair
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property problems_table() As problems_tableDataTable
        Get
            Return Me.tableproblems_table
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property switchboard_items() As switchboard_itemsDataTable
        Get
            Return Me.tableswitchboard_items
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property targets() As targetsDataTable
        Get
            Return Me.tabletargets
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property temp_table_subs_in_2_column_format() As temp_table_subs_in_2_column_formatDataTable
        Get
            Return Me.tabletemp_table_subs_in_2_column_format
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property version() As versionDataTable
        Get
            Return Me.tableversion
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property working_level() As working_levelDataTable
        Get
            Return Me.tableworking_level
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _1a_MTP_master() As _1a_MTP_masterDataTable
        Get
            Return Me.table1a_MTP_master
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _4_NRO() As _4_NRODataTable
        Get
            Return Me.table4_NRO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property count_subs() As count_subsDataTable
        Get
            Return Me.tablecount_subs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MTAA_BO_BURNDOWN_DATA() As MTAA_BO_BURNDOWN_DATADataTable
        Get
            Return Me.tableMTAA_BO_BURNDOWN_DATA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Select_Airframe_by_NIIN() As Select_Airframe_by_NIINDataTable
        Get
            Return Me.tableSelect_Airframe_by_NIIN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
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
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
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
        Dim cln As MAN_DREPDataSet = CType(MyBase.Clone,MAN_DREPDataSet)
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
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class MAN_DREPDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
        Me.tablecolors_table = CType(MyBase.Tables("colors_table"),colors_tableDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecolors_table) Is Nothing) Then
                Me.tablecolors_table.InitVars
            End If
        End If
        Me.tabledate = CType(MyBase.Tables("date"),dateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledate) Is Nothing) Then
                Me.tabledate.InitVars
            End If
        End If
        Me.tabledbo_Actl2MstrNIIN = CType(MyBase.Tables("dbo_Actl2MstrNIIN"),dbo_Actl2MstrNIINDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledbo_Actl2MstrNIIN) Is Nothing) Then
                Me.tabledbo_Actl2MstrNIIN.InitVars
            End If
        End If
        Me.tabledbo_ApplicationData = CType(MyBase.Tables("dbo_ApplicationData"),dbo_ApplicationDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledbo_ApplicationData) Is Nothing) Then
                Me.tabledbo_ApplicationData.InitVars
            End If
        End If
        Me.tabledbo_CatalogDataItemData = CType(MyBase.Tables("dbo_CatalogDataItemData"),dbo_CatalogDataItemDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledbo_CatalogDataItemData) Is Nothing) Then
                Me.tabledbo_CatalogDataItemData.InitVars
            End If
        End If
        Me.tabledbo_MasterQueryTable = CType(MyBase.Tables("dbo_MasterQueryTable"),dbo_MasterQueryTableDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledbo_MasterQueryTable) Is Nothing) Then
                Me.tabledbo_MasterQueryTable.InitVars
            End If
        End If
        Me.tabledbo_nsn_niin_id_xref = CType(MyBase.Tables("dbo_nsn_niin_id_xref"),dbo_nsn_niin_id_xrefDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledbo_nsn_niin_id_xref) Is Nothing) Then
                Me.tabledbo_nsn_niin_id_xref.InitVars
            End If
        End If
        Me.tabledbo_part_depot = CType(MyBase.Tables("dbo_part_depot"),dbo_part_depotDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledbo_part_depot) Is Nothing) Then
                Me.tabledbo_part_depot.InitVars
            End If
        End If
        Me.tabledbo_part_description = CType(MyBase.Tables("dbo_part_description"),dbo_part_descriptionDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledbo_part_description) Is Nothing) Then
                Me.tabledbo_part_description.InitVars
            End If
        End If
        Me.tabledbo_part_model = CType(MyBase.Tables("dbo_part_model"),dbo_part_modelDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledbo_part_model) Is Nothing) Then
                Me.tabledbo_part_model.InitVars
            End If
        End If
        Me.tabledbo_RepairData = CType(MyBase.Tables("dbo_RepairData"),dbo_RepairDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledbo_RepairData) Is Nothing) Then
                Me.tabledbo_RepairData.InitVars
            End If
        End If
        Me.tabledbo_requisition = CType(MyBase.Tables("dbo_requisition"),dbo_requisitionDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledbo_requisition) Is Nothing) Then
                Me.tabledbo_requisition.InitVars
            End If
        End If
        Me.tabledbo_spt_results = CType(MyBase.Tables("dbo_spt_results"),dbo_spt_resultsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledbo_spt_results) Is Nothing) Then
                Me.tabledbo_spt_results.InitVars
            End If
        End If
        Me.tabledbo_tblDataDates = CType(MyBase.Tables("dbo_tblDataDates"),dbo_tblDataDatesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledbo_tblDataDates) Is Nothing) Then
                Me.tabledbo_tblDataDates.InitVars
            End If
        End If
        Me.tableLocal = CType(MyBase.Tables("Local"),LocalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLocal) Is Nothing) Then
                Me.tableLocal.InitVars
            End If
        End If
        Me.tableMTP_master = CType(MyBase.Tables("MTP_master"),MTP_masterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMTP_master) Is Nothing) Then
                Me.tableMTP_master.InitVars
            End If
        End If
        Me.tablepast_repair = CType(MyBase.Tables("past_repair"),past_repairDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepast_repair) Is Nothing) Then
                Me.tablepast_repair.InitVars
            End If
        End If
        Me.tableproblems_table = CType(MyBase.Tables("problems_table"),problems_tableDataTable)
        If (initTable = true) Then
            If (Not (Me.tableproblems_table) Is Nothing) Then
                Me.tableproblems_table.InitVars
            End If
        End If
        Me.tableswitchboard_items = CType(MyBase.Tables("switchboard items"),switchboard_itemsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableswitchboard_items) Is Nothing) Then
                Me.tableswitchboard_items.InitVars
            End If
        End If
        Me.tabletargets = CType(MyBase.Tables("targets"),targetsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletargets) Is Nothing) Then
                Me.tabletargets.InitVars
            End If
        End If
        Me.tabletemp_table_subs_in_2_column_format = CType(MyBase.Tables("temp table subs in 2 column format"),temp_table_subs_in_2_column_formatDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletemp_table_subs_in_2_column_format) Is Nothing) Then
                Me.tabletemp_table_subs_in_2_column_format.InitVars
            End If
        End If
        Me.tableversion = CType(MyBase.Tables("version"),versionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableversion) Is Nothing) Then
                Me.tableversion.InitVars
            End If
        End If
        Me.tableworking_level = CType(MyBase.Tables("working_level"),working_levelDataTable)
        If (initTable = true) Then
            If (Not (Me.tableworking_level) Is Nothing) Then
                Me.tableworking_level.InitVars
            End If
        End If
        Me.table1a_MTP_master = CType(MyBase.Tables("1a_MTP_master"),_1a_MTP_masterDataTable)
        If (initTable = true) Then
            If (Not (Me.table1a_MTP_master) Is Nothing) Then
                Me.table1a_MTP_master.InitVars
            End If
        End If
        Me.table4_NRO = CType(MyBase.Tables("4_NRO"),_4_NRODataTable)
        If (initTable = true) Then
            If (Not (Me.table4_NRO) Is Nothing) Then
                Me.table4_NRO.InitVars
            End If
        End If
        Me.tablecount_subs = CType(MyBase.Tables("count subs"),count_subsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecount_subs) Is Nothing) Then
                Me.tablecount_subs.InitVars
            End If
        End If
        Me.tableMTAA_BO_BURNDOWN_DATA = CType(MyBase.Tables("MTAA BO BURNDOWN DATA"),MTAA_BO_BURNDOWN_DATADataTable)
        If (initTable = true) Then
            If (Not (Me.tableMTAA_BO_BURNDOWN_DATA) Is Nothing) Then
                Me.tableMTAA_BO_BURNDOWN_DATA.InitVars
            End If
        End If
        Me.tableSelect_Airframe_by_NIIN = CType(MyBase.Tables("Select Airframe by NIIN"),Select_Airframe_by_NIINDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSelect_Airframe_by_NIIN) Is Nothing) Then
                Me.tableSelect_Airframe_by_NIIN.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "MAN_DREPDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/MAN_DREPDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablecolors_table = New colors_tableDataTable()
        MyBase.Tables.Add(Me.tablecolors_table)
        Me.tabledate = New dateDataTable()
        MyBase.Tables.Add(Me.tabledate)
        Me.tabledbo_Actl2MstrNIIN = New dbo_Actl2MstrNIINDataTable()
        MyBase.Tables.Add(Me.tabledbo_Actl2MstrNIIN)
        Me.tabledbo_ApplicationData = New dbo_ApplicationDataDataTable()
        MyBase.Tables.Add(Me.tabledbo_ApplicationData)
        Me.tabledbo_CatalogDataItemData = New dbo_CatalogDataItemDataDataTable()
        MyBase.Tables.Add(Me.tabledbo_CatalogDataItemData)
        Me.tabledbo_MasterQueryTable = New dbo_MasterQueryTableDataTable()
        MyBase.Tables.Add(Me.tabledbo_MasterQueryTable)
        Me.tabledbo_nsn_niin_id_xref = New dbo_nsn_niin_id_xrefDataTable()
        MyBase.Tables.Add(Me.tabledbo_nsn_niin_id_xref)
        Me.tabledbo_part_depot = New dbo_part_depotDataTable()
        MyBase.Tables.Add(Me.tabledbo_part_depot)
        Me.tabledbo_part_description = New dbo_part_descriptionDataTable()
        MyBase.Tables.Add(Me.tabledbo_part_description)
        Me.tabledbo_part_model = New dbo_part_modelDataTable()
        MyBase.Tables.Add(Me.tabledbo_part_model)
        Me.tabledbo_RepairData = New dbo_RepairDataDataTable()
        MyBase.Tables.Add(Me.tabledbo_RepairData)
        Me.tabledbo_requisition = New dbo_requisitionDataTable()
        MyBase.Tables.Add(Me.tabledbo_requisition)
        Me.tabledbo_spt_results = New dbo_spt_resultsDataTable()
        MyBase.Tables.Add(Me.tabledbo_spt_results)
        Me.tabledbo_tblDataDates = New dbo_tblDataDatesDataTable()
        MyBase.Tables.Add(Me.tabledbo_tblDataDates)
        Me.tableLocal = New LocalDataTable()
        MyBase.Tables.Add(Me.tableLocal)
        Me.tableMTP_master = New MTP_masterDataTable()
        MyBase.Tables.Add(Me.tableMTP_master)
        Me.tablepast_repair = New past_repairDataTable()
        MyBase.Tables.Add(Me.tablepast_repair)
        Me.tableproblems_table = New problems_tableDataTable()
        MyBase.Tables.Add(Me.tableproblems_table)
        Me.tableswitchboard_items = New switchboard_itemsDataTable()
        MyBase.Tables.Add(Me.tableswitchboard_items)
        Me.tabletargets = New targetsDataTable()
        MyBase.Tables.Add(Me.tabletargets)
        Me.tabletemp_table_subs_in_2_column_format = New temp_table_subs_in_2_column_formatDataTable()
        MyBase.Tables.Add(Me.tabletemp_table_subs_in_2_column_format)
        Me.tableversion = New versionDataTable()
        MyBase.Tables.Add(Me.tableversion)
        Me.tableworking_level = New working_levelDataTable()
        MyBase.Tables.Add(Me.tableworking_level)
        Me.table1a_MTP_master = New _1a_MTP_masterDataTable()
        MyBase.Tables.Add(Me.table1a_MTP_master)
        Me.table4_NRO = New _4_NRODataTable()
        MyBase.Tables.Add(Me.table4_NRO)
        Me.tablecount_subs = New count_subsDataTable()
        MyBase.Tables.Add(Me.tablecount_subs)
        Me.tableMTAA_BO_BURNDOWN_DATA = New MTAA_BO_BURNDOWN_DATADataTable()
        MyBase.Tables.Add(Me.tableMTAA_BO_BURNDOWN_DATA)
        Me.tableSelect_Airframe_by_NIIN = New Select_Airframe_by_NIINDataTable()
        MyBase.Tables.Add(Me.tableSelect_Airframe_by_NIIN)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecolors_table() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerialize_date() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedbo_Actl2MstrNIIN() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedbo_ApplicationData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedbo_CatalogDataItemData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedbo_MasterQueryTable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedbo_nsn_niin_id_xref() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedbo_part_depot() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedbo_part_description() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedbo_part_model() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedbo_RepairData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedbo_requisition() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedbo_spt_results() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedbo_tblDataDates() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeLocal() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMTP_master() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializepast_repair() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeproblems_table() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeswitchboard_items() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetargets() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetemp_table_subs_in_2_column_format() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeversion() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeworking_level() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerialize_1a_MTP_master() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerialize_4_NRO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecount_subs() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMTAA_BO_BURNDOWN_DATA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSelect_Airframe_by_NIIN() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As MAN_DREPDataSet = New MAN_DREPDataSet()
        Dim complexType As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim schemaSequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim anyElement As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        anyElement.Namespace = ds.Namespace
        schemaSequence.Items.Add(anyElement)
        complexType.Particle = schemaSequence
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
                            Return complexType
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
        Return complexType
    End Function
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class colors_tableDataTable
        Inherits Global.System.Data.TypedTableBase(Of colors_tableRow)
        
        Private columnColor As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "colors_table"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As colors_tableRow
            Get
                Return CType(Me.Rows(index),colors_tableRow)
            End Get
        End Property
        
        Public Event colors_tableRowChanging As colors_tableRowChangeEventHandler
        
        Public Event colors_tableRowChanged As colors_tableRowChangeEventHandler
        
        Public Event colors_tableRowDeleting As colors_tableRowChangeEventHandler
        
        Public Event colors_tableRowDeleted As colors_tableRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addcolors_tableRow(ByVal row As colors_tableRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Namespace MAN_DREPDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class dbo_MasterQueryTableTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "dbo_MasterQueryTable"
            tableMapping.ColumnMappings.Add("NIIN", "NIIN")
            tableMapping.ColumnMappings.Add("StockClass", "StockClass")
            tableMapping.ColumnMappings.Add("Master_NSN", "Master_NSN")
            tableMapping.ColumnMappings.Add("Noun", "Noun")
            tableMapping.ColumnMappings.Add("IMS", "IMS")
            tableMapping.ColumnMappings.Add("PMS", "PMS")
            tableMapping.ColumnMappings.Add("MMAC", "MMAC")
            tableMapping.ColumnMappings.Add("SOR", "SOR")
            tableMapping.ColumnMappings.Add("Shop", "Shop")
            tableMapping.ColumnMappings.Add("WSPITSorEXPRESS", "WSPITSorEXPRESS")
            tableMapping.ColumnMappings.Add("WW_Serviceable", "WW_Serviceable")
            tableMapping.ColumnMappings.Add("Serviceable_Intransit", "Serviceable_Intransit")
            tableMapping.ColumnMappings.Add("RO", "RO")
            tableMapping.ColumnMappings.Add("PlusorMinusRO", "PlusorMinusRO")
            tableMapping.ColumnMappings.Add("QuarterlyDemandRate", "QuarterlyDemandRate")
            tableMapping.ColumnMappings.Add("FirstQuarterPastRepair", "FirstQuarterPastRepair")
            tableMapping.ColumnMappings.Add("SecondQuarterPastRepair", "SecondQuarterPastRepair")
            tableMapping.ColumnMappings.Add("ThirdQuarterPastRepair", "ThirdQuarterPastRepair")
            tableMapping.ColumnMappings.Add("PlusOrMinusDemand", "PlusOrMinusDemand")
            tableMapping.ColumnMappings.Add("ProjectedthisQuarter", "ProjectedthisQuarter")
            tableMapping.ColumnMappings.Add("ProducedthisQuarter", "ProducedthisQuarter")
            tableMapping.ColumnMappings.Add("On_Work_Order", "On_Work_Order")
            tableMapping.ColumnMappings.Add("BackordersMICAP", "BackordersMICAP")
            tableMapping.ColumnMappings.Add("MICAP_JCS_Flag", "MICAP_JCS_Flag")
            tableMapping.ColumnMappings.Add("BackordersYBQ", "BackordersYBQ")
            tableMapping.ColumnMappings.Add("BackordersPriority", "BackordersPriority")
            tableMapping.ColumnMappings.Add("BackordersRoutine", "BackordersRoutine")
            tableMapping.ColumnMappings.Add("BackordersFMS", "BackordersFMS")
            tableMapping.ColumnMappings.Add("BackordersTotal", "BackordersTotal")
            tableMapping.ColumnMappings.Add("ShopFlowDays", "ShopFlowDays")
            tableMapping.ColumnMappings.Add("ShopFlowDaysSRC", "ShopFlowDaysSRC")
            tableMapping.ColumnMappings.Add("CompMonthNYear", "CompMonthNYear")
            tableMapping.ColumnMappings.Add("BASE-NRTS-PCT", "BASE-NRTS-PCT")
            tableMapping.ColumnMappings.Add("BASE-REP-CYC-DAYS-SRC", "BASE-REP-CYC-DAYS-SRC")
            tableMapping.ColumnMappings.Add("DEP-REP-LEAD-TIME", "DEP-REP-LEAD-TIME")
            tableMapping.ColumnMappings.Add("OST-DAYS-SRC", "OST-DAYS-SRC")
            tableMapping.ColumnMappings.Add("PDM-NJR-REP-PCT", "PDM-NJR-REP-PCT")
            tableMapping.ColumnMappings.Add("ITEM-PSC", "ITEM-PSC")
            tableMapping.ColumnMappings.Add("AVG-BASE-NRTS-8", "AVG-BASE-NRTS-8")
            tableMapping.ColumnMappings.Add("AVG-BASE-NRTS-4", "AVG-BASE-NRTS-4")
            tableMapping.ColumnMappings.Add("AVG-BASE-RTS-8", "AVG-BASE-RTS-8")
            tableMapping.ColumnMappings.Add("AVG-BASE-RTS-4", "AVG-BASE-RTS-4")
            tableMapping.ColumnMappings.Add("DEP-REP-GENS-8", "DEP-REP-GENS-8")
            tableMapping.ColumnMappings.Add("DEP-REP-GENS-4", "DEP-REP-GENS-4")
            tableMapping.ColumnMappings.Add("DEP-OH-REP-8", "DEP-OH-REP-8")
            tableMapping.ColumnMappings.Add("DEP-OH-REP-4", "DEP-OH-REP-4")
            tableMapping.ColumnMappings.Add("DLM_PROG_8", "DLM_PROG_8")
            tableMapping.ColumnMappings.Add("DLM_PROG_4", "DLM_PROG_4")
            tableMapping.ColumnMappings.Add("BaseRepGen_4cast", "BaseRepGen_4cast")
            tableMapping.ColumnMappings.Add("NRTS_4cast", "NRTS_4cast")
            tableMapping.ColumnMappings.Add("RTS_4cast", "RTS_4cast")
            tableMapping.ColumnMappings.Add("DepRepGen_4cast", "DepRepGen_4cast")
            tableMapping.ColumnMappings.Add("OIM_4cast", "OIM_4cast")
            tableMapping.ColumnMappings.Add("DLM_4cast", "DLM_4cast")
            tableMapping.ColumnMappings.Add("MISTR_4cast", "MISTR_4cast")
            tableMapping.ColumnMappings.Add("PDM_4cast", "PDM_4cast")
            tableMapping.ColumnMappings.Add("EOH_4cast", "EOH_4cast")
            tableMapping.ColumnMappings.Add("AVG_MTBD_8", "AVG_MTBD_8")
            tableMapping.ColumnMappings.Add("AVG_MTBD_4", "AVG_MTBD_4")
            tableMapping.ColumnMappings.Add("WW-ASSETS", "WW-ASSETS")
            tableMapping.ColumnMappings.Add("PREP-REQ", "PREP-REQ")
            tableMapping.ColumnMappings.Add("SPEC-LVLS", "SPEC-LVLS")
            tableMapping.ColumnMappings.Add("CURR-REQ", "CURR-REQ")
            tableMapping.ColumnMappings.Add("DUE-IN-UNSERV", "DUE-IN-UNSERV")
            tableMapping.ColumnMappings.Add("ON-ORDER", "ON-ORDER")
            tableMapping.ColumnMappings.Add("OIM-PROG-8", "OIM-PROG-8")
            tableMapping.ColumnMappings.Add("OIM-PROG-4", "OIM-PROG-4")
            tableMapping.ColumnMappings.Add("IPM-RATE", "IPM-RATE")
            tableMapping.ColumnMappings.Add("INT-UNSERV", "INT-UNSERV")
            tableMapping.ColumnMappings.Add("BASE-SERV", "BASE-SERV")
            tableMapping.ColumnMappings.Add("BASE-UNSERV", "BASE-UNSERV")
            tableMapping.ColumnMappings.Add("DMD-LVL", "DMD-LVL")
            tableMapping.ColumnMappings.Add("DOTM", "DOTM")
            tableMapping.ColumnMappings.Add("BASE-DUE-OUTS", "BASE-DUE-OUTS")
            tableMapping.ColumnMappings.Add("SPECIAL-LVLS", "SPECIAL-LVLS")
            tableMapping.ColumnMappings.Add("DEPOT-SERV", "DEPOT-SERV")
            tableMapping.ColumnMappings.Add("DEPOT-UNSERV", "DEPOT-UNSERV")
            tableMapping.ColumnMappings.Add("DEPOT-ASSETS-COND-A", "DEPOT-ASSETS-COND-A")
            tableMapping.ColumnMappings.Add("DEPOT-ASSETS-COND-F", "DEPOT-ASSETS-COND-F")
            tableMapping.ColumnMappings.Add("DEPOT-ASSETS-COND-G", "DEPOT-ASSETS-COND-G")
            tableMapping.ColumnMappings.Add("DEPOT-ASSETS-COND-K", "DEPOT-ASSETS-COND-K")
            tableMapping.ColumnMappings.Add("DEPOT-ASSETS-COND-M", "DEPOT-ASSETS-COND-M")
            tableMapping.ColumnMappings.Add("DEPOT-ASSETS-COND-Q", "DEPOT-ASSETS-COND-Q")
            tableMapping.ColumnMappings.Add("DEPOT-ASSETS-COND-R", "DEPOT-ASSETS-COND-R")
            tableMapping.ColumnMappings.Add("DEPOT-ASSETS-COND-X", "DEPOT-ASSETS-COND-X")
            tableMapping.ColumnMappings.Add("DEPOT-ASSETS-COND-Y", "DEPOT-ASSETS-COND-Y")
            tableMapping.ColumnMappings.Add("DEPOT-ASSETS-COND-Z", "DEPOT-ASSETS-COND-Z")
            tableMapping.ColumnMappings.Add("VAR-WW-TOT-ASSETS", "VAR-WW-TOT-ASSETS")
            tableMapping.ColumnMappings.Add("ES", "ES")
            tableMapping.ColumnMappings.Add("MGR-RVW-CODE", "MGR-RVW-CODE")
            tableMapping.ColumnMappings.Add("NAME", "NAME")
            tableMapping.ColumnMappings.Add("ORG", "ORG")
            tableMapping.ColumnMappings.Add("PHONE", "PHONE")
            tableMapping.ColumnMappings.Add("BACKORDERS-JCS", "BACKORDERS-JCS")
            tableMapping.ColumnMappings.Add("BACKORDERS-WRM", "BACKORDERS-WRM")
            tableMapping.ColumnMappings.Add("BACKORDERS-AWP", "BACKORDERS-AWP")
            tableMapping.ColumnMappings.Add("BACKORDERS-TOTAL+BASE-ON-HAND", "BACKORDERS-TOTAL+BASE-ON-HAND")
            tableMapping.ColumnMappings.Add("VARIANCE-BASE-ON-HAND-MINUS-CURRENT-REQUIREMENT", "VARIANCE-BASE-ON-HAND-MINUS-CURRENT-REQUIREMENT")
            tableMapping.ColumnMappings.Add("CNTL-NR", "CNTL-NR")
            tableMapping.ColumnMappings.Add("WORKING-LVL", "WORKING-LVL")
            tableMapping.ColumnMappings.Add("B-O-QUANTITY", "B-O-QUANTITY")
            tableMapping.ColumnMappings.Add("GO19C-AS-OF-DATE", "GO19C-AS-OF-DATE")
            tableMapping.ColumnMappings.Add("WRM-LVL", "WRM-LVL")
            tableMapping.ColumnMappings.Add("QTR1", "QTR1")
            tableMapping.ColumnMappings.Add("QTR2", "QTR2")
            tableMapping.ColumnMappings.Add("QTR3", "QTR3")
            tableMapping.ColumnMappings.Add("QTR4", "QTR4")
            tableMapping.ColumnMappings.Add("QTR-REQ-CURRENT", "QTR-REQ-CURRENT")
            tableMapping.ColumnMappings.Add("QTR-REQ", "QTR-REQ")
            tableMapping.ColumnMappings.Add("QTR-NEG", "QTR-NEG")
            tableMapping.ColumnMappings.Add("SOS", "SOS")
            tableMapping.ColumnMappings.Add("flags", "flags")
            tableMapping.ColumnMappings.Add("HotPjt", "HotPjt")
            tableMapping.ColumnMappings.Add("HP_Total", "HP_Total")
            tableMapping.ColumnMappings.Add("NewBOs", "NewBOs")
            tableMapping.ColumnMappings.Add("Item_Count", "Item_Count")
            tableMapping.ColumnMappings.Add("Carc_Avail", "Carc_Avail")
            tableMapping.ColumnMappings.Add("Parts_avail", "Parts_avail")
            tableMapping.ColumnMappings.Add("Hours_Avail", "Hours_Avail")
            tableMapping.ColumnMappings.Add("Funds_Avail", "Funds_Avail")
            tableMapping.ColumnMappings.Add("Sort_Value", "Sort_Value")
            tableMapping.ColumnMappings.Add("Pushed", "Pushed")
            tableMapping.ColumnMappings.Add("AAC", "AAC")
            tableMapping.ColumnMappings.Add("ERRC", "ERRC")
            tableMapping.ColumnMappings.Add("SRC", "SRC")
            tableMapping.ColumnMappings.Add("BDGT_CD", "BDGT_CD")
            tableMapping.ColumnMappings.Add("MISTR_CNDMN_8", "MISTR_CNDMN_8")
            tableMapping.ColumnMappings.Add("MISTR_CNDMN_4", "MISTR_CNDMN_4")
            tableMapping.ColumnMappings.Add("DEPOT_CNDMN_8", "DEPOT_CNDMN_8")
            tableMapping.ColumnMappings.Add("DEPOT_CNDMN_4", "DEPOT_CNDMN_4")
            tableMapping.ColumnMappings.Add("SPARE_CUR_QTR", "SPARE_CUR_QTR")
            tableMapping.ColumnMappings.Add("SPARE_PAST_1_QTR", "SPARE_PAST_1_QTR")
            tableMapping.ColumnMappings.Add("SPARE_PAST_2_QTR", "SPARE_PAST_2_QTR")
            tableMapping.ColumnMappings.Add("SPARE_PAST_3_QTR", "SPARE_PAST_3_QTR")
            tableMapping.ColumnMappings.Add("BackorderCommentStatus", "BackorderCommentStatus")
            tableMapping.ColumnMappings.Add("HAS_MRT", "HAS_MRT")
            tableMapping.ColumnMappings.Add("BASE_CNDMN_8", "BASE_CNDMN_8")
            tableMapping.ColumnMappings.Add("BASE_CNDMN_4", "BASE_CNDMN_4")
            tableMapping.ColumnMappings.Add("LAST_PROCUR_DATE", "LAST_PROCUR_DATE")
            tableMapping.ColumnMappings.Add("SSMA_TimeStamp", "SSMA_TimeStamp")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[dbo_MasterQueryTable] WHERE (([NIIN] = @Original_NIIN) AND (["& _ 
                "SSMA_TimeStamp] = @Original_SSMA_TimeStamp))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NIIN", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NIIN", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SSMA_TimeStamp", Global.System.Data.SqlDbType.Timestamp, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SSMA_TimeStamp", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[dbo_MasterQueryTable] ([NIIN], [StockClass], [Master_NSN], [N"& _ 
                "oun], [IMS], [PMS], [MMAC], [SOR], [Shop], [WSPITSorEXPRESS], [WW_Serviceable], "& _ 
                "[Serviceable_Intransit], [RO], [PlusorMinusRO], [QuarterlyDemandRate], [FirstQua"& _ 
                "rterPastRepair], [SecondQuarterPastRepair], [ThirdQuarterPastRepair], [PlusOrMin"& _ 
                "usDemand], [ProjectedthisQuarter], [ProducedthisQuarter], [On_Work_Order], [Back"& _ 
                "ordersMICAP], [MICAP_JCS_Flag], [BackordersYBQ], [BackordersPriority], [Backorde"& _ 
                "rsRoutine], [BackordersFMS], [BackordersTotal], [ShopFlowDays], [ShopFlowDaysSRC"& _ 
                "], [CompMonthNYear], [BASE-NRTS-PCT], [BASE-REP-CYC-DAYS-SRC], [DEP-REP-LEAD-TIM"& _ 
                "E], [OST-DAYS-SRC], [PDM-NJR-REP-PCT], [ITEM-PSC], [AVG-BASE-NRTS-8], [AVG-BASE-"& _ 
                "NRTS-4], [AVG-BASE-RTS-8], [AVG-BASE-RTS-4], [DEP-REP-GENS-8], [DEP-REP-GENS-4],"& _ 
                " [DEP-OH-REP-8], [DEP-OH-REP-4], [DLM_PROG_8], [DLM_PROG_4], [BaseRepGen_4cast],"& _ 
                " [NRTS_4cast], [RTS_4cast], [DepRepGen_4cast], [OIM_4cast], [DLM_4cast], [MISTR_"& _ 
                "4cast], [PDM_4cast], [EOH_4cast], [AVG_MTBD_8], [AVG_MTBD_4], [WW-ASSETS], [PREP"& _ 
                "-REQ], [SPEC-LVLS], [CURR-REQ], [DUE-IN-UNSERV], [ON-ORDER], [OIM-PROG-8], [OIM-"& _ 
                "PROG-4], [IPM-RATE], [INT-UNSERV], [BASE-SERV], [BASE-UNSERV], [DMD-LVL], [DOTM]"& _ 
                ", [BASE-DUE-OUTS], [SPECIAL-LVLS], [DEPOT-SERV], [DEPOT-UNSERV], [DEPOT-ASSETS-C"& _ 
                "OND-A], [DEPOT-ASSETS-COND-F], [DEPOT-ASSETS-COND-G], [DEPOT-ASSETS-COND-K], [DE"& _ 
                "POT-ASSETS-COND-M], [DEPOT-ASSETS-COND-Q], [DEPOT-ASSETS-COND-R], [DEPOT-ASSETS-"& _ 
                "COND-X], [DEPOT-ASSETS-COND-Y], [DEPOT-ASSETS-COND-Z], [VAR-WW-TOT-ASSETS], [ES]"& _ 
                ", [MGR-RVW-CODE], [NAME], [ORG], [PHONE], [BACKORDERS-JCS], [BACKORDERS-WRM], [B"& _ 
                "ACKORDERS-AWP], [BACKORDERS-TOTAL+BASE-ON-HAND], [VARIANCE-BASE-ON-HAND-MINUS-CU"& _ 
                "RRENT-REQUIREMENT], [CNTL-NR], [WORKING-LVL], [B-O-QUANTITY], [GO19C-AS-OF-DATE]"& _ 
                ", [WRM-LVL], [QTR1], [QTR2], [QTR3], [QTR4], [QTR-REQ-CURRENT], [QTR-REQ], [QTR-"& _ 
                "NEG], [SOS], [flags], [HotPjt], [HP_Total], [NewBOs], [Item_Count], [Carc_Avail]"& _ 
                ", [Parts_avail], [Hours_Avail], [Funds_Avail], [Sort_Value], [Pushed], [AAC], [E"& _ 
                "RRC], [SRC], [BDGT_CD], [MISTR_CNDMN_8], [MISTR_CNDMN_4], [DEPOT_CNDMN_8], [DEPO"& _ 
                "T_CNDMN_4], [SPARE_CUR_QTR], [SPARE_PAST_1_QTR], [SPARE_PAST_2_QTR], [SPARE_PAST"& _ 
                "_3_QTR], [BackorderCommentStatus], [HAS_MRT], [BASE_CNDMN_8], [BASE_CNDMN_4], [L"& _ 
                "AST_PROCUR_DATE]) VALUES (@NIIN, @StockClass, @Master_NSN, @Noun, @IMS, @PMS, @M"& _ 
                "MAC, @SOR, @Shop, @WSPITSorEXPRESS, @WW_Serviceable, @Serviceable_Intransit, @RO"& _ 
                ", @PlusorMinusRO, @QuarterlyDemandRate, @FirstQuarterPastRepair, @SecondQuarterP"& _ 
                "astRepair, @ThirdQuarterPastRepair, @PlusOrMinusDemand, @ProjectedthisQuarter, @"& _ 
                "ProducedthisQuarter, @On_Work_Order, @BackordersMICAP, @MICAP_JCS_Flag, @Backord"& _ 
                "ersYBQ, @BackordersPriority, @BackordersRoutine, @BackordersFMS, @BackordersTota"& _ 
                "l, @ShopFlowDays, @ShopFlowDaysSRC, @CompMonthNYear, @p1, @p4, @p7, @p10, @p13, "& _ 
                "@p16, @p19, @p22, @p25, @p28, @p31, @p34, @p37, @p40, @DLM_PROG_8, @DLM_PROG_4, "& _ 
                "@BaseRepGen_4cast, @NRTS_4cast, @RTS_4cast, @DepRepGen_4cast, @OIM_4cast, @DLM_4"& _ 
                "cast, @MISTR_4cast, @PDM_4cast, @EOH_4cast, @AVG_MTBD_8, @AVG_MTBD_4, @p43, @p46"& _ 
                ", @p49, @p52, @p55, @p58, @p61, @p64, @p67, @p70, @p73, @p76, @p79, @DOTM, @p82,"& _ 
                " @p85, @p88, @p91, @p94, @p97, @p100, @p103, @p106, @p109, @p112, @p115, @p118, "& _ 
                "@p121, @p124, @ES, @p127, @NAME, @ORG, @PHONE, @p130, @p133, @p136, @p139, @p142"& _ 
                ", @p145, @p148, @p151, @p154, @p157, @QTR1, @QTR2, @QTR3, @QTR4, @p160, @p163, @"& _ 
                "p166, @SOS, @flags, @HotPjt, @HP_Total, @NewBOs, @Item_Count, @Carc_Avail, @Part"& _ 
                "s_avail, @Hours_Avail, @Funds_Avail, @Sort_Value, @Pushed, @AAC, @ERRC, @SRC, @B"& _ 
                "DGT_CD, @MISTR_CNDMN_8, @MISTR_CNDMN_4, @DEPOT_CNDMN_8, @DEPOT_CNDMN_4, @SPARE_C"& _ 
                "UR_QTR, @SPARE_PAST_1_QTR, @SPARE_PAST_2_QTR, @SPARE_PAST_3_QTR, @BackorderComme"& _ 
                "ntStatus, @HAS_MRT, @BASE_CNDMN_8, @BASE_CNDMN_4, @LAST_PROCUR_DATE);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT NII"& _ 
                "N, StockClass, Master_NSN, Noun, IMS, PMS, MMAC, SOR, Shop, WSPITSorEXPRESS, WW_"& _ 
                "Serviceable, Serviceable_Intransit, RO, PlusorMinusRO, QuarterlyDemandRate, Firs"& _ 
                "tQuarterPastRepair, SecondQuarterPastRepair, ThirdQuarterPastRepair, PlusOrMinus"& _ 
                "Demand, ProjectedthisQuarter, ProducedthisQuarter, On_Work_Order, BackordersMICA"& _ 
                "P, MICAP_JCS_Flag, BackordersYBQ, BackordersPriority, BackordersRoutine, Backord"& _ 
                "ersFMS, BackordersTotal, ShopFlowDays, ShopFlowDaysSRC, CompMonthNYear, [BASE-NR"& _ 
                "TS-PCT], [BASE-REP-CYC-DAYS-SRC], [DEP-REP-LEAD-TIME], [OST-DAYS-SRC], [PDM-NJR-"& _ 
                "REP-PCT], [ITEM-PSC], [AVG-BASE-NRTS-8], [AVG-BASE-NRTS-4], [AVG-BASE-RTS-8], [A"& _ 
                "VG-BASE-RTS-4], [DEP-REP-GENS-8], [DEP-REP-GENS-4], [DEP-OH-REP-8], [DEP-OH-REP-"& _ 
                "4], DLM_PROG_8, DLM_PROG_4, BaseRepGen_4cast, NRTS_4cast, RTS_4cast, DepRepGen_4"& _ 
                "cast, OIM_4cast, DLM_4cast, MISTR_4cast, PDM_4cast, EOH_4cast, AVG_MTBD_8, AVG_M"& _ 
                "TBD_4, [WW-ASSETS], [PREP-REQ], [SPEC-LVLS], [CURR-REQ], [DUE-IN-UNSERV], [ON-OR"& _ 
                "DER], [OIM-PROG-8], [OIM-PROG-4], [IPM-RATE], [INT-UNSERV], [BASE-SERV], [BASE-U"& _ 
                "NSERV], [DMD-LVL], DOTM, [BASE-DUE-OUTS], [SPECIAL-LVLS], [DEPOT-SERV], [DEPOT-U"& _ 
                "NSERV], [DEPOT-ASSETS-COND-A], [DEPOT-ASSETS-COND-F], [DEPOT-ASSETS-COND-G], [DE"& _ 
                "POT-ASSETS-COND-K], [DEPOT-ASSETS-COND-M], [DEPOT-ASSETS-COND-Q], [DEPOT-ASSETS-"& _ 
                "COND-R], [DEPOT-ASSETS-COND-X], [DEPOT-ASSETS-COND-Y], [DEPOT-ASSETS-COND-Z], [V"& _ 
                "AR-WW-TOT-ASSETS], ES, [MGR-RVW-CODE], NAME, ORG, PHONE, [BACKORDERS-JCS], [BACK"& _ 
                "ORDERS-WRM], [BACKORDERS-AWP], [BACKORDERS-TOTAL+BASE-ON-HAND], [VARIANCE-BASE-O"& _ 
                "N-HAND-MINUS-CURRENT-REQUIREMENT], [CNTL-NR], [WORKING-LVL], [B-O-QUANTITY], [GO"& _ 
                "19C-AS-OF-DATE], [WRM-LVL], QTR1, QTR2, QTR3, QTR4, [QTR-REQ-CURRENT], [QTR-REQ]"& _ 
                ", [QTR-NEG], SOS, flags, HotPjt, HP_Total, NewBOs, Item_Count, Carc_Avail, Parts"& _ 
                "_avail, Hours_Avail, Funds_Avail, Sort_Value, Pushed, AAC, ERRC, SRC, BDGT_CD, M"& _ 
                "ISTR_CNDMN_8, MISTR_CNDMN_4, DEPOT_CNDMN_8, DEPOT_CNDMN_4, SPARE_CUR_QTR, SPARE_"& _ 
                "PAST_1_QTR, SPARE_PAST_2_QTR, SPARE_PAST_3_QTR, BackorderCommentStatus, HAS_MRT,"& _ 
                " BASE_CNDMN_8, BASE_CNDMN_4, LAST_PROCUR_DATE, SSMA_TimeStamp FROM [dbo].[dbo_Ma"& _ 
                "sterQueryTable] WHERE (NIIN = @NIIN)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NIIN", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NIIN", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StockClass", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StockClass", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Master_NSN", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Master_NSN", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Noun", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Noun", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IMS", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IMS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PMS", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PMS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MMAC", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MMAC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SOR", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SOR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Shop", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Shop", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WSPITSorEXPRESS", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WSPITSorEXPRESS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WW_Serviceable", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WW_Serviceable", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serviceable_Intransit", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serviceable_Intransit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PlusorMinusRO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PlusorMinusRO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QuarterlyDemandRate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QuarterlyDemandRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FirstQuarterPastRepair", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FirstQuarterPastRepair", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SecondQuarterPastRepair", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SecondQuarterPastRepair", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ThirdQuarterPastRepair", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ThirdQuarterPastRepair", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PlusOrMinusDemand", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PlusOrMinusDemand", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectedthisQuarter", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectedthisQuarter", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProducedthisQuarter", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProducedthisQuarter", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@On_Work_Order", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "On_Work_Order", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BackordersMICAP", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackordersMICAP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MICAP_JCS_Flag", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MICAP_JCS_Flag", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BackordersYBQ", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackordersYBQ", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BackordersPriority", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackordersPriority", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BackordersRoutine", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackordersRoutine", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BackordersFMS", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackordersFMS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BackordersTotal", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackordersTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShopFlowDays", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShopFlowDays", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShopFlowDaysSRC", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShopFlowDaysSRC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompMonthNYear", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CompMonthNYear", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p1", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BASE-NRTS-PCT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p4", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BASE-REP-CYC-DAYS-SRC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p7", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DEP-REP-LEAD-TIME", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p10", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OST-DAYS-SRC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p13", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PDM-NJR-REP-PCT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p16", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ITEM-PSC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p19", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AVG-BASE-NRTS-8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p22", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AVG-BASE-NRTS-4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p25", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AVG-BASE-RTS-8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p28", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AVG-BASE-RTS-4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p31", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DEP-REP-GENS-8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p34", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DEP-REP-GENS-4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p37", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DEP-OH-REP-8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p40", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DEP-OH-REP-4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DLM_PROG_8", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DLM_PROG_8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DLM_PROG_4", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DLM_PROG_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BaseRepGen_4cast", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BaseRepGen_4cast", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NRTS_4cast", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NRTS_4cast", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RTS_4cast", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RTS_4cast", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DepRepGen_4cast", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DepRepGen_4cast", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OIM_4cast", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OIM_4cast", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DLM_4cast", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DLM_4cast", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MISTR_4cast", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MISTR_4cast", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PDM_4cast", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PDM_4cast", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EOH_4cast", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EOH_4cast", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AVG_MTBD_8", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AVG_MTBD_8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AVG_MTBD_4", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AVG_MTBD_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p43", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WW-ASSETS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p46", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PREP-REQ", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p49", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPEC-LVLS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p52", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CURR-REQ", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p55", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DUE-IN-UNSERV", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p58", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ON-ORDER", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p61", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OIM-PROG-8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p64", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OIM-PROG-4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p67", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IPM-RATE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p70", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "INT-UNSERV", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p73", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BASE-SERV", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p76", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BASE-UNSERV", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p79", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DMD-LVL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DOTM", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOTM", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p82", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BASE-DUE-OUTS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p85", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPECIAL-LVLS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p88", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DEPOT-SERV", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p91", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DEPOT-UNSERV", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p94", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DEPOT-ASSETS-COND-A", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p97", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DEPOT-ASSETS-COND-F", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p100", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DEPOT-ASSETS-COND-G", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p103", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DEPOT-ASSETS-COND-K", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p106", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DEPOT-ASSETS-COND-M", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p109", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DEPOT-ASSETS-COND-Q", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p112", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DEPOT-ASSETS-COND-R", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p115", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DEPOT-ASSETS-COND-X", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p118", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DEPOT-ASSETS-COND-Y", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p121", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DEPOT-ASSETS-COND-Z", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p124", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VAR-WW-TOT-ASSETS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ES", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ES", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p127", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MGR-RVW-CODE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NAME", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NAME", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ORG", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ORG", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PHONE", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PHONE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p130", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BACKORDERS-JCS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p133", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BACKORDERS-WRM", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p136", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BACKORDERS-AWP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p139", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BACKORDERS-TOTAL+BASE-ON-HAND", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p142", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VARIANCE-BASE-ON-HAND-MINUS-CURRENT-REQUIREMENT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p145", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CNTL-NR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p148", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WORKING-LVL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p151", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "B-O-QUANTITY", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p154", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GO19C-AS-OF-DATE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p157", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WRM-LVL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QTR1", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QTR1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QTR2", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QTR2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QTR3", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QTR3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QTR4", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QTR4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p160", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QTR-REQ-CURRENT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p163", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QTR-REQ", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p166", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QTR-NEG", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SOS", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SOS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@flags", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "flags", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HotPjt", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HotPjt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HP_Total", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HP_Total", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NewBOs", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NewBOs", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Item_Count", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Item_Count", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Carc_Avail", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Carc_Avail", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Parts_avail", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Parts_avail", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Hours_Avail", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hours_Avail", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Funds_Avail", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Funds_Avail", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Sort_Value", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sort_Value", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pushed", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pushed", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AAC", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AAC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ERRC", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ERRC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SRC", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SRC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BDGT_CD", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BDGT_CD", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MISTR_CNDMN_8", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MISTR_CNDMN_8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MISTR_CNDMN_4", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MISTR_CNDMN_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DEPOT_CNDMN_8", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DEPOT_CNDMN_8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DEPOT_CNDMN_4", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DEPOT_CNDMN_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SPARE_CUR_QTR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPARE_CUR_QTR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SPARE_PAST_1_QTR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPARE_PAST_1_QTR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SPARE_PAST_2_QTR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPARE_PAST_2_QTR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SPARE_PAST_3_QTR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPARE_PAST_3_QTR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BackorderCommentStatus", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackorderCommentStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HAS_MRT", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HAS_MRT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BASE_CNDMN_8", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BASE_CNDMN_8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BASE_CNDMN_4", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BASE_CNDMN_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LAST_PROCUR_DATE", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LAST_PROCUR_DATE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[dbo_MasterQueryTable] SET [NIIN] = @NIIN, [StockClass] = @StockCla"& _ 
                "ss, [Master_NSN] = @Master_NSN, [Noun] = @Noun, [IMS] = @IMS, [PMS] = @PMS, [MMA"& _ 
                "C] = @MMAC, [SOR] = @SOR, [Shop] = @Shop, [WSPITSorEXPRESS] = @WSPITSorEXPRESS, "& _ 
                "[WW_Serviceable] = @WW_Serviceable, [Serviceable_Intransit] = @Serviceable_Intra"& _ 
                "nsit, [RO] = @RO, [PlusorMinusRO] = @PlusorMinusRO, [QuarterlyDemandRate] = @Qua"& _ 
                "rterlyDemandRate, [FirstQuarterPastRepair] = @FirstQuarterPastRepair, [SecondQua"& _ 
                "rterPastRepair] = @SecondQuarterPastRepair, [ThirdQuarterPastRepair] = @ThirdQua"& _ 
                "rterPastRepair, [PlusOrMinusDemand] = @PlusOrMinusDemand, [ProjectedthisQuarter]"& _ 
                " = @ProjectedthisQuarter, [ProducedthisQuarter] = @ProducedthisQuarter, [On_Work"& _ 
                "_Order] = @On_Work_Order, [BackordersMICAP] = @BackordersMICAP, [MICAP_JCS_Flag]"& _ 
                " = @MICAP_JCS_Flag, [BackordersYBQ] = @BackordersYBQ, [BackordersPriority] = @Ba"& _ 
                "ckordersPriority, [BackordersRoutine] = @BackordersRoutine, [BackordersFMS] = @B"& _ 
                "ackordersFMS, [BackordersTotal] = @BackordersTotal, [ShopFlowDays] = @ShopFlowDa"& _ 
                "ys, [ShopFlowDaysSRC] = @ShopFlowDaysSRC, [CompMonthNYear] = @CompMonthNYear, [B"& _ 
                "ASE-NRTS-PCT] = @p1, [BASE-REP-CYC-DAYS-SRC] = @p4, [DEP-REP-LEAD-TIME] = @p7, ["& _ 
                "OST-DAYS-SRC] = @p10, [PDM-NJR-REP-PCT] = @p13, [ITEM-PSC] = @p16, [AVG-BASE-NRT"& _ 
                "S-8] = @p19, [AVG-BASE-NRTS-4] = @p22, [AVG-BASE-RTS-8] = @p25, [AVG-BASE-RTS-4]"& _ 
                " = @p28, [DEP-REP-GENS-8] = @p31, [DEP-REP-GENS-4] = @p34, [DEP-OH-REP-8] = @p37"& _ 
                ", [DEP-OH-REP-4] = @p40, [DLM_PROG_8] = @DLM_PROG_8, [DLM_PROG_4] = @DLM_PROG_4,"& _ 
                " [BaseRepGen_4cast] = @BaseRepGen_4cast, [NRTS_4cast] = @NRTS_4cast, [RTS_4cast]"& _ 
                " = @RTS_4cast, [DepRepGen_4cast] = @DepRepGen_4cast, [OIM_4cast] = @OIM_4cast, ["& _ 
                "DLM_4cast] = @DLM_4cast, [MISTR_4cast] = @MISTR_4cast, [PDM_4cast] = @PDM_4cast,"& _ 
                " [EOH_4cast] = @EOH_4cast, [AVG_MTBD_8] = @AVG_MTBD_8, [AVG_MTBD_4] = @AVG_MTBD_"& _ 
                "4, [WW-ASSETS] = @p43, [PREP-REQ] = @p46, [SPEC-LVLS] = @p49, [CURR-REQ] = @p52,"& _ 
                " [DUE-IN-UNSERV] = @p55, [ON-ORDER] = @p58, [OIM-PROG-8] = @p61, [OIM-PROG-4] = "& _ 
                "@p64, [IPM-RATE] = @p67, [INT-UNSERV] = @p70, [BASE-SERV] = @p73, [BASE-UNSERV] "& _ 
                "= @p76, [DMD-LVL] = @p79, [DOTM] = @DOTM, [BASE-DUE-OUTS] = @p82, [SPECIAL-LVLS]"& _ 
                " = @p85, [DEPOT-SERV] = @p88, [DEPOT-UNSERV] = @p91, [DEPOT-ASSETS-COND-A] = @p9"& _ 
                "4, [DEPOT-ASSETS-COND-F] = @p97, [DEPOT-ASSETS-COND-G] = @p100, [DEPOT-ASSETS-CO"& _ 
                "ND-K] = @p103, [DEPOT-ASSETS-COND-M] = @p106, [DEPOT-ASSETS-COND-Q] = @p109, [DE"& _ 
                "POT-ASSETS-COND-R] = @p112, [DEPOT-ASSETS-COND-X] = @p115, [DEPOT-ASSETS-COND-Y]"& _ 
                " = @p118, [DEPOT-ASSETS-COND-Z] = @p121, [VAR-WW-TOT-ASSETS] = @p124, [ES] = @ES"& _ 
                ", [MGR-RVW-CODE] = @p127, [NAME] = @NAME, [ORG] = @ORG, [PHONE] = @PHONE, [BACKO"& _ 
                "RDERS-JCS] = @p130, [BACKORDERS-WRM] = @p133, [BACKORDERS-AWP] = @p136, [BACKORD"& _ 
                "ERS-TOTAL+BASE-ON-HAND] = @p139, [VARIANCE-BASE-ON-HAND-MINUS-CURRENT-REQUIREMEN"& _ 
                "T] = @p142, [CNTL-NR] = @p145, [WORKING-LVL] = @p148, [B-O-QUANTITY] = @p151, [G"& _ 
                "O19C-AS-OF-DATE] = @p154, [WRM-LVL] = @p157, [QTR1] = @QTR1, [QTR2] = @QTR2, [QT"& _ 
                "R3] = @QTR3, [QTR4] = @QTR4, [QTR-REQ-CURRENT] = @p160, [QTR-REQ] = @p163, [QTR-"& _ 
                "NEG] = @p166, [SOS] = @SOS, [flags] = @flags, [HotPjt] = @HotPjt, [HP_Total] = @"& _ 
                "HP_Total, [NewBOs] = @NewBOs, [Item_Count] = @Item_Count, [Carc_Avail] = @Carc_A"& _ 
                "vail, [Parts_avail] = @Parts_avail, [Hours_Avail] = @Hours_Avail, [Funds_Avail] "& _ 
                "= @Funds_Avail, [Sort_Value] = @Sort_Value, [Pushed] = @Pushed, [AAC] = @AAC, [E"& _ 
                "RRC] = @ERRC, [SRC] = @SRC, [BDGT_CD] = @BDGT_CD, [MISTR_CNDMN_8] = @MISTR_CNDMN"& _ 
                "_8, [MISTR_CNDMN_4] = @MISTR_CNDMN_4, [DEPOT_CNDMN_8] = @DEPOT_CNDMN_8, [DEPOT_C"& _ 
                "NDMN_4] = @DEPOT_CNDMN_4, [SPARE_CUR_QTR] = @SPARE_CUR_QTR, [SPARE_PAST_1_QTR] ="& _ 
                " @SPARE_PAST_1_QTR, [SPARE_PAST_2_QTR] = @SPARE_PAST_2_QTR, [SPARE_PAST_3_QTR] ="& _ 
                " @SPARE_PAST_3_QTR, [BackorderCommentStatus] = @BackorderCommentStatus, [HAS_MRT"& _ 
                "] = @HAS_MRT, [BASE_CNDMN_8] = @BASE_CNDMN_8, [BASE_CNDMN_4] = @BASE_CNDMN_4, [L"& _ 
                "AST_PROCUR_DATE] = @LAST_PROCUR_DATE WHERE (([NIIN] = @Original_NIIN) AND ([SSMA"& _ 
                "_TimeStamp] = @Original_SSMA_TimeStamp));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT NIIN, StockClass, Master_NSN, N"& _ 
                "oun, IMS, PMS, MMAC, SOR, Shop, WSPITSorEXPRESS, WW_Serviceable, Serviceable_Int"& _ 
                "ransit, RO, PlusorMinusRO, QuarterlyDemandRate, FirstQuarterPastRepair, SecondQu"& _ 
                "arterPastRepair, ThirdQuarterPastRepair, PlusOrMinusDemand, ProjectedthisQuarter"& _ 
                ", ProducedthisQuarter, On_Work_Order, BackordersMICAP, MICAP_JCS_Flag, Backorder"& _ 
                "sYBQ, BackordersPriority, BackordersRoutine, BackordersFMS, BackordersTotal, Sho"& _ 
                "pFlowDays, ShopFlowDaysSRC, CompMonthNYear, [BASE-NRTS-PCT], [BASE-REP-CYC-DAYS-"& _ 
                "SRC], [DEP-REP-LEAD-TIME], [OST-DAYS-SRC], [PDM-NJR-REP-PCT], [ITEM-PSC], [AVG-B"& _ 
                "ASE-NRTS-8], [AVG-BASE-NRTS-4], [AVG-BASE-RTS-8], [AVG-BASE-RTS-4], [DEP-REP-GEN"& _ 
                "S-8], [DEP-REP-GENS-4], [DEP-OH-REP-8], [DEP-OH-REP-4], DLM_PROG_8, DLM_PROG_4, "& _ 
                "BaseRepGen_4cast, NRTS_4cast, RTS_4cast, DepRepGen_4cast, OIM_4cast, DLM_4cast, "& _ 
                "MISTR_4cast, PDM_4cast, EOH_4cast, AVG_MTBD_8, AVG_MTBD_4, [WW-ASSETS], [PREP-RE"& _ 
                "Q], [SPEC-LVLS], [CURR-REQ], [DUE-IN-UNSERV], [ON-ORDER], [OIM-PROG-8], [OIM-PRO"& _ 
                "G-4], [IPM-RATE], [INT-UNSERV], [BASE-SERV], [BASE-UNSERV], [DMD-LVL], DOTM, [BA"& _ 
                "SE-DUE-OUTS], [SPECIAL-LVLS], [DEPOT-SERV], [DEPOT-UNSERV], [DEPOT-ASSETS-COND-A"& _ 
                "], [DEPOT-ASSETS-COND-F], [DEPOT-ASSETS-COND-G], [DEPOT-ASSETS-COND-K], [DEPOT-A"& _ 
                "SSETS-COND-M], [DEPOT-ASSETS-COND-Q], [DEPOT-ASSETS-COND-R], [DEPOT-ASSETS-COND-"& _ 
                "X], [DEPOT-ASSETS-COND-Y], [DEPOT-ASSETS-COND-Z], [VAR-WW-TOT-ASSETS], ES, [MGR-"& _ 
                "RVW-CODE], NAME, ORG, PHONE, [BACKORDERS-JCS], [BACKORDERS-WRM], [BACKORDERS-AWP"& _ 
                "], [BACKORDERS-TOTAL+BASE-ON-HAND], [VARIANCE-BASE-ON-HAND-MINUS-CURRENT-REQUIRE"& _ 
                "MENT], [CNTL-NR], [WORKING-LVL], [B-O-QUANTITY], [GO19C-AS-OF-DATE], [WRM-LVL], "& _ 
                "QTR1, QTR2, QTR3, QTR4, [QTR-REQ-CURRENT], [QTR-REQ], [QTR-NEG], SOS, flags, Hot"& _ 
                "Pjt, HP_Total, NewBOs, Item_Count, Carc_Avail, Parts_avail, Hours_Avail, Funds_A"& _ 
                "vail, Sort_Value, Pushed, AAC, ERRC, SRC, BDGT_CD, MISTR_CNDMN_8, MISTR_CNDMN_4,"& _ 
                " DEPOT_CNDMN_8, DEPOT_CNDMN_4, SPARE_CUR_QTR, SPARE_PAST_1_QTR, SPARE_PAST_2_QTR"& _ 
                ", SPARE_PAST_3_QTR, BackorderCommentStatus, HAS_MRT, BASE_CNDMN_8, BASE_CNDMN_4,"& _ 
                " LAST_PROCUR_DATE, SSMA_TimeStamp FROM [dbo].[dbo_MasterQueryTable] WHERE (NIIN "& _ 
                "= @NIIN)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NIIN", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NIIN", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StockClass", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StockClass", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Master_NSN", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Master_NSN", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Noun", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Noun", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IMS", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IMS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PMS", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PMS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MMAC", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MMAC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SOR", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SOR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Shop", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Shop", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WSPITSorEXPRESS", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WSPITSorEXPRESS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WW_Serviceable", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WW_Serviceable", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serviceable_Intransit", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serviceable_Intransit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PlusorMinusRO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PlusorMinusRO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QuarterlyDemandRate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QuarterlyDemandRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FirstQuarterPastRepair", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FirstQuarterPastRepair", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SecondQuarterPastRepair", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SecondQuarterPastRepair", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ThirdQuarterPastRepair", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ThirdQuarterPastRepair", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PlusOrMinusDemand", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PlusOrMinusDemand", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectedthisQuarter", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectedthisQuarter", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProducedthisQuarter", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProducedthisQuarter", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@On_Work_Order", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "On_Work_Order", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BackordersMICAP", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackordersMICAP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MICAP_JCS_Flag", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MICAP_JCS_Flag", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BackordersYBQ", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackordersYBQ", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BackordersPriority", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackordersPriority", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BackordersRoutine", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackordersRoutine", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BackordersFMS", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackordersFMS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BackordersTotal", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackordersTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShopFlowDays", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShopFlowDays", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShopFlowDaysSRC", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShopFlowDaysSRC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompMonthNYear", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CompMonthNYear", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p1", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BASE-NRTS-PCT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p4", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BASE-REP-CYC-DAYS-SRC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p7", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DEP-REP-LEAD-TIME", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p10", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OST-DAYS-SRC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p13", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PDM-NJR-REP-PCT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p16", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ITEM-PSC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p19", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AVG-BASE-NRTS-8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p22", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AVG-BASE-NRTS-4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p25", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AVG-BASE-RTS-8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p28", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AVG-BASE-RTS-4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p31", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DEP-REP-GENS-8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p34", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DEP-REP-GENS-4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p37", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DEP-OH-REP-8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p40", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DEP-OH-REP-4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DLM_PROG_8", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DLM_PROG_8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DLM_PROG_4", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DLM_PROG_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BaseRepGen_4cast", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BaseRepGen_4cast", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NRTS_4cast", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NRTS_4cast", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RTS_4cast", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RTS_4cast", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DepRepGen_4cast", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DepRepGen_4cast", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OIM_4cast", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OIM_4cast", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DLM_4cast", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DLM_4cast", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MISTR_4cast", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MISTR_4cast", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PDM_4cast", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PDM_4cast", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EOH_4cast", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EOH_4cast", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AVG_MTBD_8", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AVG_MTBD_8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AVG_MTBD_4", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AVG_MTBD_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p43", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WW-ASSETS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p46", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PREP-REQ", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p49", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPEC-LVLS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p52", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CURR-REQ", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p55", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DUE-IN-UNSERV", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p58", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ON-ORDER", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p61", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OIM-PROG-8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p64", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OIM-PROG-4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p67", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IPM-RATE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p70", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "INT-UNSERV", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p73", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BASE-SERV", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p76", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BASE-UNSERV", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p79", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DMD-LVL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DOTM", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOTM", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p82", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BASE-DUE-OUTS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p85", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPECIAL-LVLS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p88", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DEPOT-SERV", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p91", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DEPOT-UNSERV", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p94", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DEPOT-ASSETS-COND-A", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p97", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DEPOT-ASSETS-COND-F", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p100", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DEPOT-ASSETS-COND-G", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p103", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DEPOT-ASSETS-COND-K", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p106", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DEPOT-ASSETS-COND-M", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p109", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DEPOT-ASSETS-COND-Q", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p112", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DEPOT-ASSETS-COND-R", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p115", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DEPOT-ASSETS-COND-X", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p118", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DEPOT-ASSETS-COND-Y", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p121", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DEPOT-ASSETS-COND-Z", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p124", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VAR-WW-TOT-ASSETS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ES", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ES", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p127", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MGR-RVW-CODE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NAME", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NAME", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ORG", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ORG", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PHONE", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PHONE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p130", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BACKORDERS-JCS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p133", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BACKORDERS-WRM", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p136", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BACKORDERS-AWP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p139", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BACKORDERS-TOTAL+BASE-ON-HAND", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p142", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VARIANCE-BASE-ON-HAND-MINUS-CURRENT-REQUIREMENT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p145", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CNTL-NR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p148", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WORKING-LVL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p151", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "B-O-QUANTITY", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p154", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GO19C-AS-OF-DATE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p157", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WRM-LVL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QTR1", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QTR1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QTR2", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QTR2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QTR3", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QTR3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QTR4", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QTR4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p160", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QTR-REQ-CURRENT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p163", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QTR-REQ", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@p166", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QTR-NEG", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SOS", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SOS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@flags", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "flags", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HotPjt", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HotPjt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HP_Total", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HP_Total", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NewBOs", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NewBOs", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Item_Count", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Item_Count", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Carc_Avail", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Carc_Avail", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Parts_avail", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Parts_avail", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Hours_Avail", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hours_Avail", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Funds_Avail", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Funds_Avail", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Sort_Value", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sort_Value", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pushed", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pushed", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AAC", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AAC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ERRC", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ERRC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SRC", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SRC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BDGT_CD", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BDGT_CD", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MISTR_CNDMN_8", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MISTR_CNDMN_8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MISTR_CNDMN_4", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MISTR_CNDMN_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DEPOT_CNDMN_8", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DEPOT_CNDMN_8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DEPOT_CNDMN_4", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DEPOT_CNDMN_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SPARE_CUR_QTR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPARE_CUR_QTR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SPARE_PAST_1_QTR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPARE_PAST_1_QTR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SPARE_PAST_2_QTR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPARE_PAST_2_QTR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SPARE_PAST_3_QTR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPARE_PAST_3_QTR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BackorderCommentStatus", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackorderCommentStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HAS_MRT", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HAS_MRT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BASE_CNDMN_8", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BASE_CNDMN_8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BASE_CNDMN_4", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BASE_CNDMN_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LAST_PROCUR_DATE", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LAST_PROCUR_DATE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NIIN", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NIIN", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SSMA_TimeStamp", Global.System.Data.SqlDbType.Timestamp, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SSMA_TimeStamp", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.DREP_Man.My.MySettings.Default.MAN_DREPConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT NIIN, StockClass, Master_NSN, Noun, IMS, PMS, MMAC, SOR, Shop, WSPITSorEX"& _ 
                "PRESS, WW_Serviceable, Serviceable_Intransit, RO, PlusorMinusRO, QuarterlyDemand"& _ 
                "Rate, FirstQuarterPastRepair, SecondQuarterPastRepair, ThirdQuarterPastRepair, P"& _ 
                "lusOrMinusDemand, ProjectedthisQuarter, ProducedthisQuarter, On_Work_Order, Back"& _ 
                "ordersMICAP, MICAP_JCS_Flag, BackordersYBQ, BackordersPriority, BackordersRoutin"& _ 
                "e, BackordersFMS, BackordersTotal, ShopFlowDays, ShopFlowDaysSRC, CompMonthNYear"& _ 
                ", [BASE-NRTS-PCT], [BASE-REP-CYC-DAYS-SRC], [DEP-REP-LEAD-TIME], [OST-DAYS-SRC],"& _ 
                " [PDM-NJR-REP-PCT], [ITEM-PSC], [AVG-BASE-NRTS-8], [AVG-BASE-NRTS-4], [AVG-BASE-"& _ 
                "RTS-8], [AVG-BASE-RTS-4], [DEP-REP-GENS-8], [DEP-REP-GENS-4], [DEP-OH-REP-8], [D"& _ 
                "EP-OH-REP-4], DLM_PROG_8, DLM_PROG_4, BaseRepGen_4cast, NRTS_4cast, RTS_4cast, D"& _ 
                "epRepGen_4cast, OIM_4cast, DLM_4cast, MISTR_4cast, PDM_4cast, EOH_4cast, AVG_MTB"& _ 
                "D_8, AVG_MTBD_4, [WW-ASSETS], [PREP-REQ], [SPEC-LVLS], [CURR-REQ], [DUE-IN-UNSER"& _ 
                "V], [ON-ORDER], [OIM-PROG-8], [OIM-PROG-4], [IPM-RATE], [INT-UNSERV], [BASE-SERV"& _ 
                "], [BASE-UNSERV], [DMD-LVL], DOTM, [BASE-DUE-OUTS], [SPECIAL-LVLS], [DEPOT-SERV]"& _ 
                ", [DEPOT-UNSERV], [DEPOT-ASSETS-COND-A], [DEPOT-ASSETS-COND-F], [DEPOT-ASSETS-CO"& _ 
                "ND-G], [DEPOT-ASSETS-COND-K], [DEPOT-ASSETS-COND-M], [DEPOT-ASSETS-COND-Q], [DEP"& _ 
                "OT-ASSETS-COND-R], [DEPOT-ASSETS-COND-X], [DEPOT-ASSETS-COND-Y], [DEPOT-ASSETS-C"& _ 
                "OND-Z], [VAR-WW-TOT-ASSETS], ES, [MGR-RVW-CODE], NAME, ORG, PHONE, [BACKORDERS-J"& _ 
                "CS], [BACKORDERS-WRM], [BACKORDERS-AWP], [BACKORDERS-TOTAL+BASE-ON-HAND], [VARIA"& _ 
                "NCE-BASE-ON-HAND-MINUS-CURRENT-REQUIREMENT], [CNTL-NR], [WORKING-LVL], [B-O-QUAN"& _ 
                "TITY], [GO19C-AS-OF-DATE], [WRM-LVL], QTR1, QTR2, QTR3, QTR4, [QTR-REQ-CURRENT],"& _ 
                " [QTR-REQ], [QTR-NEG], SOS, flags, HotPjt, HP_Total, NewBOs, Item_Count, Carc_Av"& _ 
                "ail, Parts_avail, Hours_Avail, Funds_Avail, Sort_Value, Pushed, AAC, ERRC, SRC, "& _ 
                "BDGT_CD, MISTR_CNDMN_8, MISTR_CNDMN_4, DEPOT_CNDMN_8, DEPOT_CNDMN_4, SPARE_CUR_Q"& _ 
                "TR, SPARE_PAST_1_QTR, SPARE_PAST_2_QTR, SPARE_PAST_3_QTR, BackorderCommentStatus"& _ 
                ", HAS_MRT, BASE_CNDMN_8, BASE_CNDMN_4, LAST_PROCUR_DATE, SSMA_TimeStamp FROM dbo"& _ 
                ".dbo_MasterQueryTable"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As MAN_DREPDataSet.dbo_MasterQueryTableDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal NIIN As String, ByVal StockClass As String, ByVal Master_NSN As String, ByVal Noun As String, ByVal IMS As String, ByVal PMS As String, ByVal MMAC As String, ByVal SOR As String, ByVal Shop As String, ByVal WSPITSorEXPRESS As String, ByVal WW_Serviceable As Global.System.Nullable(Of Integer), ByVal Serviceable_Intransit As Global.System.Nullable(Of Integer), ByVal RO As Global.System.Nullable(Of Integer), ByVal PlusorMinusRO As Global.System.Nullable(Of Integer), ByVal QuarterlyDemandRate As Global.System.Nullable(Of Double), ByVal FirstQuarterPastRepair As Global.System.Nullable(Of Integer), ByVal SecondQuarterPastRepair As Global.System.Nullable(Of Integer), ByVal ThirdQuarterPastRepair As Global.System.Nullable(Of Integer), ByVal PlusOrMinusDemand As Global.System.Nullable(Of Integer), ByVal ProjectedthisQuarter As Global.System.Nullable(Of Integer), ByVal ProducedthisQuarter As Global.System.Nullable(Of Integer), ByVal On_Work_Order As Global.System.Nullable(Of Integer), ByVal BackordersMICAP As Global.System.Nullable(Of Integer), ByVal MICAP_JCS_Flag As Global.System.Nullable(Of Double), ByVal BackordersYBQ As Global.System.Nullable(Of Integer), ByVal BackordersPriority As Global.System.Nullable(Of Integer), ByVal BackordersRoutine As Global.System.Nullable(Of Integer), ByVal BackordersFMS As Global.System.Nullable(Of Integer), ByVal BackordersTotal As Global.System.Nullable(Of Integer), ByVal ShopFlowDays As Global.System.Nullable(Of Integer), ByVal ShopFlowDaysSRC As String, ByVal CompMonthNYear As String, ByVal p1 As Global.System.Nullable(Of Double), ByVal p4 As String, ByVal p7 As Global.System.Nullable(Of Integer), ByVal p10 As String, ByVal p13 As Global.System.Nullable(Of Integer), ByVal p16 As String, ByVal p19 As Global.System.Nullable(Of Double), ByVal p22 As Global.System.Nullable(Of Double), ByVal p25 As Global.System.Nullable(Of Double), ByVal p28 As Global.System.Nullable(Of Double), ByVal p31 As Global.System.Nullable(Of Double), ByVal p34 As Global.System.Nullable(Of Double), ByVal p37 As Global.System.Nullable(Of Double), ByVal p40 As Global.System.Nullable(Of Double), ByVal DLM_PROG_8 As Global.System.Nullable(Of Double), ByVal DLM_PROG_4 As Global.System.Nullable(Of Double), ByVal BaseRepGen_4cast As Global.System.Nullable(Of Double), ByVal NRTS_4cast As Global.System.Nullable(Of Double), ByVal RTS_4cast As Global.System.Nullable(Of Double), ByVal DepRepGen_4cast As Global.System.Nullable(Of Double), ByVal OIM_4cast As Global.System.Nullable(Of Double), ByVal DLM_4cast As Global.System.Nullable(Of Double), ByVal MISTR_4cast As Global.System.Nullable(Of Double), ByVal PDM_4cast As Global.System.Nullable(Of Double), ByVal EOH_4cast As Global.System.Nullable(Of Double), ByVal AVG_MTBD_8 As Global.System.Nullable(Of Double), ByVal AVG_MTBD_4 As Global.System.Nullable(Of Double), ByVal p43 As Global.System.Nullable(Of Integer), ByVal p46 As Global.System.Nullable(Of Integer), ByVal p49 As Global.System.Nullable(Of Integer), ByVal p52 As Global.System.Nullable(Of Integer), ByVal p55 As Global.System.Nullable(Of Integer), ByVal p58 As Global.System.Nullable(Of Integer), ByVal p61 As Global.System.Nullable(Of Double), ByVal p64 As Global.System.Nullable(Of Double), ByVal p67 As String, ByVal p70 As Global.System.Nullable(Of Integer), ByVal p73 As Global.System.Nullable(Of Integer), ByVal p76 As Global.System.Nullable(Of Integer), ByVal p79 As Global.System.Nullable(Of Integer), ByVal DOTM As Global.System.Nullable(Of Integer), ByVal p82 As Global.System.Nullable(Of Integer), ByVal p85 As Global.System.Nullable(Of Integer), ByVal p88 As Global.System.Nullable(Of Integer), ByVal p91 As Global.System.Nullable(Of Integer), ByVal p94 As Global.System.Nullable(Of Integer), ByVal p97 As Global.System.Nullable(Of Integer), ByVal p100 As Global.System.Nullable(Of Integer), ByVal p103 As Global.System.Nullable(Of Integer), ByVal p106 As Global.System.Nullable(Of Integer), ByVal p109 As Global.System.Nullable(Of Integer), ByVal p112 As Global.System.Nullable(Of Integer), ByVal p115 As Global.System.Nullable(Of Integer), ByVal p118 As Global.System.Nullable(Of Integer), ByVal p121 As Global.System.Nullable(Of Integer), ByVal p124 As Global.System.Nullable(Of Integer), ByVal ES As String, ByVal p127 As String, ByVal NAME As String, ByVal ORG As String, ByVal PHONE As String, ByVal p130 As Global.System.Nullable(Of Integer), ByVal p133 As Global.System.Nullable(Of Integer), ByVal p136 As Global.System.Nullable(Of Integer), ByVal p139 As Global.System.Nullable(Of Integer), ByVal p142 As Global.System.Nullable(Of Integer), ByVal p145 As String, ByVal p148 As Global.System.Nullable(Of Integer), ByVal p151 As Global.System.Nullable(Of Integer), ByVal p154 As String, ByVal p157 As Global.System.Nullable(Of Integer), ByVal QTR1 As String, ByVal QTR2 As String, ByVal QTR3 As String, ByVal QTR4 As String, ByVal p160 As Global.System.Nullable(Of Integer), ByVal p163 As Global.System.Nullable(Of Integer), ByVal p166 As Global.System.Nullable(Of Integer), ByVal SOS As String, ByVal flags As Global.System.Nullable(Of Byte), ByVal HotPjt As String, ByVal HP_Total As Global.System.Nullable(Of Integer), ByVal NewBOs As Global.System.Nullable(Of Integer), ByVal Item_Count As Global.System.Nullable(Of Integer), ByVal Carc_Avail As String, ByVal Parts_avail As String, ByVal Hours_Avail As String, ByVal Funds_Avail As String, ByVal Sort_Value As Global.System.Nullable(Of Double), ByVal Pushed As Global.System.Nullable(Of Integer), ByVal AAC As String, ByVal ERRC As String, ByVal SRC As String, ByVal BDGT_CD As String, ByVal MISTR_CNDMN_8 As Global.System.Nullable(Of Double), ByVal MISTR_CNDMN_4 As Global.System.Nullable(Of Double), ByVal DEPOT_CNDMN_8 As Global.System.Nullable(Of Double), ByVal DEPOT_CNDMN_4 As Global.System.Nullable(Of Double), ByVal SPARE_CUR_QTR As Global.System.Nullable(Of Integer), ByVal SPARE_PAST_1_QTR As Global.System.Nullable(Of Integer), ByVal SPARE_PAST_2_QTR As Global.System.Nullable(Of Integer), ByVal SPARE_PAST_3_QTR As Global.System.Nullable(Of Integer), ByVal BackorderCommentStatus As Global.System.Nullable(Of Byte), ByVal HAS_MRT As Global.System.Nullable(Of Boolean), ByVal BASE_CNDMN_8 As Global.System.Nullable(Of Double), ByVal BASE_CNDMN_4 As Global.System.Nullable(Of Double), ByVal LAST_PROCUR_DATE As Global.System.Nullable(Of Date)) As Integer
            If (NIIN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NIIN")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(NIIN,String)
            End If
            If (StockClass Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(StockClass,String)
            End If
            If (Master_NSN Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Master_NSN,String)
            End If
            If (Noun Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Noun,String)
            End If
            If (IMS Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(IMS,String)
            End If
            If (PMS Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(PMS,String)
            End If
            If (MMAC Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(MMAC,String)
            End If
            If (SOR Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(SOR,String)
            End If
            If (Shop Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Shop,String)
            End If
            If (WSPITSorEXPRESS Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(WSPITSorEXPRESS,String)
            End If
            If (WW_Serviceable.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(WW_Serviceable.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Serviceable_Intransit.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Serviceable_Intransit.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (RO.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(RO.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (PlusorMinusRO.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(PlusorMinusRO.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (QuarterlyDemandRate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(QuarterlyDemandRate.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (FirstQuarterPastRepair.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(FirstQuarterPastRepair.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (SecondQuarterPastRepair.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(SecondQuarterPastRepair.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (ThirdQuarterPastRepair.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(ThirdQuarterPastRepair.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (PlusOrMinusDemand.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(PlusOrMinusDemand.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (ProjectedthisQuarter.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(ProjectedthisQuarter.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (ProducedthisQuarter.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(ProducedthisQuarter.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (On_Work_Order.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(On_Work_Order.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (BackordersMICAP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(BackordersMICAP.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (MICAP_JCS_Flag.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(MICAP_JCS_Flag.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (BackordersYBQ.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(BackordersYBQ.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (BackordersPriority.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(BackordersPriority.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (BackordersRoutine.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(BackordersRoutine.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (BackordersFMS.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(BackordersFMS.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (BackordersTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(BackordersTotal.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (ShopFlowDays.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(ShopFlowDays.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (ShopFlowDaysSRC Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(ShopFlowDaysSRC,String)
            End If
            If (CompMonthNYear Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(CompMonthNYear,String)
            End If
            If (p1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(p1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (p4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(p4,String)
            End If
            If (p7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(p7.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (p10 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(p10,String)
            End If
            If (p13.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(p13.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (p16 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(p16,String)
            End If
            If (p19.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(p19.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (p22.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(p22.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (p25.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(p25.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (p28.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(p28.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (p31.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(p31.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (p34.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(p34.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (p37.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(p37.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (p40.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(p40.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (DLM_PROG_8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(DLM_PROG_8.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (DLM_PROG_4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(DLM_PROG_4.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (BaseRepGen_4cast.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(BaseRepGen_4cast.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (NRTS_4cast.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(NRTS_4cast.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (RTS_4cast.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(RTS_4cast.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (DepRepGen_4cast.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(DepRepGen_4cast.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (OIM_4cast.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(OIM_4cast.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (DLM_4cast.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(DLM_4cast.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (MISTR_4cast.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(MISTR_4cast.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (PDM_4cast.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(PDM_4cast.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (EOH_4cast.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(EOH_4cast.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (AVG_MTBD_8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(AVG_MTBD_8.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (AVG_MTBD_4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(AVG_MTBD_4.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (p43.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(p43.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (p46.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(p46.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (p49.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(p49.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (p52.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(p52.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (p55.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(p55.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (p58.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(p58.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (p61.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(p61.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (p64.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(p64.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (p67 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(p67,String)
            End If
            If (p70.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(p70.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (p73.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(p73.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (p76.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(p76.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (p79.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(p79.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (DOTM.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(DOTM.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (p82.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(p82.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (p85.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(p85.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (p88.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(p88.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (p91.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(p91.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (p94.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(p94.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (p97.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(p97.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (p100.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(p100.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (p103.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(p103.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (p106.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(p106.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (p109.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(p109.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (p112.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(p112.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (p115.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(p115.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (p118.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(p118.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (p121.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(p121.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (p124.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(p124.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (ES Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(88).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(ES,String)
            End If
            If (p127 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(89).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(89).Value = CType(p127,String)
            End If
            If (NAME Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(90).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(90).Value = CType(NAME,String)
            End If
            If (ORG Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(91).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(91).Value = CType(ORG,String)
            End If
            If (PHONE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(92).Value = CType(PHONE,String)
            End If
            If (p130.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(93).Value = CType(p130.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (p133.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(94).Value = CType(p133.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (p136.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(95).Value = CType(p136.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (p139.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(96).Value = CType(p139.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (p142.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(97).Value = CType(p142.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (p145 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(98).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(98).Value = CType(p145,String)
            End If
            If (p148.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(99).Value = CType(p148.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(99).Value = Global.System.DBNull.Value
            End If
            If (p151.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(100).Value = CType(p151.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (p154 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(101).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(101).Value = CType(p154,String)
            End If
            If (p157.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(102).Value = CType(p157.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (QTR1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(103).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(103).Value = CType(QTR1,String)
            End If
            If (QTR2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(104).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(104).Value = CType(QTR2,String)
            End If
            If (QTR3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(105).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(105).Value = CType(QTR3,String)
            End If
            If (QTR4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(106).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(106).Value = CType(QTR4,String)
            End If
            If (p160.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(107).Value = CType(p160.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(107).Value = Global.System.DBNull.Value
            End If
            If (p163.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(108).Value = CType(p163.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (p166.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(109).Value = CType(p166.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(109).Value = Global.System.DBNull.Value
            End If
            If (SOS Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(110).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(110).Value = CType(SOS,String)
            End If
            If (flags.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(111).Value = CType(flags.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            If (HotPjt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(112).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(112).Value = CType(HotPjt,String)
            End If
            If (HP_Total.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(113).Value = CType(HP_Total.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(113).Value = Global.System.DBNull.Value
            End If
            If (NewBOs.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(114).Value = CType(NewBOs.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (Item_Count.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(115).Value = CType(Item_Count.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(115).Value = Global.System.DBNull.Value
            End If
            If (Carc_Avail Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(116).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(116).Value = CType(Carc_Avail,String)
            End If
            If (Parts_avail Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(117).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(117).Value = CType(Parts_avail,String)
            End If
            If (Hours_Avail Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(118).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(118).Value = CType(Hours_Avail,String)
            End If
            If (Funds_Avail Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(119).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(119).Value = CType(Funds_Avail,String)
            End If
            If (Sort_Value.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(120).Value = CType(Sort_Value.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            If (Pushed.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(121).Value = CType(Pushed.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(121).Value = Global.System.DBNull.Value
            End If
            If (AAC Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(122).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(122).Value = CType(AAC,String)
            End If
            If (ERRC Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(123).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(123).Value = CType(ERRC,String)
            End If
            If (SRC Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(124).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(124).Value = CType(SRC,String)
            End If
            If (BDGT_CD Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(125).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(125).Value = CType(BDGT_CD,String)
            End If
            If (MISTR_CNDMN_8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(126).Value = CType(MISTR_CNDMN_8.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            If (MISTR_CNDMN_4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(127).Value = CType(MISTR_CNDMN_4.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(127).Value = Global.System.DBNull.Value
            End If
            If (DEPOT_CNDMN_8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(128).Value = CType(DEPOT_CNDMN_8.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(128).Value = Global.System.DBNull.Value
            End If
            If (DEPOT_CNDMN_4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(129).Value = CType(DEPOT_CNDMN_4.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(129).Value = Global.System.DBNull.Value
            End If
            If (SPARE_CUR_QTR.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(130).Value = CType(SPARE_CUR_QTR.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(130).Value = Global.System.DBNull.Value
            End If
            If (SPARE_PAST_1_QTR.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(131).Value = CType(SPARE_PAST_1_QTR.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(131).Value = Global.System.DBNull.Value
            End If
            If (SPARE_PAST_2_QTR.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(132).Value = CType(SPARE_PAST_2_QTR.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(132).Value = Global.System.DBNull.Value
            End If
            If (SPARE_PAST_3_QTR.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(133).Value = CType(SPARE_PAST_3_QTR.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(133).Value = Global.System.DBNull.Value
            End If
            If (BackorderCommentStatus.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(134).Value = CType(BackorderCommentStatus.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(134).Value = Global.System.DBNull.Value
            End If
            If (HAS_MRT.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(135).Value = CType(HAS_MRT.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(135).Value = Global.System.DBNull.Value
            End If
            If (BASE_CNDMN_8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(136).Value = CType(BASE_CNDMN_8.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(136).Value = Global.System.DBNull.Value
            End If
            If (BASE_CNDMN_4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(137).Value = CType(BASE_CNDMN_4.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(137).Value = Global.System.DBNull.Value
            End If
            If (LAST_PROCUR_DATE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(138).Value = CType(LAST_PROCUR_DATE.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(138).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace

-- MAN_DREP: the tables that DREPMan's TableAdapters and forms name, one per DataTable of MAN_DREPDataSet.
-- Columns, types, lengths, nullability and keys follow the DataSet. No data.
-- (1a_MTP_master and count subs are left out: no TableAdapter or form names them.)

CREATE TABLE [dbo].[colors_table] (
    [Color] nvarchar(255) NULL
);

CREATE TABLE [dbo].[date] (
    [Field1] datetime NULL,
    [Current Qtr] nvarchar(5) NULL,
    [Current Month] int NULL,
    [LastValidated] datetime NULL
);

CREATE TABLE [dbo].[dbo_Actl2MstrNIIN] (
    [Actl_NIIN] nvarchar(9) NOT NULL,
    [Mstr_NIIN] nvarchar(9) NOT NULL,
    [InS_NIIN] nvarchar(9) NOT NULL,
    [OOU_Code] nvarchar(3) NULL,
    [JumpTo_Code] nvarchar(3) NULL
);

CREATE TABLE [dbo].[dbo_ApplicationData] (
    [NIIN] nvarchar(9) NOT NULL,
    [MDS] nvarchar(15) NOT NULL,
    [QPA] int NULL,
    [ApplicationPercent] int NULL
);

CREATE TABLE [dbo].[dbo_CatalogDataItemData] (
    [ALC] nvarchar(2) NULL,
    [FSC] nvarchar(4) NULL,
    [NIIN] nvarchar(11) NULL,
    [MMAC] nvarchar(2) NULL,
    [NOUN] nvarchar(37) NULL,
    [MGR-RVW-CODE] nvarchar(1) NULL,
    [EXPRESS-FLAG] nvarchar(1) NULL,
    [ITEM-PSC] nvarchar(4) NULL,
    [SOURCE-OF-REPAIR] nvarchar(2) NULL,
    [PSSD] nvarchar(6) NULL,
    [CNTL-NR] nvarchar(6) NULL
);

CREATE TABLE [dbo].[dbo_MasterQueryTable] (
    [NIIN] nvarchar(11) NOT NULL,
    [StockClass] nvarchar(4) NULL,
    [Master_NSN] nvarchar(15) NULL,
    [Noun] nvarchar(25) NULL,
    [IMS] nvarchar(6) NULL,
    [PMS] nvarchar(3) NULL,
    [MMAC] nvarchar(2) NULL,
    [SOR] nvarchar(2) NULL,
    [Shop] nvarchar(6) NULL,
    [WSPITSorEXPRESS] nvarchar(1) NULL,
    [WW_Serviceable] int NULL,
    [Serviceable_Intransit] int NULL,
    [RO] int NULL,
    [PlusorMinusRO] int NULL,
    [QuarterlyDemandRate] float NULL,
    [FirstQuarterPastRepair] int NULL,
    [SecondQuarterPastRepair] int NULL,
    [ThirdQuarterPastRepair] int NULL,
    [PlusOrMinusDemand] int NULL,
    [ProjectedthisQuarter] int NULL,
    [ProducedthisQuarter] int NULL,
    [On_Work_Order] int NULL,
    [BackordersMICAP] int NULL,
    [MICAP_JCS_Flag] float NULL,
    [BackordersYBQ] int NULL,
    [BackordersPriority] int NULL,
    [BackordersRoutine] int NULL,
    [BackordersFMS] int NULL,
    [BackordersTotal] int NULL,
    [ShopFlowDays] int NULL,
    [ShopFlowDaysSRC] nvarchar(1) NULL,
    [CompMonthNYear] nvarchar(6) NULL,
    [BASE-NRTS-PCT] float NULL,
    [BASE-REP-CYC-DAYS-SRC] nvarchar(6) NULL,
    [DEP-REP-LEAD-TIME] int NULL,
    [OST-DAYS-SRC] nvarchar(6) NULL,
    [PDM-NJR-REP-PCT] int NULL,
    [ITEM-PSC] nvarchar(4) NULL,
    [AVG-BASE-NRTS-8] float NULL,
    [AVG-BASE-NRTS-4] float NULL,
    [AVG-BASE-RTS-8] float NULL,
    [AVG-BASE-RTS-4] float NULL,
    [DEP-REP-GENS-8] float NULL,
    [DEP-REP-GENS-4] float NULL,
    [DEP-OH-REP-8] float NULL,
    [DEP-OH-REP-4] float NULL,
    [DLM_PROG_8] float NULL,
    [DLM_PROG_4] float NULL,
    [BaseRepGen_4cast] float NULL,
    [NRTS_4cast] float NULL,
    [RTS_4cast] float NULL,
    [DepRepGen_4cast] float NULL,
    [OIM_4cast] float NULL,
    [DLM_4cast] float NULL,
    [MISTR_4cast] float NULL,
    [PDM_4cast] float NULL,
    [EOH_4cast] float NULL,
    [AVG_MTBD_8] float NULL,
    [AVG_MTBD_4] float NULL,
    [WW-ASSETS] int NULL,
    [PREP-REQ] int NULL,
    [SPEC-LVLS] int NULL,
    [CURR-REQ] int NULL,
    [DUE-IN-UNSERV] int NULL,
    [ON-ORDER] int NULL,
    [OIM-PROG-8] float NULL,
    [OIM-PROG-4] float NULL,
    [IPM-RATE] nvarchar(1) NULL,
    [INT-UNSERV] int NULL,
    [BASE-SERV] int NULL,
    [BASE-UNSERV] int NULL,
    [DMD-LVL] int NULL,
    [DOTM] int NULL,
    [BASE-DUE-OUTS] int NULL,
    [SPECIAL-LVLS] int NULL,
    [DEPOT-SERV] int NULL,
    [DEPOT-UNSERV] int NULL,
    [DEPOT-ASSETS-COND-A] int NULL,
    [DEPOT-ASSETS-COND-F] int NULL,
    [DEPOT-ASSETS-COND-G] int NULL,
    [DEPOT-ASSETS-COND-K] int NULL,
    [DEPOT-ASSETS-COND-M] int NULL,
    [DEPOT-ASSETS-COND-Q] int NULL,
    [DEPOT-ASSETS-COND-R] int NULL,
    [DEPOT-ASSETS-COND-X] int NULL,
    [DEPOT-ASSETS-COND-Y] int NULL,
    [DEPOT-ASSETS-COND-Z] int NULL,
    [VAR-WW-TOT-ASSETS] int NULL,
    [ES] nvarchar(2) NULL,
    [MGR-RVW-CODE] nvarchar(1) NULL,
    [NAME] nvarchar(25) NULL,
    [ORG] nvarchar(10) NULL,
    [PHONE] nvarchar(8) NULL,
    [BACKORDERS-JCS] int NULL,
    [BACKORDERS-WRM] int NULL,
    [BACKORDERS-AWP] int NULL,
    [BACKORDERS-TOTAL+BASE-ON-HAND] int NULL,
    [VARIANCE-BASE-ON-HAND-MINUS-CURRENT-REQUIREMENT] int NULL,
    [CNTL-NR] nvarchar(6) NULL,
    [WORKING-LVL] int NULL,
    [B-O-QUANTITY] int NULL,
    [GO19C-AS-OF-DATE] nvarchar(10) NULL,
    [WRM-LVL] int NULL,
    [QTR1] nvarchar(4) NULL,
    [QTR2] nvarchar(4) NULL,
    [QTR3] nvarchar(4) NULL,
    [QTR4] nvarchar(4) NULL,
    [QTR-REQ-CURRENT] int NULL,
    [QTR-REQ] int NULL,
    [QTR-NEG] int NULL,
    [SOS] nvarchar(3) NULL,
    [flags] tinyint NULL,
    [HotPjt] nvarchar(4) NULL,
    [HP_Total] int NULL,
    [NewBOs] int NULL,
    [Item_Count] int NULL,
    [Carc_Avail] nvarchar(1) NULL,
    [Parts_avail] nvarchar(1) NULL,
    [Hours_Avail] nvarchar(1) NULL,
    [Funds_Avail] nvarchar(1) NULL,
    [Sort_Value] float NULL,
    [Pushed] int NULL,
    [AAC] nvarchar(1) NULL,
    [ERRC] nvarchar(1) NULL,
    [SRC] nvarchar(5) NULL,
    [BDGT_CD] nvarchar(1) NULL,
    [MISTR_CNDMN_8] float NULL,
    [MISTR_CNDMN_4] float NULL,
    [DEPOT_CNDMN_8] float NULL,
    [DEPOT_CNDMN_4] float NULL,
    [SPARE_CUR_QTR] int NULL,
    [SPARE_PAST_1_QTR] int NULL,
    [SPARE_PAST_2_QTR] int NULL,
    [SPARE_PAST_3_QTR] int NULL,
    [BackorderCommentStatus] tinyint NULL,
    [HAS_MRT] bit NULL,
    [BASE_CNDMN_8] float NULL,
    [BASE_CNDMN_4] float NULL,
    [LAST_PROCUR_DATE] datetime NULL,
    [SSMA_TimeStamp] timestamp NULL,
    PRIMARY KEY ([NIIN])
);

CREATE TABLE [dbo].[dbo_nsn_niin_id_xref] (
    [nsn] nvarchar(15) NOT NULL,
    [niin_id] int NOT NULL,
    [least_preferred_nsn] nvarchar(15) NOT NULL,
    [time_stamp] datetime NOT NULL,
    PRIMARY KEY ([nsn])
);

CREATE TABLE [dbo].[dbo_part_depot] (
    [NIIN] nvarchar(11) NOT NULL,
    [sor_alc] nvarchar(2) NULL,
    [repair_cost] real NULL,
    [stock_09] int NULL,
    [stock_0a] int NULL,
    [svc_due_in] int NULL,
    [retro_due_in] int NULL,
    [cndmn_pct] int NULL,
    [carc_on_hand] int NULL,
    [k_condition] int NULL,
    [g_condition] int NULL,
    [y_condition] int NULL,
    [z_condition] int NULL,
    [owo_inducted] int NULL,
    [awm_inducted] int NULL,
    [unsvc_due_in] int NULL,
    [repair_res_code] nvarchar(8) NULL,
    [repair_hours] real NULL,
    [working_level] int NULL,
    [w_level] int NULL,
    [ais_rep_requirement] int NULL,
    [time_stamp] datetime NULL,
    [sos_alc] nvarchar(2) NULL,
    [SSMA_TimeStamp] timestamp NULL
);

CREATE TABLE [dbo].[dbo_part_description] (
    [niin_id] int NOT NULL,
    [fsc] nvarchar(4) NOT NULL,
    [niin] nvarchar(9) NOT NULL,
    [mmc] nvarchar(2) NOT NULL,
    [noun] nvarchar(10) NOT NULL,
    [part_number] nvarchar(15) NOT NULL,
    [shop_control_num] nvarchar(6) NOT NULL,
    [item_manager_code] nvarchar(3) NOT NULL,
    [equip_spec_code] nvarchar(2) NOT NULL,
    [pm_spec_code] nvarchar(3) NOT NULL,
    [pctm_mm_div] nvarchar(10) NOT NULL,
    [wrtm_mm_div] nvarchar(10) NOT NULL,
    [failed_sru_policy] nvarchar(1) NOT NULL,
    [wuc] nvarchar(6) NOT NULL,
    [depot_cyc_time] smallint NOT NULL,
    [depot_rpr_limit] smallint NOT NULL,
    [dmnd_rt_multi] smallint NOT NULL,
    [prepos_flag] nvarchar(1) NOT NULL,
    [pap] real NOT NULL,
    [slimm_pap] real NOT NULL,
    [spt_max_buffer] int NOT NULL,
    [pap_default_switch] nvarchar(1) NOT NULL,
    [spt_k_factor] real NOT NULL,
    [k_default_switch] nvarchar(1) NOT NULL,
    [jon_default_ind] nvarchar(1) NOT NULL,
    [spt_switches] int NOT NULL,
    [time_stamp] datetime NOT NULL,
    [SSMA_TimeStamp] timestamp NULL,
    PRIMARY KEY ([niin_id])
);

CREATE TABLE [dbo].[dbo_part_model] (
    [niin_id] int NOT NULL,
    [non_aircft_ind] nvarchar(1) NOT NULL,
    [other_non_paa_demands] smallint NOT NULL,
    [fms_demands] smallint NOT NULL,
    [njr_depot_demands] smallint NOT NULL,
    [jr_cndnm_demands] smallint NOT NULL,
    [owrm_demands] smallint NOT NULL,
    [ilm_flag] nvarchar(1) NOT NULL,
    [lru_sru_ind] nvarchar(1) NOT NULL,
    [program_sel_code] nvarchar(4) NOT NULL,
    [common_sru_sw] nvarchar(1) NOT NULL,
    [sos_alc] nvarchar(2) NOT NULL,
    [order_ship_time] smallint NOT NULL,
    [depot_rpr_flow_days] smallint NOT NULL,
    [d041_svc_assets] int NOT NULL,
    [base_rpr_cyce_time] smallint NOT NULL,
    [depot_daily_demands] real NOT NULL,
    [depot_rep_gens] int NOT NULL,
    [d041_num_users] int NOT NULL,
    [mistr_qtr_1] int NOT NULL,
    [mistr_qtr_2] int NOT NULL,
    [mistr_qtr_3] int NOT NULL,
    [mistr_qtr_4] int NOT NULL,
    [prior_model_ind] nvarchar(1) NOT NULL,
    [repair_dist_ind] nvarchar(1) NOT NULL,
    [gfm_sw] nvarchar(1) NOT NULL,
    [organic_pct] smallint NOT NULL,
    [computed_nrts] real NOT NULL,
    [expected_needs] int NOT NULL,
    [last_expected_needs] int NOT NULL,
    [time_stamp] datetime NOT NULL,
    [SSMA_TimeStamp] timestamp NULL,
    PRIMARY KEY ([niin_id])
);

CREATE TABLE [dbo].[dbo_RepairData] (
    [Date] datetime NOT NULL,
    [NIIN] nvarchar(9) NOT NULL,
    [Repaired] int NULL,
    [AdditionalRepairQty] int NULL,
    [Quarter] nvarchar(4) NOT NULL,
    PRIMARY KEY ([NIIN], [Quarter])
);

CREATE TABLE [dbo].[dbo_requisition] (
    [sran] nvarchar(6) NULL,
    [document_num] nvarchar(15) NULL,
    [priority_code] nvarchar(3) NULL,
    [document_date] datetime NULL,
    [NIIN] nvarchar(9) NOT NULL,
    [project_code] nvarchar(3) NULL,
    [rdd] nvarchar(3) NULL,
    [quantity] int NULL,
    [advice_code] nvarchar(2) NULL,
    [time_stamp] datetime NULL,
    [sos_alc] nvarchar(2) NULL,
    [actl_nsn] nvarchar(15) NULL,
    [Stack] smallint NULL,
    [Stack_Cat] nvarchar(16) NULL,
    [status] nvarchar(2) NULL,
    [Supp_Address] nvarchar(6) NULL,
    [Preposition_Code] nvarchar(1) NULL
);

CREATE TABLE [dbo].[dbo_spt_results] (
    [NIIN] nvarchar(9) NOT NULL,
    [row_index] int NULL,
    [pdn] nvarchar(6) NULL,
    [prob_repair] real NULL,
    [repair_res_code] nvarchar(8) NULL,
    [pap] real NULL,
    [carc_avail] nvarchar(1) NULL,
    [parts_avail] nvarchar(1) NULL,
    [hours_avail] nvarchar(1) NULL,
    [funds_avail] nvarchar(1) NULL,
    [repair_cost] real NULL,
    [repair_hours] real NULL,
    [sort_value] float NULL,
    [boa_seq] nvarchar(2) NULL,
    [boa_priority_code] nvarchar(3) NULL,
    [boa_document_date] nvarchar(4) NULL,
    [item_count] int NULL,
    [buffer_hours_avail] nvarchar(1) NULL,
    [slimm_pap] real NULL,
    [sos_alc] nvarchar(2) NULL,
    [sor_alc] nvarchar(2) NULL,
    [DateDataPulled] datetime NULL,
    [SSMA_TimeStamp] timestamp NULL
);

CREATE TABLE [dbo].[dbo_tblDataDates] (
    [RIDES_Date] datetime NOT NULL,
    [OC_Date] datetime NULL,
    [OO_Date] datetime NULL,
    [SA_Date] datetime NULL,
    [WR_Date] datetime NULL,
    [MaxMICAPDate] nvarchar(6) NULL,
    [CurrentQTR] nvarchar(4) NULL,
    [GetOff] bit NOT NULL,
    [Msg] nvarchar(max) NULL,
    [HelpMsg] nvarchar(200) NULL,
    [FlagDefinition] nvarchar(max) NULL,
    [NewGetOff] bit NOT NULL,
    [msgFlag] bit NOT NULL,
    [FlagMsg] nvarchar(max) NULL,
    [Password] bit NULL,
    [WWW] nvarchar(80) NULL,
    [SSMA_TimeStamp] timestamp NULL,
    PRIMARY KEY ([RIDES_Date])
);

CREATE TABLE [dbo].[Local] (
    [Shop Select] nvarchar(50) NULL
);

CREATE TABLE [dbo].[MTP_master] (
    [NIIN] nvarchar(11) NULL,
    [FSC] nvarchar(4) NULL,
    [Noun] nvarchar(25) NULL,
    [MMAC] nvarchar(2) NULL,
    [SOR] nvarchar(2) NULL,
    [Shop] nvarchar(6) NULL,
    [QDR] float NULL,
    [Prod] int NULL,
    [MICAP] int NULL,
    [YBQ] int NULL,
    [BO_Tot] int NULL,
    [F_days] int NULL,
    [AIS_WL] int NULL,
    [G019C] int NULL,
    [OWO] int NULL,
    [CNTL-NR] nvarchar(6) NULL,
    [CSI_OH] int NULL,
    [Master_NSN] nvarchar(15) NULL,
    [CRI] int NULL,
    [AWP_G] int NULL,
    [SOS] nvarchar(3) NULL,
    [Item_Count] int NULL,
    [Carc_Avail] nvarchar(1) NULL,
    [Parts_avail] nvarchar(1) NULL,
    [Hours_Avail] nvarchar(1) NULL,
    [Funds_Avail] nvarchar(1) NULL,
    [Sort_Value] float NULL,
    [Pushed] int NULL,
    [HotPjt] nvarchar(4) NULL,
    [HP_Total] int NULL,
    [BACKORDERS-JCS] int NULL,
    [NAME] nvarchar(25) NULL,
    [ORG] nvarchar(10) NULL,
    [PHONE] nvarchar(8) NULL,
    [RO] int NULL,
    [POS_A] int NULL,
    [RSP_A] int NULL,
    [Base Assets] int NULL,
    [SSMA_TimeStamp] timestamp NULL
);

CREATE TABLE [dbo].[past_repair] (
    [NIIN] nvarchar(11) NOT NULL,
    [FirstQuarterPastRepair] int NULL,
    [SecondQuarterPastRepair] int NULL,
    [ThirdQuarterPastRepair] int NULL,
    [FirstQuarterPastAddlRepair] int NULL,
    [SecondQuarterPastAddlRepair] int NULL,
    [ThirdQuarterPastAddlRepair] int NULL,
    PRIMARY KEY ([NIIN])
);

CREATE TABLE [dbo].[problems_table] (
    [niin] nvarchar(255) NULL,
    [P_N] nvarchar(255) NULL,
    [TMS] nvarchar(255) NULL,
    [Forecast] nvarchar(255) NULL,
    [Cont_forecast] nvarchar(50) NULL,
    [Act_FD] float NULL,
    [AWP_F] float NULL,
    [Contract_OWO] int NULL,
    [Parts Problem] nvarchar(255) NULL,
    [Other] nvarchar(max) NULL,
    [Cont_Prod] float NULL,
    [Equip 1] nvarchar(255) NULL,
    [Equip 2] nvarchar(255) NULL,
    [Equip 3] nvarchar(255) NULL,
    [Equip 4] nvarchar(255) NULL,
    [Equip 5] nvarchar(255) NULL,
    [Equip 6] nvarchar(255) NULL,
    [Personnel] nvarchar(50) NULL,
    [contract_cri] int NULL,
    [I&S] nvarchar(150) NULL,
    [Awp_G] int NULL,
    [AWP Days] int NULL,
    [SSMA_TimeStamp] timestamp NULL,
    UNIQUE ([niin])
);

CREATE TABLE [dbo].[switchboard items] (
    [SwitchboardID] int NOT NULL,
    [ItemNumber] smallint NOT NULL,
    [ItemText] nvarchar(255) NULL,
    [Command] smallint NULL,
    [Argument] nvarchar(255) NULL,
    PRIMARY KEY ([SwitchboardID], [ItemNumber])
);

CREATE TABLE [dbo].[targets] (
    [Shop] nvarchar(255) NULL,
    [PSSDs] nvarchar(255) NULL,
    [CNTL-NR] nvarchar(255) NULL,
    [FSC] nvarchar(255) NULL,
    [NIIN] nvarchar(255) NULL,
    [MMAC] nvarchar(255) NULL,
    [Noun] nvarchar(255) NULL,
    [BO_Tot] float NULL,
    [G019C] float NULL,
    [QDR] float NULL,
    [BO/5+QDR] float NULL,
    [EXP_Goal] float NULL,
    [Target] float NULL,
    [SSMA_TimeStamp] timestamp NULL
);

CREATE TABLE [dbo].[temp table subs in 2 column format] (
    [Mstr_NIIN] nvarchar(9) NULL,
    [Actl_NIIN] nvarchar(9) NULL
);

CREATE TABLE [dbo].[version] (
    [Number] nvarchar(50) NULL,
    [Inactive] int NULL
);

CREATE TABLE [dbo].[working_level] (
    [NIIN] nvarchar(11) NULL,
    [sor_alc] nvarchar(2) NULL,
    [repair_res_code] nvarchar(8) NULL,
    [w_level] int NULL
);

CREATE TABLE [dbo].[4_NRO] (
    [NIIN] nvarchar(9) NOT NULL,
    [CountOfNIIN] int NULL
);

CREATE TABLE [dbo].[MTAA BO BURNDOWN DATA] (
    [Shop] nvarchar(6) NULL,
    [Cntrl#] nvarchar(6) NULL,
    [FSC] nvarchar(4) NULL,
    [NIIN] nvarchar(11) NULL,
    [MC] nvarchar(2) NULL,
    [Noun] nvarchar(25) NULL,
    [MICAP] int NULL,
    [JCS] int NULL,
    [Total BO] int NULL,
    [A Cond] int NULL,
    [Z cond] int NULL,
    [F Cond] int NULL,
    [OWO] int NULL,
    [Prod] int NULL,
    [Carc] nvarchar(1) NULL,
    [Parts] nvarchar(1) NULL,
    [Hours] nvarchar(1) NULL,
    [Funds] nvarchar(1) NULL,
    [ORG] nvarchar(10) NULL,
    [NAME] nvarchar(25) NULL,
    [PHONE] nvarchar(8) NULL
);

CREATE TABLE [dbo].[Select Airframe by NIIN] (
    [NIIN] nvarchar(9) NOT NULL,
    [MDS] nvarchar(15) NOT NULL
);

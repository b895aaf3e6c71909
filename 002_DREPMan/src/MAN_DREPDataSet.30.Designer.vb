Option Strict Off
Option Explicit On

Partial Public Class MAN_DREPDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dbo_MasterQueryTableRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAVG_MTBD_4Null()
            Me(Me.tabledbo_MasterQueryTable.AVG_MTBD_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_WW_ASSETSNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._WW_ASSETSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_WW_ASSETSNull()
            Me(Me.tabledbo_MasterQueryTable._WW_ASSETSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_PREP_REQNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._PREP_REQColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_PREP_REQNull()
            Me(Me.tabledbo_MasterQueryTable._PREP_REQColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_SPEC_LVLSNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._SPEC_LVLSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_SPEC_LVLSNull()
            Me(Me.tabledbo_MasterQueryTable._SPEC_LVLSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_CURR_REQNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._CURR_REQColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_CURR_REQNull()
            Me(Me.tabledbo_MasterQueryTable._CURR_REQColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DUE_IN_UNSERVNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._DUE_IN_UNSERVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DUE_IN_UNSERVNull()
            Me(Me.tabledbo_MasterQueryTable._DUE_IN_UNSERVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_ON_ORDERNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._ON_ORDERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_ON_ORDERNull()
            Me(Me.tabledbo_MasterQueryTable._ON_ORDERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_OIM_PROG_8Null() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._OIM_PROG_8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_OIM_PROG_8Null()
            Me(Me.tabledbo_MasterQueryTable._OIM_PROG_8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_OIM_PROG_4Null() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._OIM_PROG_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_OIM_PROG_4Null()
            Me(Me.tabledbo_MasterQueryTable._OIM_PROG_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_IPM_RATENull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._IPM_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_IPM_RATENull()
            Me(Me.tabledbo_MasterQueryTable._IPM_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_INT_UNSERVNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._INT_UNSERVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_INT_UNSERVNull()
            Me(Me.tabledbo_MasterQueryTable._INT_UNSERVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_BASE_SERVNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._BASE_SERVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_BASE_SERVNull()
            Me(Me.tabledbo_MasterQueryTable._BASE_SERVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_BASE_UNSERVNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._BASE_UNSERVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_BASE_UNSERVNull()
            Me(Me.tabledbo_MasterQueryTable._BASE_UNSERVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DMD_LVLNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._DMD_LVLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DMD_LVLNull()
            Me(Me.tabledbo_MasterQueryTable._DMD_LVLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDOTMNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.DOTMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDOTMNull()
            Me(Me.tabledbo_MasterQueryTable.DOTMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_BASE_DUE_OUTSNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._BASE_DUE_OUTSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_BASE_DUE_OUTSNull()
            Me(Me.tabledbo_MasterQueryTable._BASE_DUE_OUTSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_SPECIAL_LVLSNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._SPECIAL_LVLSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_SPECIAL_LVLSNull()
            Me(Me.tabledbo_MasterQueryTable._SPECIAL_LVLSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DEPOT_SERVNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._DEPOT_SERVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DEPOT_SERVNull()
            Me(Me.tabledbo_MasterQueryTable._DEPOT_SERVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DEPOT_UNSERVNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._DEPOT_UNSERVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DEPOT_UNSERVNull()
            Me(Me.tabledbo_MasterQueryTable._DEPOT_UNSERVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DEPOT_ASSETS_COND_ANull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._DEPOT_ASSETS_COND_AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DEPOT_ASSETS_COND_ANull()
            Me(Me.tabledbo_MasterQueryTable._DEPOT_ASSETS_COND_AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DEPOT_ASSETS_COND_FNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._DEPOT_ASSETS_COND_FColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DEPOT_ASSETS_COND_FNull()
            Me(Me.tabledbo_MasterQueryTable._DEPOT_ASSETS_COND_FColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DEPOT_ASSETS_COND_GNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._DEPOT_ASSETS_COND_GColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DEPOT_ASSETS_COND_GNull()
            Me(Me.tabledbo_MasterQueryTable._DEPOT_ASSETS_COND_GColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DEPOT_ASSETS_COND_KNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._DEPOT_ASSETS_COND_KColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DEPOT_ASSETS_COND_KNull()
            Me(Me.tabledbo_MasterQueryTable._DEPOT_ASSETS_COND_KColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DEPOT_ASSETS_COND_MNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._DEPOT_ASSETS_COND_MColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DEPOT_ASSETS_COND_MNull()
            Me(Me.tabledbo_MasterQueryTable._DEPOT_ASSETS_COND_MColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DEPOT_ASSETS_COND_QNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._DEPOT_ASSETS_COND_QColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DEPOT_ASSETS_COND_QNull()
            Me(Me.tabledbo_MasterQueryTable._DEPOT_ASSETS_COND_QColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DEPOT_ASSETS_COND_RNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._DEPOT_ASSETS_COND_RColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DEPOT_ASSETS_COND_RNull()
            Me(Me.tabledbo_MasterQueryTable._DEPOT_ASSETS_COND_RColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DEPOT_ASSETS_COND_XNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._DEPOT_ASSETS_COND_XColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DEPOT_ASSETS_COND_XNull()
            Me(Me.tabledbo_MasterQueryTable._DEPOT_ASSETS_COND_XColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DEPOT_ASSETS_COND_YNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._DEPOT_ASSETS_COND_YColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DEPOT_ASSETS_COND_YNull()
            Me(Me.tabledbo_MasterQueryTable._DEPOT_ASSETS_COND_YColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DEPOT_ASSETS_COND_ZNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._DEPOT_ASSETS_COND_ZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DEPOT_ASSETS_COND_ZNull()
            Me(Me.tabledbo_MasterQueryTable._DEPOT_ASSETS_COND_ZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_VAR_WW_TOT_ASSETSNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._VAR_WW_TOT_ASSETSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_VAR_WW_TOT_ASSETSNull()
            Me(Me.tabledbo_MasterQueryTable._VAR_WW_TOT_ASSETSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsESNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.ESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetESNull()
            Me(Me.tabledbo_MasterQueryTable.ESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_MGR_RVW_CODENull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._MGR_RVW_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_MGR_RVW_CODENull()
            Me(Me.tabledbo_MasterQueryTable._MGR_RVW_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAMENull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAMENull()
            Me(Me.tabledbo_MasterQueryTable.NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsORGNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.ORGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetORGNull()
            Me(Me.tabledbo_MasterQueryTable.ORGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPHONENull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.PHONEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPHONENull()
            Me(Me.tabledbo_MasterQueryTable.PHONEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_BACKORDERS_JCSNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._BACKORDERS_JCSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_BACKORDERS_JCSNull()
            Me(Me.tabledbo_MasterQueryTable._BACKORDERS_JCSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_BACKORDERS_WRMNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._BACKORDERS_WRMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_BACKORDERS_WRMNull()
            Me(Me.tabledbo_MasterQueryTable._BACKORDERS_WRMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_BACKORDERS_AWPNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._BACKORDERS_AWPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_BACKORDERS_AWPNull()
            Me(Me.tabledbo_MasterQueryTable._BACKORDERS_AWPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_BACKORDERS_TOTAL_BASE_ON_HANDNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._BACKORDERS_TOTAL_BASE_ON_HANDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_BACKORDERS_TOTAL_BASE_ON_HANDNull()
            Me(Me.tabledbo_MasterQueryTable._BACKORDERS_TOTAL_BASE_ON_HANDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_VARIANCE_BASE_ON_HAND_MINUS_CURRENT_REQUIREMENTNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._VARIANCE_BASE_ON_HAND_MINUS_CURRENT_REQUIREMENTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_VARIANCE_BASE_ON_HAND_MINUS_CURRENT_REQUIREMENTNull()
            Me(Me.tabledbo_MasterQueryTable._VARIANCE_BASE_ON_HAND_MINUS_CURRENT_REQUIREMENTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_CNTL_NRNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._CNTL_NRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_CNTL_NRNull()
            Me(Me.tabledbo_MasterQueryTable._CNTL_NRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_WORKING_LVLNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._WORKING_LVLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_WORKING_LVLNull()
            Me(Me.tabledbo_MasterQueryTable._WORKING_LVLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_B_O_QUANTITYNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._B_O_QUANTITYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_B_O_QUANTITYNull()
            Me(Me.tabledbo_MasterQueryTable._B_O_QUANTITYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_GO19C_AS_OF_DATENull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._GO19C_AS_OF_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_GO19C_AS_OF_DATENull()
            Me(Me.tabledbo_MasterQueryTable._GO19C_AS_OF_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_WRM_LVLNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._WRM_LVLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_WRM_LVLNull()
            Me(Me.tabledbo_MasterQueryTable._WRM_LVLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQTR1Null() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.QTR1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQTR1Null()
            Me(Me.tabledbo_MasterQueryTable.QTR1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQTR2Null() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.QTR2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQTR2Null()
            Me(Me.tabledbo_MasterQueryTable.QTR2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQTR3Null() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.QTR3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQTR3Null()
            Me(Me.tabledbo_MasterQueryTable.QTR3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQTR4Null() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.QTR4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQTR4Null()
            Me(Me.tabledbo_MasterQueryTable.QTR4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_QTR_REQ_CURRENTNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._QTR_REQ_CURRENTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_QTR_REQ_CURRENTNull()
            Me(Me.tabledbo_MasterQueryTable._QTR_REQ_CURRENTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_QTR_REQNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._QTR_REQColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_QTR_REQNull()
            Me(Me.tabledbo_MasterQueryTable._QTR_REQColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_QTR_NEGNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable._QTR_NEGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_QTR_NEGNull()
            Me(Me.tabledbo_MasterQueryTable._QTR_NEGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSOSNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.SOSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSOSNull()
            Me(Me.tabledbo_MasterQueryTable.SOSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsflagsNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.flagsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetflagsNull()
            Me(Me.tabledbo_MasterQueryTable.flagsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHotPjtNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.HotPjtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHotPjtNull()
            Me(Me.tabledbo_MasterQueryTable.HotPjtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHP_TotalNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.HP_TotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHP_TotalNull()
            Me(Me.tabledbo_MasterQueryTable.HP_TotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNewBOsNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.NewBOsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNewBOsNull()
            Me(Me.tabledbo_MasterQueryTable.NewBOsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItem_CountNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.Item_CountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItem_CountNull()
            Me(Me.tabledbo_MasterQueryTable.Item_CountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCarc_AvailNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.Carc_AvailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCarc_AvailNull()
            Me(Me.tabledbo_MasterQueryTable.Carc_AvailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParts_availNull() As Boolean
            Return Me.IsNull(Me.tabledbo_MasterQueryTable.Parts_availColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParts_availNull()
            Me(Me.tabledbo_MasterQueryTable.Parts_availColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class

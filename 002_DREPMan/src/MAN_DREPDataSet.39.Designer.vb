Option Strict Off
Option Explicit On

Partial Public Class MAN_DREPDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class working_levelRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIINNull()
            Me(Me.tableworking_level.NIINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issor_alcNull() As Boolean
            Return Me.IsNull(Me.tableworking_level.sor_alcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsor_alcNull()
            Me(Me.tableworking_level.sor_alcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrepair_res_codeNull() As Boolean
            Return Me.IsNull(Me.tableworking_level.repair_res_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrepair_res_codeNull()
            Me(Me.tableworking_level.repair_res_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isw_levelNull() As Boolean
            Return Me.IsNull(Me.tableworking_level.w_levelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setw_levelNull()
            Me(Me.tableworking_level.w_levelColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class _1a_MTP_masterRow
        Inherits Global.System.Data.DataRow
        
        Private table1a_MTP_master As _1a_MTP_masterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table1a_MTP_master = CType(Me.Table,_1a_MTP_masterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIIN() As String
            Get
                Return CType(Me(Me.table1a_MTP_master.NIINColumn),String)
            End Get
            Set
                Me(Me.table1a_MTP_master.NIINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prod() As Integer
            Get
                Try 
                    Return CType(Me(Me.table1a_MTP_master.ProdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prod' in table '1a_MTP_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table1a_MTP_master.ProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quarter() As String
            Get
                Return CType(Me(Me.table1a_MTP_master.QuarterColumn),String)
            End Get
            Set
                Me(Me.table1a_MTP_master.QuarterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProdNull() As Boolean
            Return Me.IsNull(Me.table1a_MTP_master.ProdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProdNull()
            Me(Me.table1a_MTP_master.ProdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class _4_NRORow
        Inherits Global.System.Data.DataRow
        
        Private table4_NRO As _4_NRODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table4_NRO = CType(Me.Table,_4_NRODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIIN() As String
            Get
                Return CType(Me(Me.table4_NRO.NIINColumn),String)
            End Get
            Set
                Me(Me.table4_NRO.NIINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountOfNIIN() As Integer
            Get
                Try 
                    Return CType(Me(Me.table4_NRO.CountOfNIINColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CountOfNIIN' in table '4_NRO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table4_NRO.CountOfNIINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCountOfNIINNull() As Boolean
            Return Me.IsNull(Me.table4_NRO.CountOfNIINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCountOfNIINNull()
            Me(Me.table4_NRO.CountOfNIINColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class count_subsRow
        Inherits Global.System.Data.DataRow
        
        Private tablecount_subs As count_subsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecount_subs = CType(Me.Table,count_subsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mstr_NIIN() As String
            Get
                Try 
                    Return CType(Me(Me.tablecount_subs.Mstr_NIINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mstr_NIIN' in table 'count subs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecount_subs.Mstr_NIINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Actl_NIIN() As String
            Get
                Try 
                    Return CType(Me(Me.tablecount_subs.Actl_NIINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Actl_NIIN' in table 'count subs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecount_subs.Actl_NIINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountOfMstr_NIIN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecount_subs.CountOfMstr_NIINColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CountOfMstr_NIIN' in table 'count subs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecount_subs.CountOfMstr_NIINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMstr_NIINNull() As Boolean
            Return Me.IsNull(Me.tablecount_subs.Mstr_NIINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMstr_NIINNull()
            Me(Me.tablecount_subs.Mstr_NIINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActl_NIINNull() As Boolean
            Return Me.IsNull(Me.tablecount_subs.Actl_NIINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActl_NIINNull()
            Me(Me.tablecount_subs.Actl_NIINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCountOfMstr_NIINNull() As Boolean
            Return Me.IsNull(Me.tablecount_subs.CountOfMstr_NIINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCountOfMstr_NIINNull()
            Me(Me.tablecount_subs.CountOfMstr_NIINColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MTAA_BO_BURNDOWN_DATARow
        Inherits Global.System.Data.DataRow
        
        Private tableMTAA_BO_BURNDOWN_DATA As MTAA_BO_BURNDOWN_DATADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMTAA_BO_BURNDOWN_DATA = CType(Me.Table,MTAA_BO_BURNDOWN_DATADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shop() As String
            Get
                Try 
                    Return CType(Me(Me.tableMTAA_BO_BURNDOWN_DATA.ShopColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Shop' in table 'MTAA BO BURNDOWN DATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTAA_BO_BURNDOWN_DATA.ShopColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Cntrl_() As String
            Get
                Try 
                    Return CType(Me(Me.tableMTAA_BO_BURNDOWN_DATA._Cntrl_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cntrl#' in table 'MTAA BO BURNDOWN DATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTAA_BO_BURNDOWN_DATA._Cntrl_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FSC() As String
            Get
                Try 
                    Return CType(Me(Me.tableMTAA_BO_BURNDOWN_DATA.FSCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FSC' in table 'MTAA BO BURNDOWN DATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTAA_BO_BURNDOWN_DATA.FSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableMTAA_BO_BURNDOWN_DATA.NIINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NIIN' in table 'MTAA BO BURNDOWN DATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTAA_BO_BURNDOWN_DATA.NIINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MC() As String
            Get
                Try 
                    Return CType(Me(Me.tableMTAA_BO_BURNDOWN_DATA.MCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MC' in table 'MTAA BO BURNDOWN DATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTAA_BO_BURNDOWN_DATA.MCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Noun() As String
            Get
                Try 
                    Return CType(Me(Me.tableMTAA_BO_BURNDOWN_DATA.NounColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Noun' in table 'MTAA BO BURNDOWN DATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTAA_BO_BURNDOWN_DATA.NounColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MICAP() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMTAA_BO_BURNDOWN_DATA.MICAPColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MICAP' in table 'MTAA BO BURNDOWN DATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTAA_BO_BURNDOWN_DATA.MICAPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JCS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMTAA_BO_BURNDOWN_DATA.JCSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JCS' in table 'MTAA BO BURNDOWN DATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTAA_BO_BURNDOWN_DATA.JCSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total_BO() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMTAA_BO_BURNDOWN_DATA.Total_BOColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total BO' in table 'MTAA BO BURNDOWN DATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTAA_BO_BURNDOWN_DATA.Total_BOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Cond() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMTAA_BO_BURNDOWN_DATA.A_CondColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A Cond' in table 'MTAA BO BURNDOWN DATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTAA_BO_BURNDOWN_DATA.A_CondColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Z_cond() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMTAA_BO_BURNDOWN_DATA.Z_condColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Z cond' in table 'MTAA BO BURNDOWN DATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTAA_BO_BURNDOWN_DATA.Z_condColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F_Cond() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMTAA_BO_BURNDOWN_DATA.F_CondColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F Cond' in table 'MTAA BO BURNDOWN DATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTAA_BO_BURNDOWN_DATA.F_CondColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OWO() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMTAA_BO_BURNDOWN_DATA.OWOColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OWO' in table 'MTAA BO BURNDOWN DATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTAA_BO_BURNDOWN_DATA.OWOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prod() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMTAA_BO_BURNDOWN_DATA.ProdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prod' in table 'MTAA BO BURNDOWN DATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTAA_BO_BURNDOWN_DATA.ProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Carc() As String
            Get
                Try 
                    Return CType(Me(Me.tableMTAA_BO_BURNDOWN_DATA.CarcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Carc' in table 'MTAA BO BURNDOWN DATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTAA_BO_BURNDOWN_DATA.CarcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Parts() As String
            Get
                Try 
                    Return CType(Me(Me.tableMTAA_BO_BURNDOWN_DATA.PartsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Parts' in table 'MTAA BO BURNDOWN DATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTAA_BO_BURNDOWN_DATA.PartsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hours() As String
            Get
                Try 
                    Return CType(Me(Me.tableMTAA_BO_BURNDOWN_DATA.HoursColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hours' in table 'MTAA BO BURNDOWN DATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTAA_BO_BURNDOWN_DATA.HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Funds() As String
            Get
                Try 
                    Return CType(Me(Me.tableMTAA_BO_BURNDOWN_DATA.FundsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Funds' in table 'MTAA BO BURNDOWN DATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTAA_BO_BURNDOWN_DATA.FundsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ORG() As String
            Get
                Try 
                    Return CType(Me(Me.tableMTAA_BO_BURNDOWN_DATA.ORGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORG' in table 'MTAA BO BURNDOWN DATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTAA_BO_BURNDOWN_DATA.ORGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableMTAA_BO_BURNDOWN_DATA.NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME' in table 'MTAA BO BURNDOWN DATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTAA_BO_BURNDOWN_DATA.NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PHONE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMTAA_BO_BURNDOWN_DATA.PHONEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PHONE' in table 'MTAA BO BURNDOWN DATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMTAA_BO_BURNDOWN_DATA.PHONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShopNull() As Boolean
            Return Me.IsNull(Me.tableMTAA_BO_BURNDOWN_DATA.ShopColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShopNull()
            Me(Me.tableMTAA_BO_BURNDOWN_DATA.ShopColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Cntrl_Null() As Boolean
            Return Me.IsNull(Me.tableMTAA_BO_BURNDOWN_DATA._Cntrl_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Cntrl_Null()
            Me(Me.tableMTAA_BO_BURNDOWN_DATA._Cntrl_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFSCNull() As Boolean
            Return Me.IsNull(Me.tableMTAA_BO_BURNDOWN_DATA.FSCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFSCNull()
            Me(Me.tableMTAA_BO_BURNDOWN_DATA.FSCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIINNull() As Boolean
            Return Me.IsNull(Me.tableMTAA_BO_BURNDOWN_DATA.NIINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIINNull()
            Me(Me.tableMTAA_BO_BURNDOWN_DATA.NIINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMCNull() As Boolean
            Return Me.IsNull(Me.tableMTAA_BO_BURNDOWN_DATA.MCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMCNull()
            Me(Me.tableMTAA_BO_BURNDOWN_DATA.MCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNounNull() As Boolean
            Return Me.IsNull(Me.tableMTAA_BO_BURNDOWN_DATA.NounColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNounNull()
            Me(Me.tableMTAA_BO_BURNDOWN_DATA.NounColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMICAPNull() As Boolean
            Return Me.IsNull(Me.tableMTAA_BO_BURNDOWN_DATA.MICAPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMICAPNull()
            Me(Me.tableMTAA_BO_BURNDOWN_DATA.MICAPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJCSNull() As Boolean
            Return Me.IsNull(Me.tableMTAA_BO_BURNDOWN_DATA.JCSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJCSNull()
            Me(Me.tableMTAA_BO_BURNDOWN_DATA.JCSColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class

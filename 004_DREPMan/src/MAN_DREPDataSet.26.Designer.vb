Option Strict Off
Option Explicit On

Partial Public Class MAN_DREPDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dateRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Current_Qtr() As String
            Get
                Try 
                    Return CType(Me(Me.tabledate.Current_QtrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Current Qtr' in table 'date' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledate.Current_QtrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Current_Month() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledate.Current_MonthColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Current Month' in table 'date' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledate.Current_MonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastValidated() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledate.LastValidatedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastValidated' in table 'date' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledate.LastValidatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsField1Null() As Boolean
            Return Me.IsNull(Me.tabledate.Field1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetField1Null()
            Me(Me.tabledate.Field1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCurrent_QtrNull() As Boolean
            Return Me.IsNull(Me.tabledate.Current_QtrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCurrent_QtrNull()
            Me(Me.tabledate.Current_QtrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCurrent_MonthNull() As Boolean
            Return Me.IsNull(Me.tabledate.Current_MonthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCurrent_MonthNull()
            Me(Me.tabledate.Current_MonthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastValidatedNull() As Boolean
            Return Me.IsNull(Me.tabledate.LastValidatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastValidatedNull()
            Me(Me.tabledate.LastValidatedColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dbo_Actl2MstrNIINRow
        Inherits Global.System.Data.DataRow
        
        Private tabledbo_Actl2MstrNIIN As dbo_Actl2MstrNIINDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledbo_Actl2MstrNIIN = CType(Me.Table,dbo_Actl2MstrNIINDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Actl_NIIN() As String
            Get
                Return CType(Me(Me.tabledbo_Actl2MstrNIIN.Actl_NIINColumn),String)
            End Get
            Set
                Me(Me.tabledbo_Actl2MstrNIIN.Actl_NIINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mstr_NIIN() As String
            Get
                Return CType(Me(Me.tabledbo_Actl2MstrNIIN.Mstr_NIINColumn),String)
            End Get
            Set
                Me(Me.tabledbo_Actl2MstrNIIN.Mstr_NIINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InS_NIIN() As String
            Get
                Return CType(Me(Me.tabledbo_Actl2MstrNIIN.InS_NIINColumn),String)
            End Get
            Set
                Me(Me.tabledbo_Actl2MstrNIIN.InS_NIINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OOU_Code() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_Actl2MstrNIIN.OOU_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OOU_Code' in table 'dbo_Actl2MstrNIIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_Actl2MstrNIIN.OOU_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JumpTo_Code() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_Actl2MstrNIIN.JumpTo_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JumpTo_Code' in table 'dbo_Actl2MstrNIIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_Actl2MstrNIIN.JumpTo_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOOU_CodeNull() As Boolean
            Return Me.IsNull(Me.tabledbo_Actl2MstrNIIN.OOU_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOOU_CodeNull()
            Me(Me.tabledbo_Actl2MstrNIIN.OOU_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJumpTo_CodeNull() As Boolean
            Return Me.IsNull(Me.tabledbo_Actl2MstrNIIN.JumpTo_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJumpTo_CodeNull()
            Me(Me.tabledbo_Actl2MstrNIIN.JumpTo_CodeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dbo_ApplicationDataRow
        Inherits Global.System.Data.DataRow
        
        Private tabledbo_ApplicationData As dbo_ApplicationDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledbo_ApplicationData = CType(Me.Table,dbo_ApplicationDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIIN() As String
            Get
                Return CType(Me(Me.tabledbo_ApplicationData.NIINColumn),String)
            End Get
            Set
                Me(Me.tabledbo_ApplicationData.NIINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MDS() As String
            Get
                Return CType(Me(Me.tabledbo_ApplicationData.MDSColumn),String)
            End Get
            Set
                Me(Me.tabledbo_ApplicationData.MDSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QPA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_ApplicationData.QPAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QPA' in table 'dbo_ApplicationData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_ApplicationData.QPAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ApplicationPercent() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_ApplicationData.ApplicationPercentColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApplicationPercent' in table 'dbo_ApplicationData' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_ApplicationData.ApplicationPercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQPANull() As Boolean
            Return Me.IsNull(Me.tabledbo_ApplicationData.QPAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQPANull()
            Me(Me.tabledbo_ApplicationData.QPAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsApplicationPercentNull() As Boolean
            Return Me.IsNull(Me.tabledbo_ApplicationData.ApplicationPercentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetApplicationPercentNull()
            Me(Me.tabledbo_ApplicationData.ApplicationPercentColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dbo_CatalogDataItemDataRow
        Inherits Global.System.Data.DataRow
        
        Private tabledbo_CatalogDataItemData As dbo_CatalogDataItemDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledbo_CatalogDataItemData = CType(Me.Table,dbo_CatalogDataItemDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ALC() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_CatalogDataItemData.ALCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ALC' in table 'dbo_CatalogDataItemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_CatalogDataItemData.ALCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FSC() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_CatalogDataItemData.FSCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FSC' in table 'dbo_CatalogDataItemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_CatalogDataItemData.FSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIIN() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_CatalogDataItemData.NIINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NIIN' in table 'dbo_CatalogDataItemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_CatalogDataItemData.NIINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MMAC() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_CatalogDataItemData.MMACColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MMAC' in table 'dbo_CatalogDataItemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_CatalogDataItemData.MMACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOUN() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_CatalogDataItemData.NOUNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOUN' in table 'dbo_CatalogDataItemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_CatalogDataItemData.NOUNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _MGR_RVW_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_CatalogDataItemData._MGR_RVW_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MGR-RVW-CODE' in table 'dbo_CatalogDataItemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_CatalogDataItemData._MGR_RVW_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _EXPRESS_FLAG() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_CatalogDataItemData._EXPRESS_FLAGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXPRESS-FLAG' in table 'dbo_CatalogDataItemData' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_CatalogDataItemData._EXPRESS_FLAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _ITEM_PSC() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_CatalogDataItemData._ITEM_PSCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITEM-PSC' in table 'dbo_CatalogDataItemData' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_CatalogDataItemData._ITEM_PSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _SOURCE_OF_REPAIR() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_CatalogDataItemData._SOURCE_OF_REPAIRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SOURCE-OF-REPAIR' in table 'dbo_CatalogDataItemData' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_CatalogDataItemData._SOURCE_OF_REPAIRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PSSD() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_CatalogDataItemData.PSSDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PSSD' in table 'dbo_CatalogDataItemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_CatalogDataItemData.PSSDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _CNTL_NR() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_CatalogDataItemData._CNTL_NRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CNTL-NR' in table 'dbo_CatalogDataItemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_CatalogDataItemData._CNTL_NRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsALCNull() As Boolean
            Return Me.IsNull(Me.tabledbo_CatalogDataItemData.ALCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetALCNull()
            Me(Me.tabledbo_CatalogDataItemData.ALCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFSCNull() As Boolean
            Return Me.IsNull(Me.tabledbo_CatalogDataItemData.FSCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFSCNull()
            Me(Me.tabledbo_CatalogDataItemData.FSCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIINNull() As Boolean
            Return Me.IsNull(Me.tabledbo_CatalogDataItemData.NIINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIINNull()
            Me(Me.tabledbo_CatalogDataItemData.NIINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMMACNull() As Boolean
            Return Me.IsNull(Me.tabledbo_CatalogDataItemData.MMACColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMMACNull()
            Me(Me.tabledbo_CatalogDataItemData.MMACColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOUNNull() As Boolean
            Return Me.IsNull(Me.tabledbo_CatalogDataItemData.NOUNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOUNNull()
            Me(Me.tabledbo_CatalogDataItemData.NOUNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_MGR_RVW_CODENull() As Boolean
            Return Me.IsNull(Me.tabledbo_CatalogDataItemData._MGR_RVW_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_MGR_RVW_CODENull()
            Me(Me.tabledbo_CatalogDataItemData._MGR_RVW_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_EXPRESS_FLAGNull() As Boolean
            Return Me.IsNull(Me.tabledbo_CatalogDataItemData._EXPRESS_FLAGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_EXPRESS_FLAGNull()
            Me(Me.tabledbo_CatalogDataItemData._EXPRESS_FLAGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_ITEM_PSCNull() As Boolean
            Return Me.IsNull(Me.tabledbo_CatalogDataItemData._ITEM_PSCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_ITEM_PSCNull()
            Me(Me.tabledbo_CatalogDataItemData._ITEM_PSCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_SOURCE_OF_REPAIRNull() As Boolean
            Return Me.IsNull(Me.tabledbo_CatalogDataItemData._SOURCE_OF_REPAIRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_SOURCE_OF_REPAIRNull()
            Me(Me.tabledbo_CatalogDataItemData._SOURCE_OF_REPAIRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPSSDNull() As Boolean
            Return Me.IsNull(Me.tabledbo_CatalogDataItemData.PSSDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPSSDNull()
            Me(Me.tabledbo_CatalogDataItemData.PSSDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_CNTL_NRNull() As Boolean
            Return Me.IsNull(Me.tabledbo_CatalogDataItemData._CNTL_NRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_CNTL_NRNull()
            Me(Me.tabledbo_CatalogDataItemData._CNTL_NRColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dbo_MasterQueryTableRow
        Inherits Global.System.Data.DataRow
        
        Private tabledbo_MasterQueryTable As dbo_MasterQueryTableDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledbo_MasterQueryTable = CType(Me.Table,dbo_MasterQueryTableDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIIN() As String
            Get
                Return CType(Me(Me.tabledbo_MasterQueryTable.NIINColumn),String)
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.NIINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StockClass() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.StockClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockClass' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.StockClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Master_NSN() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.Master_NSNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Master_NSN' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.Master_NSNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Noun() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.NounColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Noun' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.NounColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IMS() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.IMSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IMS' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.IMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PMS() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.PMSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PMS' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.PMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MMAC() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.MMACColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MMAC' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.MMACColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

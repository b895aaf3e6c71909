Option Strict Off
Option Explicit On

Partial Public Class MAN_DREPDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class dbo_CatalogDataItemDataRow
        Inherits Global.System.Data.DataRow
        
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXPRESS-FLAG' in table 'dbo_CatalogDataItemData' is DBNull."& _ 
                            "", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITEM-PSC' in table 'dbo_CatalogDataItemData' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SOURCE-OF-REPAIR' in table 'dbo_CatalogDataItemData' is DBN"& _ 
                            "ull.", e)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SOR() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.SORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SOR' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.SORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shop() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.ShopColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Shop' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.ShopColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WSPITSorEXPRESS() As String
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.WSPITSorEXPRESSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WSPITSorEXPRESS' in table 'dbo_MasterQueryTable' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.WSPITSorEXPRESSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WW_Serviceable() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.WW_ServiceableColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WW_Serviceable' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.WW_ServiceableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serviceable_Intransit() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.Serviceable_IntransitColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serviceable_Intransit' in table 'dbo_MasterQueryTable' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.Serviceable_IntransitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RO() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.ROColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RO' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.ROColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlusorMinusRO() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.PlusorMinusROColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlusorMinusRO' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.PlusorMinusROColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QuarterlyDemandRate() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.QuarterlyDemandRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QuarterlyDemandRate' in table 'dbo_MasterQueryTable' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.QuarterlyDemandRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FirstQuarterPastRepair() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.FirstQuarterPastRepairColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirstQuarterPastRepair' in table 'dbo_MasterQueryTable' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.FirstQuarterPastRepairColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SecondQuarterPastRepair() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.SecondQuarterPastRepairColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SecondQuarterPastRepair' in table 'dbo_MasterQueryTable' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.SecondQuarterPastRepairColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ThirdQuarterPastRepair() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.ThirdQuarterPastRepairColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ThirdQuarterPastRepair' in table 'dbo_MasterQueryTable' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.ThirdQuarterPastRepairColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlusOrMinusDemand() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.PlusOrMinusDemandColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlusOrMinusDemand' in table 'dbo_MasterQueryTable' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.PlusOrMinusDemandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProjectedthisQuarter() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.ProjectedthisQuarterColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectedthisQuarter' in table 'dbo_MasterQueryTable' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.ProjectedthisQuarterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProducedthisQuarter() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.ProducedthisQuarterColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProducedthisQuarter' in table 'dbo_MasterQueryTable' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.ProducedthisQuarterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property On_Work_Order() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.On_Work_OrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'On_Work_Order' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.On_Work_OrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BackordersMICAP() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledbo_MasterQueryTable.BackordersMICAPColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BackordersMICAP' in table 'dbo_MasterQueryTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledbo_MasterQueryTable.BackordersMICAPColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

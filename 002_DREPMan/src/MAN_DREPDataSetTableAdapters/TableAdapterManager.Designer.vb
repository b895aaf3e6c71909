Namespace MAN_DREPDataSetTableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft.VSD"& _ 
        "esigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
    Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _colors_tableTableAdapter As colors_tableTableAdapter
        
        Private _dateTableAdapter As dateTableAdapter
        
        Private _dbo_Actl2MstrNIINTableAdapter As dbo_Actl2MstrNIINTableAdapter
        
        Private _dbo_ApplicationDataTableAdapter As dbo_ApplicationDataTableAdapter
        
        Private _dbo_CatalogDataItemDataTableAdapter As dbo_CatalogDataItemDataTableAdapter
        
        Private _dbo_MasterQueryTableTableAdapter As dbo_MasterQueryTableTableAdapter
        
        Private _dbo_nsn_niin_id_xrefTableAdapter As dbo_nsn_niin_id_xrefTableAdapter
        
        Private _dbo_part_depotTableAdapter As dbo_part_depotTableAdapter
        
        Private _dbo_part_descriptionTableAdapter As dbo_part_descriptionTableAdapter
        
        Private _dbo_part_modelTableAdapter As dbo_part_modelTableAdapter
        
        Private _dbo_RepairDataTableAdapter As dbo_RepairDataTableAdapter
        
        Private _dbo_requisitionTableAdapter As dbo_requisitionTableAdapter
        
        Private _dbo_spt_resultsTableAdapter As dbo_spt_resultsTableAdapter
        
        Private _dbo_tblDataDatesTableAdapter As dbo_tblDataDatesTableAdapter
        
        Private _localTableAdapter As LocalTableAdapter
        
        Private _mTP_masterTableAdapter As MTP_masterTableAdapter
        
        Private _past_repairTableAdapter As past_repairTableAdapter
        
        Private _problems_tableTableAdapter As problems_tableTableAdapter
        
        Private _switchboard_itemsTableAdapter As switchboard_itemsTableAdapter
        
        Private _targetsTableAdapter As targetsTableAdapter
        
        Private _temp_table_subs_in_2_column_formatTableAdapter As temp_table_subs_in_2_column_formatTableAdapter
        
        Private _versionTableAdapter As versionTableAdapter
        
        Private _working_levelTableAdapter As working_levelTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property colors_tableTableAdapter() As colors_tableTableAdapter
            Get
                Return Me._colors_tableTableAdapter
            End Get
            Set
                If ((Not (Me._colors_tableTableAdapter) Is Nothing)  _
                            AndAlso (Me.TableAdapterInstanceCount = 1)) Then
                    Me._colors_tableTableAdapter = value
                    Return
                End If
                If ((Not (value) Is Nothing)  _
                            AndAlso (Me.MatchTableAdapterConnection(value.Connection) = false)) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection"& _ 
                            " string.")
                End If
                Me._colors_tableTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property dateTableAdapter() As dateTableAdapter
            Get
                Return Me._dateTableAdapter
            End Get
            Set
                If ((Not (Me._dateTableAdapter) Is Nothing)  _
                            AndAlso (Me.TableAdapterInstanceCount = 1)) Then
                    Me._dateTableAdapter = value
                    Return
                End If
                If ((Not (value) Is Nothing)  _
                            AndAlso (Me.MatchTableAdapterConnection(value.Connection) = false)) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection"& _ 
                            " string.")
                End If
                Me._dateTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property dbo_Actl2MstrNIINTableAdapter() As dbo_Actl2MstrNIINTableAdapter
            Get
                Return Me._dbo_Actl2MstrNIINTableAdapter
            End Get
            Set
                If ((Not (Me._dbo_Actl2MstrNIINTableAdapter) Is Nothing)  _
                            AndAlso (Me.TableAdapterInstanceCount = 1)) Then
                    Me._dbo_Actl2MstrNIINTableAdapter = value
                    Return
                End If
                If ((Not (value) Is Nothing)  _
                            AndAlso (Me.MatchTableAdapterConnection(value.Connection) = false)) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection"& _ 
                            " string.")
                End If
                Me._dbo_Actl2MstrNIINTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property dbo_ApplicationDataTableAdapter() As dbo_ApplicationDataTableAdapter
            Get
                Return Me._dbo_ApplicationDataTableAdapter
            End Get
            Set
                If ((Not (Me._dbo_ApplicationDataTableAdapter) Is Nothing)  _
                            AndAlso (Me.TableAdapterInstanceCount = 1)) Then
                    Me._dbo_ApplicationDataTableAdapter = value
                    Return
                End If
                If ((Not (value) Is Nothing)  _
                            AndAlso (Me.MatchTableAdapterConnection(value.Connection) = false)) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection"& _ 
                            " string.")
                End If
                Me._dbo_ApplicationDataTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property dbo_CatalogDataItemDataTableAdapter() As dbo_CatalogDataItemDataTableAdapter
            Get
                Return Me._dbo_CatalogDataItemDataTableAdapter
            End Get
            Set
                If ((Not (Me._dbo_CatalogDataItemDataTableAdapter) Is Nothing)  _
                            AndAlso (Me.TableAdapterInstanceCount = 1)) Then
                    Me._dbo_CatalogDataItemDataTableAdapter = value
                    Return
                End If
                If ((Not (value) Is Nothing)  _
                            AndAlso (Me.MatchTableAdapterConnection(value.Connection) = false)) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection"& _ 
                            " string.")
                End If
                Me._dbo_CatalogDataItemDataTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property dbo_MasterQueryTableTableAdapter() As dbo_MasterQueryTableTableAdapter
            Get
                Return Me._dbo_MasterQueryTableTableAdapter
            End Get
            Set
                If ((Not (Me._dbo_MasterQueryTableTableAdapter) Is Nothing)  _
                            AndAlso (Me.TableAdapterInstanceCount = 1)) Then
                    Me._dbo_MasterQueryTableTableAdapter = value
                    Return
                End If
                If ((Not (value) Is Nothing)  _
                            AndAlso (Me.MatchTableAdapterConnection(value.Connection) = false)) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection"& _ 
                            " string.")
                End If
                Me._dbo_MasterQueryTableTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property dbo_nsn_niin_id_xrefTableAdapter() As dbo_nsn_niin_id_xrefTableAdapter
            Get
                Return Me._dbo_nsn_niin_id_xrefTableAdapter
            End Get
            Set
                If ((Not (Me._dbo_nsn_niin_id_xrefTableAdapter) Is Nothing)  _
                            AndAlso (Me.TableAdapterInstanceCount = 1)) Then
                    Me._dbo_nsn_niin_id_xrefTableAdapter = value
                    Return
                End If
                If ((Not (value) Is Nothing)  _
                            AndAlso (Me.MatchTableAdapterConnection(value.Connection) = false)) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection"& _ 
                            " string.")
                End If
                Me._dbo_nsn_niin_id_xrefTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property dbo_part_depotTableAdapter() As dbo_part_depotTableAdapter
            Get
                Return Me._dbo_part_depotTableAdapter
            End Get
            Set
                If ((Not (Me._dbo_part_depotTableAdapter) Is Nothing)  _
                            AndAlso (Me.TableAdapterInstanceCount = 1)) Then
                    Me._dbo_part_depotTableAdapter = value
                    Return
                End If
                If ((Not (value) Is Nothing)  _
                            AndAlso (Me.MatchTableAdapterConnection(value.Connection) = false)) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection"& _ 
                            " string.")
                End If
                Me._dbo_part_depotTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property dbo_part_descriptionTableAdapter() As dbo_part_descriptionTableAdapter
            Get
                Return Me._dbo_part_descriptionTableAdapter
            End Get
            Set
                If ((Not (Me._dbo_part_descriptionTableAdapter) Is Nothing)  _
                            AndAlso (Me.TableAdapterInstanceCount = 1)) Then
                    Me._dbo_part_descriptionTableAdapter = value
                    Return
                End If
                If ((Not (value) Is Nothing)  _
                            AndAlso (Me.MatchTableAdapterConnection(value.Connection) = false)) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection"& _ 
                            " string.")
                End If
                Me._dbo_part_descriptionTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property dbo_part_modelTableAdapter() As dbo_part_modelTableAdapter
            Get
                Return Me._dbo_part_modelTableAdapter
            End Get
            Set
                If ((Not (Me._dbo_part_modelTableAdapter) Is Nothing)  _
                            AndAlso (Me.TableAdapterInstanceCount = 1)) Then
                    Me._dbo_part_modelTableAdapter = value
                    Return
                End If
                If ((Not (value) Is Nothing)  _
                            AndAlso (Me.MatchTableAdapterConnection(value.Connection) = false)) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection"& _ 
                            " string.")
                End If
                Me._dbo_part_modelTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property dbo_RepairDataTableAdapter() As dbo_RepairDataTableAdapter
            Get
                Return Me._dbo_RepairDataTableAdapter
            End Get
            Set
                If ((Not (Me._dbo_RepairDataTableAdapter) Is Nothing)  _
                            AndAlso (Me.TableAdapterInstanceCount = 1)) Then
                    Me._dbo_RepairDataTableAdapter = value
                    Return
                End If
                If ((Not (value) Is Nothing)  _
                            AndAlso (Me.MatchTableAdapterConnection(value.Connection) = false)) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection"& _ 
                            " string.")
                End If
                Me._dbo_RepairDataTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property dbo_requisitionTableAdapter() As dbo_requisitionTableAdapter
            Get
                Return Me._dbo_requisitionTableAdapter
            End Get
            Set
                If ((Not (Me._dbo_requisitionTableAdapter) Is Nothing)  _
                            AndAlso (Me.TableAdapterInstanceCount = 1)) Then
                    Me._dbo_requisitionTableAdapter = value
                    Return
                End If
                If ((Not (value) Is Nothing)  _
                            AndAlso (Me.MatchTableAdapterConnection(value.Connection) = false)) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection"& _ 
                            " string.")
                End If
                Me._dbo_requisitionTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property dbo_spt_resultsTableAdapter() As dbo_spt_resultsTableAdapter
            Get
                Return Me._dbo_spt_resultsTableAdapter
            End Get
            Set
                If ((Not (Me._dbo_spt_resultsTableAdapter) Is Nothing)  _
                            AndAlso (Me.TableAdapterInstanceCount = 1)) Then
                    Me._dbo_spt_resultsTableAdapter = value
                    Return
                End If
                If ((Not (value) Is Nothing)  _
                            AndAlso (Me.MatchTableAdapterConnection(value.Connection) = false)) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection"& _ 
                            " string.")
                End If
                Me._dbo_spt_resultsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property dbo_tblDataDatesTableAdapter() As dbo_tblDataDatesTableAdapter
            Get
                Return Me._dbo_tblDataDatesTableAdapter
            End Get
            Set
                If ((Not (Me._dbo_tblDataDatesTableAdapter) Is Nothing)  _
                            AndAlso (Me.TableAdapterInstanceCount = 1)) Then
                    Me._dbo_tblDataDatesTableAdapter = value
                    Return
                End If
                If ((Not (value) Is Nothing)  _
                            AndAlso (Me.MatchTableAdapterConnection(value.Connection) = false)) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection"& _ 
                            " string.")
                End If
                Me._dbo_tblDataDatesTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property LocalTableAdapter() As LocalTableAdapter
            Get
                Return Me._localTableAdapter
            End Get
            Set
                If ((Not (Me._localTableAdapter) Is Nothing)  _
                            AndAlso (Me.TableAdapterInstanceCount = 1)) Then
                    Me._localTableAdapter = value
                    Return
                End If
                If ((Not (value) Is Nothing)  _
                            AndAlso (Me.MatchTableAdapterConnection(value.Connection) = false)) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection"& _ 
                            " string.")
                End If
                Me._localTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property MTP_masterTableAdapter() As MTP_masterTableAdapter
            Get
                Return Me._mTP_masterTableAdapter
            End Get
            Set
                If ((Not (Me._mTP_masterTableAdapter) Is Nothing)  _
                            AndAlso (Me.TableAdapterInstanceCount = 1)) Then
                    Me._mTP_masterTableAdapter = value
                    Return
                End If
                If ((Not (value) Is Nothing)  _
                            AndAlso (Me.MatchTableAdapterConnection(value.Connection) = false)) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection"& _ 
                            " string.")
                End If
                Me._mTP_masterTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property past_repairTableAdapter() As past_repairTableAdapter
            Get
                Return Me._past_repairTableAdapter
            End Get
            Set
                If ((Not (Me._past_repairTableAdapter) Is Nothing)  _
                            AndAlso (Me.TableAdapterInstanceCount = 1)) Then
                    Me._past_repairTableAdapter = value
                    Return
                End If
                If ((Not (value) Is Nothing)  _
                            AndAlso (Me.MatchTableAdapterConnection(value.Connection) = false)) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection"& _ 
                            " string.")
                End If
                Me._past_repairTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property problems_tableTableAdapter() As problems_tableTableAdapter
            Get
                Return Me._problems_tableTableAdapter
            End Get
            Set
                If ((Not (Me._problems_tableTableAdapter) Is Nothing)  _
                            AndAlso (Me.TableAdapterInstanceCount = 1)) Then
                    Me._problems_tableTableAdapter = value
                    Return
                End If
                If ((Not (value) Is Nothing)  _
                            AndAlso (Me.MatchTableAdapterConnection(value.Connection) = false)) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection"& _ 
                            " string.")
                End If
                Me._problems_tableTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property switchboard_itemsTableAdapter() As switchboard_itemsTableAdapter
            Get
                Return Me._switchboard_itemsTableAdapter
            End Get
            Set
                If ((Not (Me._switchboard_itemsTableAdapter) Is Nothing)  _
                            AndAlso (Me.TableAdapterInstanceCount = 1)) Then
                    Me._switchboard_itemsTableAdapter = value
                    Return
                End If
                If ((Not (value) Is Nothing)  _
                            AndAlso (Me.MatchTableAdapterConnection(value.Connection) = false)) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection"& _ 
                            " string.")
                End If
                Me._switchboard_itemsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property targetsTableAdapter() As targetsTableAdapter
            Get
                Return Me._targetsTableAdapter
            End Get
            Set
                If ((Not (Me._targetsTableAdapter) Is Nothing)  _
                            AndAlso (Me.TableAdapterInstanceCount = 1)) Then
                    Me._targetsTableAdapter = value
                    Return
                End If
                If ((Not (value) Is Nothing)  _
                            AndAlso (Me.MatchTableAdapterConnection(value.Connection) = false)) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection"& _ 
                            " string.")
                End If
                Me._targetsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property temp_table_subs_in_2_column_formatTableAdapter() As temp_table_subs_in_2_column_formatTableAdapter
            Get
                Return Me._temp_table_subs_in_2_column_formatTableAdapter
            End Get
            Set
                If ((Not (Me._temp_table_subs_in_2_column_formatTableAdapter) Is Nothing)  _
                            AndAlso (Me.TableAdapterInstanceCount = 1)) Then
                    Me._temp_table_subs_in_2_column_formatTableAdapter = value
                    Return
                End If
                If ((Not (value) Is Nothing)  _
                            AndAlso (Me.MatchTableAdapterConnection(value.Connection) = false)) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection"& _ 
                            " string.")
                End If
                Me._temp_table_subs_in_2_column_formatTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property versionTableAdapter() As versionTableAdapter
            Get
                Return Me._versionTableAdapter
            End Get
            Set
                If ((Not (Me._versionTableAdapter) Is Nothing)  _
                            AndAlso (Me.TableAdapterInstanceCount = 1)) Then
                    Me._versionTableAdapter = value
                    Return
                End If
                If ((Not (value) Is Nothing)  _
                            AndAlso (Me.MatchTableAdapterConnection(value.Connection) = false)) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection"& _ 
                            " string.")
                End If
                Me._versionTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property working_levelTableAdapter() As working_levelTableAdapter
            Get
                Return Me._working_levelTableAdapter
            End Get
            Set
                If ((Not (Me._working_levelTableAdapter) Is Nothing)  _
                            AndAlso (Me.TableAdapterInstanceCount = 1)) Then
                    Me._working_levelTableAdapter = value
                    Return
                End If
                If ((Not (value) Is Nothing)  _
                            AndAlso (Me.MatchTableAdapterConnection(value.Connection) = false)) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection"& _ 
                            " string.")
                End If
                Me._working_levelTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                If ((Not (Me._colors_tableTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._colors_tableTableAdapter.Connection) Is Nothing)) Then
                    Return Me._colors_tableTableAdapter.Connection
                End If
                If ((Not (Me._dateTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dateTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dateTableAdapter.Connection
                End If
                If ((Not (Me._dbo_Actl2MstrNIINTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dbo_Actl2MstrNIINTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dbo_Actl2MstrNIINTableAdapter.Connection
                End If
                If ((Not (Me._dbo_ApplicationDataTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dbo_ApplicationDataTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dbo_ApplicationDataTableAdapter.Connection
                End If
                If ((Not (Me._dbo_CatalogDataItemDataTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dbo_CatalogDataItemDataTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dbo_CatalogDataItemDataTableAdapter.Connection
                End If
                If ((Not (Me._dbo_MasterQueryTableTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dbo_MasterQueryTableTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dbo_MasterQueryTableTableAdapter.Connection
                End If
                If ((Not (Me._dbo_nsn_niin_id_xrefTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dbo_nsn_niin_id_xrefTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dbo_nsn_niin_id_xrefTableAdapter.Connection
                End If
                If ((Not (Me._dbo_part_depotTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dbo_part_depotTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dbo_part_depotTableAdapter.Connection
                End If
                If ((Not (Me._dbo_part_descriptionTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dbo_part_descriptionTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dbo_part_descriptionTableAdapter.Connection
                End If
                If ((Not (Me._dbo_part_modelTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dbo_part_modelTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dbo_part_modelTableAdapter.Connection
                End If
                If ((Not (Me._dbo_RepairDataTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dbo_RepairDataTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dbo_RepairDataTableAdapter.Connection
                End If
                If ((Not (Me._dbo_requisitionTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dbo_requisitionTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dbo_requisitionTableAdapter.Connection
                End If
                If ((Not (Me._dbo_spt_resultsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dbo_spt_resultsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dbo_spt_resultsTableAdapter.Connection
                End If
                If ((Not (Me._dbo_tblDataDatesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dbo_tblDataDatesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dbo_tblDataDatesTableAdapter.Connection
                End If
                If ((Not (Me._localTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._localTableAdapter.Connection) Is Nothing)) Then
                    Return Me._localTableAdapter.Connection
                End If
                If ((Not (Me._mTP_masterTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._mTP_masterTableAdapter.Connection) Is Nothing)) Then
                    Return Me._mTP_masterTableAdapter.Connection
                End If
                If ((Not (Me._past_repairTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._past_repairTableAdapter.Connection) Is Nothing)) Then
                    Return Me._past_repairTableAdapter.Connection
                End If
                If ((Not (Me._problems_tableTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._problems_tableTableAdapter.Connection) Is Nothing)) Then
                    Return Me._problems_tableTableAdapter.Connection
                End If
                If ((Not (Me._switchboard_itemsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._switchboard_itemsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._switchboard_itemsTableAdapter.Connection
                End If
                If ((Not (Me._targetsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._targetsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._targetsTableAdapter.Connection
                End If
                If ((Not (Me._temp_table_subs_in_2_column_formatTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._temp_table_subs_in_2_column_formatTableAdapter.Connection) Is Nothing)) Then
                    Return Me._temp_table_subs_in_2_column_formatTableAdapter.Connection
                End If
                If ((Not (Me._versionTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._versionTableAdapter.Connection) Is Nothing)) Then
                    Return Me._versionTableAdapter.Connection
                End If
                If ((Not (Me._working_levelTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._working_levelTableAdapter.Connection) Is Nothing)) Then
                    Return Me._working_levelTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property TableAdapterInstanceCount() As Integer
            Get
                Dim count As Integer = 0
                If (Not (Me._colors_tableTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dateTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dbo_Actl2MstrNIINTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dbo_ApplicationDataTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dbo_CatalogDataItemDataTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dbo_MasterQueryTableTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dbo_nsn_niin_id_xrefTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dbo_part_depotTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dbo_part_descriptionTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dbo_part_modelTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dbo_RepairDataTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dbo_requisitionTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dbo_spt_resultsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dbo_tblDataDatesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._localTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._mTP_masterTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._past_repairTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._problems_tableTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._switchboard_itemsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._targetsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._temp_table_subs_in_2_column_formatTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._versionTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._working_levelTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                Return count
            End Get
        End Property
        
        '''<summary>
        '''Update rows in top-down order.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function UpdateUpdatedRows(ByVal dataSet As MAN_DREPDataSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow), ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._switchboard_itemsTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.switchboard_items.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._switchboard_itemsTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._targetsTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.targets.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._targetsTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._temp_table_subs_in_2_column_formatTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.temp_table_subs_in_2_column_format.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._temp_table_subs_in_2_column_formatTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._problems_tableTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.problems_table.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._problems_tableTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._localTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Local.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._localTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._mTP_masterTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.MTP_master.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._mTP_masterTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._past_repairTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.past_repair.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._past_repairTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._versionTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.version.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._versionTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._working_levelTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.working_level.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._working_levelTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._dbo_CatalogDataItemDataTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.dbo_CatalogDataItemData.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._dbo_CatalogDataItemDataTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._dbo_MasterQueryTableTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.dbo_MasterQueryTable.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._dbo_MasterQueryTableTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._dbo_nsn_niin_id_xrefTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.dbo_nsn_niin_id_xref.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._dbo_nsn_niin_id_xrefTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._dbo_ApplicationDataTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.dbo_ApplicationData.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._dbo_ApplicationDataTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._colors_tableTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.colors_table.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._colors_tableTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._dateTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet._date.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._dateTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._dbo_Actl2MstrNIINTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.dbo_Actl2MstrNIIN.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._dbo_Actl2MstrNIINTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._dbo_requisitionTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.dbo_requisition.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._dbo_requisitionTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._dbo_spt_resultsTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.dbo_spt_results.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._dbo_spt_resultsTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._dbo_tblDataDatesTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.dbo_tblDataDates.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._dbo_tblDataDatesTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._dbo_RepairDataTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.dbo_RepairData.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._dbo_RepairDataTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._dbo_part_depotTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.dbo_part_depot.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._dbo_part_depotTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._dbo_part_descriptionTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.dbo_part_description.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._dbo_part_descriptionTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._dbo_part_modelTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.dbo_part_model.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._dbo_part_modelTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Insert rows in top-down order.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function UpdateInsertedRows(ByVal dataSet As MAN_DREPDataSet, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._switchboard_itemsTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.switchboard_items.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._switchboard_itemsTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._targetsTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.targets.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._targetsTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._temp_table_subs_in_2_column_formatTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.temp_table_subs_in_2_column_format.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._temp_table_subs_in_2_column_formatTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._problems_tableTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.problems_table.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._problems_tableTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._localTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Local.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._localTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._mTP_masterTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.MTP_master.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._mTP_masterTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._past_repairTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.past_repair.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._past_repairTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._versionTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.version.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._versionTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._working_levelTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.working_level.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._working_levelTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._dbo_CatalogDataItemDataTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.dbo_CatalogDataItemData.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._dbo_CatalogDataItemDataTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._dbo_MasterQueryTableTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.dbo_MasterQueryTable.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._dbo_MasterQueryTableTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._dbo_nsn_niin_id_xrefTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.dbo_nsn_niin_id_xref.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._dbo_nsn_niin_id_xrefTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._dbo_ApplicationDataTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.dbo_ApplicationData.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._dbo_ApplicationDataTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._colors_tableTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.colors_table.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._colors_tableTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._dateTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet._date.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._dateTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._dbo_Actl2MstrNIINTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.dbo_Actl2MstrNIIN.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._dbo_Actl2MstrNIINTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._dbo_requisitionTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.dbo_requisition.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._dbo_requisitionTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._dbo_spt_resultsTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.dbo_spt_results.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._dbo_spt_resultsTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._dbo_tblDataDatesTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.dbo_tblDataDates.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._dbo_tblDataDatesTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._dbo_RepairDataTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.dbo_RepairData.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._dbo_RepairDataTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._dbo_part_depotTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.dbo_part_depot.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._dbo_part_depotTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._dbo_part_descriptionTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.dbo_part_description.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._dbo_part_descriptionTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._dbo_part_modelTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.dbo_part_model.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._dbo_part_modelTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Delete rows in bottom-up order.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function UpdateDeletedRows(ByVal dataSet As MAN_DREPDataSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._dbo_part_modelTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.dbo_part_model.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._dbo_part_modelTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._dbo_part_descriptionTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.dbo_part_description.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._dbo_part_descriptionTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._dbo_part_depotTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.dbo_part_depot.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._dbo_part_depotTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._dbo_RepairDataTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.dbo_RepairData.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._dbo_RepairDataTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._dbo_tblDataDatesTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.dbo_tblDataDates.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._dbo_tblDataDatesTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._dbo_spt_resultsTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.dbo_spt_results.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._dbo_spt_resultsTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._dbo_requisitionTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.dbo_requisition.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._dbo_requisitionTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._dbo_Actl2MstrNIINTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.dbo_Actl2MstrNIIN.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._dbo_Actl2MstrNIINTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._dateTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet._date.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._dateTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._colors_tableTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.colors_table.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._colors_tableTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._dbo_ApplicationDataTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.dbo_ApplicationData.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._dbo_ApplicationDataTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._dbo_nsn_niin_id_xrefTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.dbo_nsn_niin_id_xref.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._dbo_nsn_niin_id_xrefTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._dbo_MasterQueryTableTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.dbo_MasterQueryTable.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._dbo_MasterQueryTableTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._dbo_CatalogDataItemDataTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.dbo_CatalogDataItemData.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._dbo_CatalogDataItemDataTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._working_levelTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.working_level.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._working_levelTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._versionTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.version.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._versionTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._past_repairTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.past_repair.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._past_repairTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._mTP_masterTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.MTP_master.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._mTP_masterTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._localTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Local.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._localTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._problems_tableTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.problems_table.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._problems_tableTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._temp_table_subs_in_2_column_formatTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.temp_table_subs_in_2_column_format.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._temp_table_subs_in_2_column_formatTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._targetsTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.targets.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._targetsTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._switchboard_itemsTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.switchboard_items.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._switchboard_itemsTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Remove inserted rows that become updated rows after calling TableAdapter.Update(inserted rows) first
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function GetRealUpdatedRows(ByVal updatedRows() As Global.System.Data.DataRow, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Global.System.Data.DataRow()
            If ((updatedRows Is Nothing)  _
                        OrElse (updatedRows.Length < 1)) Then
                Return updatedRows
            End If
            If ((allAddedRows Is Nothing)  _
                        OrElse (allAddedRows.Count < 1)) Then
                Return updatedRows
            End If
            Dim realUpdatedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim i As Integer = 0
            Do While (i < updatedRows.Length)
                Dim row As Global.System.Data.DataRow = updatedRows(i)
                If (allAddedRows.Contains(row) = false) Then
                    realUpdatedRows.Add(row)
                End If
                i = (i + 1)
            Loop
            Return realUpdatedRows.ToArray
        End Function
        
        '''<summary>
        '''Update all changes to the dataset.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function UpdateAll(ByVal dataSet As MAN_DREPDataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            Dim workConnection As Global.System.Data.IDbConnection = Me.Connection
            If (workConnection Is Nothing) Then
                Throw New Global.System.ApplicationException("TableAdapterManager contains no connection information. Set each TableAdapterManage"& _ 
                        "r TableAdapter property to a valid TableAdapter instance.")
            End If
            Dim workConnOpened As Boolean = false
            If ((workConnection.State And Global.System.Data.ConnectionState.Closed)  _
                        = CType(Global.System.Data.ConnectionState.Closed,Integer)) Then
                workConnection.Open
                workConnOpened = true
            End If
            Dim workTransaction As Global.System.Data.IDbTransaction = workConnection.BeginTransaction
            If (workTransaction Is Nothing) Then
                Throw New Global.System.ApplicationException("The transaction cannot begin. The current data connection does not support transactio"& _ 
                        "ns or the current state is not allowing the transaction to begin.")
            End If
            Dim allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim adaptersWithAcceptChangesDuringUpdate As Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter) = New Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter)()
            Dim revertConnections As Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection) = New Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection)()
            Dim result As Integer = 0
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New Global.System.Data.DataSet()
                backupDataSet.Merge(dataSet)
            End If
            Try 
                '---- Prepare for update -----------
                '
                If (Not (Me._colors_tableTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._colors_tableTableAdapter, Me._colors_tableTableAdapter.Connection)
                    Me._colors_tableTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._colors_tableTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._colors_tableTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._colors_tableTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._colors_tableTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._dateTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._dateTableAdapter, Me._dateTableAdapter.Connection)
                    Me._dateTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._dateTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._dateTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._dateTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._dateTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._dbo_Actl2MstrNIINTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._dbo_Actl2MstrNIINTableAdapter, Me._dbo_Actl2MstrNIINTableAdapter.Connection)
                    Me._dbo_Actl2MstrNIINTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._dbo_Actl2MstrNIINTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._dbo_Actl2MstrNIINTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._dbo_Actl2MstrNIINTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._dbo_Actl2MstrNIINTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._dbo_ApplicationDataTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._dbo_ApplicationDataTableAdapter, Me._dbo_ApplicationDataTableAdapter.Connection)
                    Me._dbo_ApplicationDataTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._dbo_ApplicationDataTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._dbo_ApplicationDataTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._dbo_ApplicationDataTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._dbo_ApplicationDataTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._dbo_CatalogDataItemDataTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._dbo_CatalogDataItemDataTableAdapter, Me._dbo_CatalogDataItemDataTableAdapter.Connection)
                    Me._dbo_CatalogDataItemDataTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._dbo_CatalogDataItemDataTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._dbo_CatalogDataItemDataTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._dbo_CatalogDataItemDataTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._dbo_CatalogDataItemDataTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._dbo_MasterQueryTableTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._dbo_MasterQueryTableTableAdapter, Me._dbo_MasterQueryTableTableAdapter.Connection)
                    Me._dbo_MasterQueryTableTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._dbo_MasterQueryTableTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._dbo_MasterQueryTableTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._dbo_MasterQueryTableTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._dbo_MasterQueryTableTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._dbo_nsn_niin_id_xrefTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._dbo_nsn_niin_id_xrefTableAdapter, Me._dbo_nsn_niin_id_xrefTableAdapter.Connection)
                    Me._dbo_nsn_niin_id_xrefTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._dbo_nsn_niin_id_xrefTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._dbo_nsn_niin_id_xrefTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._dbo_nsn_niin_id_xrefTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._dbo_nsn_niin_id_xrefTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._dbo_part_depotTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._dbo_part_depotTableAdapter, Me._dbo_part_depotTableAdapter.Connection)
                    Me._dbo_part_depotTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._dbo_part_depotTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._dbo_part_depotTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._dbo_part_depotTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._dbo_part_depotTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._dbo_part_descriptionTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._dbo_part_descriptionTableAdapter, Me._dbo_part_descriptionTableAdapter.Connection)
                    Me._dbo_part_descriptionTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._dbo_part_descriptionTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._dbo_part_descriptionTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._dbo_part_descriptionTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._dbo_part_descriptionTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._dbo_part_modelTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._dbo_part_modelTableAdapter, Me._dbo_part_modelTableAdapter.Connection)
                    Me._dbo_part_modelTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._dbo_part_modelTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._dbo_part_modelTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._dbo_part_modelTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._dbo_part_modelTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._dbo_RepairDataTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._dbo_RepairDataTableAdapter, Me._dbo_RepairDataTableAdapter.Connection)
                    Me._dbo_RepairDataTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._dbo_RepairDataTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._dbo_RepairDataTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._dbo_RepairDataTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._dbo_RepairDataTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._dbo_requisitionTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._dbo_requisitionTableAdapter, Me._dbo_requisitionTableAdapter.Connection)
                    Me._dbo_requisitionTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._dbo_requisitionTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._dbo_requisitionTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._dbo_requisitionTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._dbo_requisitionTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._dbo_spt_resultsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._dbo_spt_resultsTableAdapter, Me._dbo_spt_resultsTableAdapter.Connection)
                    Me._dbo_spt_resultsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._dbo_spt_resultsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._dbo_spt_resultsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._dbo_spt_resultsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._dbo_spt_resultsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._dbo_tblDataDatesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._dbo_tblDataDatesTableAdapter, Me._dbo_tblDataDatesTableAdapter.Connection)
                    Me._dbo_tblDataDatesTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._dbo_tblDataDatesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._dbo_tblDataDatesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._dbo_tblDataDatesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._dbo_tblDataDatesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._localTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._localTableAdapter, Me._localTableAdapter.Connection)
                    Me._localTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._localTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._localTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._localTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._localTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._mTP_masterTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._mTP_masterTableAdapter, Me._mTP_masterTableAdapter.Connection)
                    Me._mTP_masterTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._mTP_masterTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._mTP_masterTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._mTP_masterTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._mTP_masterTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._past_repairTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._past_repairTableAdapter, Me._past_repairTableAdapter.Connection)
                    Me._past_repairTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._past_repairTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._past_repairTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._past_repairTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._past_repairTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._problems_tableTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._problems_tableTableAdapter, Me._problems_tableTableAdapter.Connection)
                    Me._problems_tableTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._problems_tableTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._problems_tableTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._problems_tableTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._problems_tableTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._switchboard_itemsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._switchboard_itemsTableAdapter, Me._switchboard_itemsTableAdapter.Connection)
                    Me._switchboard_itemsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._switchboard_itemsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._switchboard_itemsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._switchboard_itemsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._switchboard_itemsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._targetsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._targetsTableAdapter, Me._targetsTableAdapter.Connection)
                    Me._targetsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._targetsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._targetsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._targetsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._targetsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._temp_table_subs_in_2_column_formatTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._temp_table_subs_in_2_column_formatTableAdapter, Me._temp_table_subs_in_2_column_formatTableAdapter.Connection)
                    Me._temp_table_subs_in_2_column_formatTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._temp_table_subs_in_2_column_formatTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._temp_table_subs_in_2_column_formatTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._temp_table_subs_in_2_column_formatTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._temp_table_subs_in_2_column_formatTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._versionTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._versionTableAdapter, Me._versionTableAdapter.Connection)
                    Me._versionTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._versionTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._versionTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._versionTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._versionTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._working_levelTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._working_levelTableAdapter, Me._working_levelTableAdapter.Connection)
                    Me._working_levelTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._working_levelTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._working_levelTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._working_levelTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._working_levelTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Perform updates -----------
                '
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                Else
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                End If
                result = (result + Me.UpdateDeletedRows(dataSet, allChangedRows))
                '
                '---- Commit updates -----------
                '
                workTransaction.Commit
                If (0 < allAddedRows.Count) Then
                    Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                    allAddedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
                If (0 < allChangedRows.Count) Then
                    Dim rows((allChangedRows.Count) - 1) As Global.System.Data.DataRow
                    allChangedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
            Catch ex As Global.System.Exception
                workTransaction.Rollback
                '---- Restore the dataset -----------
                If Me.BackupDataSetBeforeUpdate Then
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                Else
                    If (0 < allAddedRows.Count) Then
                        Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                        allAddedRows.CopyTo(rows)
                        Dim i As Integer = 0
                        Do While (i < rows.Length)
                            Dim row As Global.System.Data.DataRow = rows(i)
                            row.AcceptChanges
                            row.SetAdded
                            i = (i + 1)
                        Loop
                    End If
                End If
                Throw ex
            Finally
                If workConnOpened Then
                    workConnection.Close
                End If
                If (Not (Me._colors_tableTableAdapter) Is Nothing) Then
                    Me._colors_tableTableAdapter.Connection = CType(revertConnections(Me._colors_tableTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._colors_tableTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._dateTableAdapter) Is Nothing) Then
                    Me._dateTableAdapter.Connection = CType(revertConnections(Me._dateTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._dateTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._dbo_Actl2MstrNIINTableAdapter) Is Nothing) Then
                    Me._dbo_Actl2MstrNIINTableAdapter.Connection = CType(revertConnections(Me._dbo_Actl2MstrNIINTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._dbo_Actl2MstrNIINTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._dbo_ApplicationDataTableAdapter) Is Nothing) Then
                    Me._dbo_ApplicationDataTableAdapter.Connection = CType(revertConnections(Me._dbo_ApplicationDataTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._dbo_ApplicationDataTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._dbo_CatalogDataItemDataTableAdapter) Is Nothing) Then
                    Me._dbo_CatalogDataItemDataTableAdapter.Connection = CType(revertConnections(Me._dbo_CatalogDataItemDataTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._dbo_CatalogDataItemDataTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._dbo_MasterQueryTableTableAdapter) Is Nothing) Then
                    Me._dbo_MasterQueryTableTableAdapter.Connection = CType(revertConnections(Me._dbo_MasterQueryTableTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._dbo_MasterQueryTableTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._dbo_nsn_niin_id_xrefTableAdapter) Is Nothing) Then
                    Me._dbo_nsn_niin_id_xrefTableAdapter.Connection = CType(revertConnections(Me._dbo_nsn_niin_id_xrefTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._dbo_nsn_niin_id_xrefTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._dbo_part_depotTableAdapter) Is Nothing) Then
                    Me._dbo_part_depotTableAdapter.Connection = CType(revertConnections(Me._dbo_part_depotTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._dbo_part_depotTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._dbo_part_descriptionTableAdapter) Is Nothing) Then
                    Me._dbo_part_descriptionTableAdapter.Connection = CType(revertConnections(Me._dbo_part_descriptionTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._dbo_part_descriptionTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._dbo_part_modelTableAdapter) Is Nothing) Then
                    Me._dbo_part_modelTableAdapter.Connection = CType(revertConnections(Me._dbo_part_modelTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._dbo_part_modelTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._dbo_RepairDataTableAdapter) Is Nothing) Then
                    Me._dbo_RepairDataTableAdapter.Connection = CType(revertConnections(Me._dbo_RepairDataTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._dbo_RepairDataTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._dbo_requisitionTableAdapter) Is Nothing) Then
                    Me._dbo_requisitionTableAdapter.Connection = CType(revertConnections(Me._dbo_requisitionTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._dbo_requisitionTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._dbo_spt_resultsTableAdapter) Is Nothing) Then
                    Me._dbo_spt_resultsTableAdapter.Connection = CType(revertConnections(Me._dbo_spt_resultsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._dbo_spt_resultsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._dbo_tblDataDatesTableAdapter) Is Nothing) Then
                    Me._dbo_tblDataDatesTableAdapter.Connection = CType(revertConnections(Me._dbo_tblDataDatesTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._dbo_tblDataDatesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._localTableAdapter) Is Nothing) Then
                    Me._localTableAdapter.Connection = CType(revertConnections(Me._localTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._localTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._mTP_masterTableAdapter) Is Nothing) Then
                    Me._mTP_masterTableAdapter.Connection = CType(revertConnections(Me._mTP_masterTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._mTP_masterTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._past_repairTableAdapter) Is Nothing) Then
                    Me._past_repairTableAdapter.Connection = CType(revertConnections(Me._past_repairTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._past_repairTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._problems_tableTableAdapter) Is Nothing) Then
                    Me._problems_tableTableAdapter.Connection = CType(revertConnections(Me._problems_tableTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._problems_tableTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._switchboard_itemsTableAdapter) Is Nothing) Then
                    Me._switchboard_itemsTableAdapter.Connection = CType(revertConnections(Me._switchboard_itemsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._switchboard_itemsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._targetsTableAdapter) Is Nothing) Then
                    Me._targetsTableAdapter.Connection = CType(revertConnections(Me._targetsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._targetsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._temp_table_subs_in_2_column_formatTableAdapter) Is Nothing) Then
                    Me._temp_table_subs_in_2_column_formatTableAdapter.Connection = CType(revertConnections(Me._temp_table_subs_in_2_column_formatTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._temp_table_subs_in_2_column_formatTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._versionTableAdapter) Is Nothing) Then
                    Me._versionTableAdapter.Connection = CType(revertConnections(Me._versionTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._versionTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._working_levelTableAdapter) Is Nothing) Then
                    Me._working_levelTableAdapter.Connection = CType(revertConnections(Me._working_levelTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._working_levelTableAdapter.Transaction = Nothing
                End If
                If (0 < adaptersWithAcceptChangesDuringUpdate.Count) Then
                    Dim adapters((adaptersWithAcceptChangesDuringUpdate.Count) - 1) As Global.System.Data.Common.DataAdapter
                    adaptersWithAcceptChangesDuringUpdate.CopyTo(adapters)
                    Dim i As Integer = 0
                    Do While (i < adapters.Length)
                        Dim adapter As Global.System.Data.Common.DataAdapter = adapters(i)
                        adapter.AcceptChangesDuringUpdate = true
                        i = (i + 1)
                    Loop
                End If
            End Try
            Return result
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overridable Sub SortSelfReferenceRows(ByVal rows() As Global.System.Data.DataRow, ByVal relation As Global.System.Data.DataRelation, ByVal childFirst As Boolean)
            Global.System.Array.Sort(Of Global.System.Data.DataRow)(rows, New SelfReferenceComparer(relation, childFirst))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overridable Function MatchTableAdapterConnection(ByVal inputConnection As Global.System.Data.IDbConnection) As Boolean
            If (Not (Me._connection) Is Nothing) Then
                Return true
            End If
            If ((Me.Connection Is Nothing)  _
                        OrElse (inputConnection Is Nothing)) Then
                Return true
            End If
            If String.Equals(Me.Connection.ConnectionString, inputConnection.ConnectionString, Global.System.StringComparison.Ordinal) Then
                Return true
            End If
            Return false
        End Function
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
            
            UpdateInsertDelete = 1
        End Enum
        
        '''<summary>
        '''Used to sort self-referenced table's rows
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Private Class SelfReferenceComparer
            Inherits Object
            Implements Global.System.Collections.Generic.IComparer(Of Global.System.Data.DataRow)
            
            Private _relation As Global.System.Data.DataRelation
            
            Private _childFirst As Integer
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal relation As Global.System.Data.DataRelation, ByVal childFirst As Boolean)
                MyBase.New
                Me._relation = relation
                If childFirst Then
                    Me._childFirst = -1
                Else
                    Me._childFirst = 1
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Function IsChildAndParent(ByVal child As Global.System.Data.DataRow, ByVal parent As Global.System.Data.DataRow) As Boolean
                Dim newParent As Global.System.Data.DataRow = child.GetParentRow(Me._relation, Global.System.Data.DataRowVersion.[Default])
                Do While ((Not (newParent) Is Nothing)  _
                            AndAlso ((Object.ReferenceEquals(newParent, child) = false)  _
                            AndAlso (Object.ReferenceEquals(newParent, parent) = false)))
                    newParent = newParent.GetParentRow(Me._relation, Global.System.Data.DataRowVersion.[Default])
                Loop
                If (newParent Is Nothing) Then
                    newParent = child.GetParentRow(Me._relation, Global.System.Data.DataRowVersion.Original)
                    Do While ((Not (newParent) Is Nothing)  _
                                AndAlso ((Object.ReferenceEquals(newParent, child) = false)  _
                                AndAlso (Object.ReferenceEquals(newParent, parent) = false)))
                        newParent = newParent.GetParentRow(Me._relation, Global.System.Data.DataRowVersion.Original)
                    Loop
                End If
                If Object.ReferenceEquals(newParent, parent) Then
                    Return true
                End If
                Return false
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function Compare(ByVal row1 As Global.System.Data.DataRow, ByVal row2 As Global.System.Data.DataRow) As Integer Implements Global.System.Collections.Generic.IComparer(Of Global.System.Data.DataRow).Compare
                If Object.ReferenceEquals(row1, row2) Then
                    Return 0
                End If
                If (row1 Is Nothing) Then
                    Return -1
                End If
                If (row2 Is Nothing) Then
                    Return 1
                End If
                If Me.IsChildAndParent(row1, row2) Then
                    Return Me._childFirst
                End If
                If Me.IsChildAndParent(row2, row1) Then
                    Return (-1 * Me._childFirst)
                End If
                Return 0
            End Function
        End Class
    End Class
End Namespace

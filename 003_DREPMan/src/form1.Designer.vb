<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.txtNiin = New System.Windows.Forms.TextBox()
        Me.Problems_tableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MaN_DREPDataSet1 = New DREP_Man.MAN_DREPDataSet()
        Me.MTP_masterBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.MTP_masterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtMMAC = New System.Windows.Forms.TextBox()
        Me.txtNoun = New System.Windows.Forms.TextBox()
        Me.txtFSC = New System.Windows.Forms.TextBox()
        Me.TableAdapterManager1 = New DREP_Man.MAN_DREPDataSetTableAdapters.TableAdapterManager()
        Me.Dbo_ApplicationDataTableAdapter = New DREP_Man.MAN_DREPDataSetTableAdapters.dbo_ApplicationDataTableAdapter()
        Me.Dbo_MasterQueryTableTableAdapter = New DREP_Man.MAN_DREPDataSetTableAdapters.dbo_MasterQueryTableTableAdapter()
        Me.MtP_masterTableAdapter1 = New DREP_Man.MAN_DREPDataSetTableAdapters.MTP_masterTableAdapter()
        Me.Problems_tableTableAdapter = New DREP_Man.MAN_DREPDataSetTableAdapters.problems_tableTableAdapter()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtSubs = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtPDN = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtOrg = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtSOS = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtPN = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtMDS = New System.Windows.Forms.TextBox()
        Me.Select_Airframe_by_NIINBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtPSSD = New System.Windows.Forms.TextBox()
        Me.Dbo_ApplicationDataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Dbo_MasterQueryTableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MTAA_BO_BURNDOWN_DATABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MTAA_BO_BURNDOWN_DATATableAdapter = New DREP_Man.MAN_DREPDataSetTableAdapters.MTAA_BO_BURNDOWN_DATATableAdapter()
        Me.Select_Airframe_by_NIINTableAdapter = New DREP_Man.MAN_DREPDataSetTableAdapters.Select_Airframe_by_NIINTableAdapter()
        Me._4_NROTableAdapter1 = New DREP_Man.MAN_DREPDataSetTableAdapters._4_NROTableAdapter()
        CType(Me.Problems_tableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaN_DREPDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MTP_masterBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MTP_masterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        CType(Me.Select_Airframe_by_NIINBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dbo_ApplicationDataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dbo_MasterQueryTableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MTAA_BO_BURNDOWN_DATABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'txtNiin
        '
        Me.txtNiin.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Problems_tableBindingSource, "niin", True))
        Me.txtNiin.Location = New System.Drawing.Point(286, 54)
        Me.txtNiin.Name = "txtNiin"
        Me.txtNiin.Size = New System.Drawing.Size(200, 20)
        Me.txtNiin.TabIndex = 9
        '
        'Problems_tableBindingSource
        '
        Me.Problems_tableBindingSource.DataMember = "problems_table"
        Me.Problems_tableBindingSource.DataSource = Me.MaN_DREPDataSet1
        '
        'MaN_DREPDataSet1
        '
        Me.MaN_DREPDataSet1.DataSetName = "MAN_DREPDataSet"
        Me.MaN_DREPDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MTP_masterBindingSource1
        '
        Me.MTP_masterBindingSource1.DataMember = "MTP_master"
        Me.MTP_masterBindingSource1.DataSource = Me.MaN_DREPDataSet1
        '
        'MTP_masterBindingSource
        '
        Me.MTP_masterBindingSource.DataMember = "MTP_master"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(36, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.BindingSource = Me.MTP_masterBindingSource1
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorMoveLastItem})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 202)
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator1.Size = New System.Drawing.Size(1036, 25)
        Me.BindingNavigator1.TabIndex = 17
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 151)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(33, 13)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "Noun"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(492, 57)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 13)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "MMAC"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(27, 13)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "FSC"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(251, 57)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 13)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "NIIN"
        '
        'txtMMAC
        '
        Me.txtMMAC.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MTP_masterBindingSource1, "MMAC", True))
        Me.txtMMAC.Location = New System.Drawing.Point(537, 54)
        Me.txtMMAC.Name = "txtMMAC"
        Me.txtMMAC.Size = New System.Drawing.Size(200, 20)
        Me.txtMMAC.TabIndex = 12
        '
        'txtNoun
        '
        Me.txtNoun.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MTP_masterBindingSource1, "Noun", True))
        Me.txtNoun.Location = New System.Drawing.Point(49, 148)
        Me.txtNoun.Name = "txtNoun"
        Me.txtNoun.Size = New System.Drawing.Size(200, 20)
        Me.txtNoun.TabIndex = 11
        '
        'txtFSC
        '
        Me.txtFSC.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MTP_masterBindingSource1, "FSC", True))
        Me.txtFSC.Location = New System.Drawing.Point(45, 54)
        Me.txtFSC.Name = "txtFSC"
        Me.txtFSC.Size = New System.Drawing.Size(200, 20)
        Me.txtFSC.TabIndex = 10
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.colors_tableTableAdapter = Nothing
        Me.TableAdapterManager1.dateTableAdapter = Nothing
        Me.TableAdapterManager1.dbo_Actl2MstrNIINTableAdapter = Nothing
        Me.TableAdapterManager1.dbo_ApplicationDataTableAdapter = Me.Dbo_ApplicationDataTableAdapter
        Me.TableAdapterManager1.dbo_CatalogDataItemDataTableAdapter = Nothing
        Me.TableAdapterManager1.dbo_MasterQueryTableTableAdapter = Me.Dbo_MasterQueryTableTableAdapter
        Me.TableAdapterManager1.dbo_nsn_niin_id_xrefTableAdapter = Nothing
        Me.TableAdapterManager1.dbo_part_depotTableAdapter = Nothing
        Me.TableAdapterManager1.dbo_part_descriptionTableAdapter = Nothing
        Me.TableAdapterManager1.dbo_part_modelTableAdapter = Nothing
        Me.TableAdapterManager1.dbo_RepairDataTableAdapter = Nothing
        Me.TableAdapterManager1.dbo_requisitionTableAdapter = Nothing
        Me.TableAdapterManager1.dbo_spt_resultsTableAdapter = Nothing
        Me.TableAdapterManager1.dbo_tblDataDatesTableAdapter = Nothing
        Me.TableAdapterManager1.LocalTableAdapter = Nothing
        Me.TableAdapterManager1.MTP_masterTableAdapter = Me.MtP_masterTableAdapter1
        Me.TableAdapterManager1.past_repairTableAdapter = Nothing
        Me.TableAdapterManager1.problems_tableTableAdapter = Me.Problems_tableTableAdapter
        Me.TableAdapterManager1.switchboard_itemsTableAdapter = Nothing
        Me.TableAdapterManager1.targetsTableAdapter = Nothing
        Me.TableAdapterManager1.temp_table_subs_in_2_column_formatTableAdapter = Nothing
        Me.TableAdapterManager1.UpdateOrder = DREP_Man.MAN_DREPDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager1.versionTableAdapter = Nothing
        Me.TableAdapterManager1.working_levelTableAdapter = Nothing
        '
        'Dbo_ApplicationDataTableAdapter
        '
        Me.Dbo_ApplicationDataTableAdapter.ClearBeforeFill = True
        '
        'Dbo_MasterQueryTableTableAdapter
        '
        Me.Dbo_MasterQueryTableTableAdapter.ClearBeforeFill = True
        '
        'MtP_masterTableAdapter1
        '
        Me.MtP_masterTableAdapter1.ClearBeforeFill = True
        '
        'Problems_tableTableAdapter
        '
        Me.Problems_tableTableAdapter.ClearBeforeFill = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(776, 57)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(31, 13)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = "Subs"
        '
        'txtSubs
        '
        Me.txtSubs.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MTP_masterBindingSource1, "Noun", True))
        Me.txtSubs.Location = New System.Drawing.Point(813, 54)
        Me.txtSubs.Name = "txtSubs"
        Me.txtSubs.Size = New System.Drawing.Size(200, 20)
        Me.txtSubs.TabIndex = 18
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(255, 151)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(30, 13)
        Me.Label6.TabIndex = 21
        Me.Label6.Text = "PDN"
        '
        'txtPDN
        '
        Me.txtPDN.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MTP_masterBindingSource1, "Noun", True))
        Me.txtPDN.Location = New System.Drawing.Point(294, 148)
        Me.txtPDN.Name = "txtPDN"
        Me.txtPDN.Size = New System.Drawing.Size(200, 20)
        Me.txtPDN.TabIndex = 20
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(500, 151)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(31, 13)
        Me.Label7.TabIndex = 23
        Me.Label7.Text = "ORG"
        '
        'txtOrg
        '
        Me.txtOrg.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MTP_masterBindingSource1, "ORG", True))
        Me.txtOrg.Location = New System.Drawing.Point(539, 148)
        Me.txtOrg.Name = "txtOrg"
        Me.txtOrg.Size = New System.Drawing.Size(200, 20)
        Me.txtOrg.TabIndex = 22
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(500, 113)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 13)
        Me.Label8.TabIndex = 25
        Me.Label8.Text = "SOS"
        '
        'txtSOS
        '
        Me.txtSOS.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MTP_masterBindingSource1, "SOS", True))
        Me.txtSOS.Location = New System.Drawing.Point(538, 110)
        Me.txtSOS.Name = "txtSOS"
        Me.txtSOS.Size = New System.Drawing.Size(200, 20)
        Me.txtSOS.TabIndex = 24
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(255, 113)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(27, 13)
        Me.Label9.TabIndex = 27
        Me.Label9.Text = "P/N"
        '
        'txtPN
        '
        Me.txtPN.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Problems_tableBindingSource, "P_N", True))
        Me.txtPN.Location = New System.Drawing.Point(294, 110)
        Me.txtPN.Name = "txtPN"
        Me.txtPN.Size = New System.Drawing.Size(200, 20)
        Me.txtPN.TabIndex = 26
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 113)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(31, 13)
        Me.Label10.TabIndex = 29
        Me.Label10.Text = "MDS"
        '
        'txtMDS
        '
        Me.txtMDS.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Select_Airframe_by_NIINBindingSource, "MDS", True))
        Me.txtMDS.Location = New System.Drawing.Point(49, 110)
        Me.txtMDS.Name = "txtMDS"
        Me.txtMDS.Size = New System.Drawing.Size(200, 20)
        Me.txtMDS.TabIndex = 28
        '
        'Select_Airframe_by_NIINBindingSource
        '
        Me.Select_Airframe_by_NIINBindingSource.DataMember = "Select Airframe by NIIN"
        Me.Select_Airframe_by_NIINBindingSource.DataSource = Me.MaN_DREPDataSet1
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(744, 113)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(36, 13)
        Me.Label11.TabIndex = 31
        Me.Label11.Text = "PSSD"
        '
        'txtPSSD
        '
        Me.txtPSSD.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MTP_masterBindingSource1, "Noun", True))
        Me.txtPSSD.Location = New System.Drawing.Point(783, 110)
        Me.txtPSSD.Name = "txtPSSD"
        Me.txtPSSD.Size = New System.Drawing.Size(200, 20)
        Me.txtPSSD.TabIndex = 30
        '
        'Dbo_ApplicationDataBindingSource
        '
        Me.Dbo_ApplicationDataBindingSource.DataMember = "dbo_ApplicationData"
        Me.Dbo_ApplicationDataBindingSource.DataSource = Me.MaN_DREPDataSet1
        '
        'Dbo_MasterQueryTableBindingSource
        '
        Me.Dbo_MasterQueryTableBindingSource.DataMember = "dbo_MasterQueryTable"
        Me.Dbo_MasterQueryTableBindingSource.DataSource = Me.MaN_DREPDataSet1
        '
        'MTAA_BO_BURNDOWN_DATABindingSource
        '
        Me.MTAA_BO_BURNDOWN_DATABindingSource.DataMember = "MTAA BO BURNDOWN DATA"
        Me.MTAA_BO_BURNDOWN_DATABindingSource.DataSource = Me.MaN_DREPDataSet1
        '
        'MTAA_BO_BURNDOWN_DATATableAdapter
        '
        Me.MTAA_BO_BURNDOWN_DATATableAdapter.ClearBeforeFill = True
        '
        'Select_Airframe_by_NIINTableAdapter
        '
        Me.Select_Airframe_by_NIINTableAdapter.ClearBeforeFill = True
        '
        '_4_NROTableAdapter1
        '
        Me._4_NROTableAdapter1.ClearBeforeFill = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1036, 227)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtPSSD)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtMDS)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtPN)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtSOS)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtOrg)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtPDN)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtSubs)
        Me.Controls.Add(Me.txtNiin)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtMMAC)
        Me.Controls.Add(Me.txtNoun)
        Me.Controls.Add(Me.txtFSC)
        Me.Name = "Form1"
        Me.Text = "Form1"
        CType(Me.Problems_tableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaN_DREPDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MTP_masterBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MTP_masterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me.Select_Airframe_by_NIINBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dbo_ApplicationDataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dbo_MasterQueryTableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MTAA_BO_BURNDOWN_DATABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents txtNiin As System.Windows.Forms.TextBox
    Friend WithEvents MTP_masterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtMMAC As System.Windows.Forms.TextBox
    Friend WithEvents txtNoun As System.Windows.Forms.TextBox
    Friend WithEvents txtFSC As System.Windows.Forms.TextBox
    Friend WithEvents MaN_DREPDataSet1 As DREP_Man.MAN_DREPDataSet
    Friend WithEvents TableAdapterManager1 As DREP_Man.MAN_DREPDataSetTableAdapters.TableAdapterManager
    Friend WithEvents MtP_masterTableAdapter1 As DREP_Man.MAN_DREPDataSetTableAdapters.MTP_masterTableAdapter
    Friend WithEvents MTP_masterBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtSubs As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtPDN As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtOrg As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtSOS As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtPN As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtMDS As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtPSSD As System.Windows.Forms.TextBox
    Friend WithEvents Dbo_ApplicationDataTableAdapter As DREP_Man.MAN_DREPDataSetTableAdapters.dbo_ApplicationDataTableAdapter
    Friend WithEvents Dbo_ApplicationDataBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Dbo_MasterQueryTableTableAdapter As DREP_Man.MAN_DREPDataSetTableAdapters.dbo_MasterQueryTableTableAdapter
    Friend WithEvents Dbo_MasterQueryTableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MTAA_BO_BURNDOWN_DATABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MTAA_BO_BURNDOWN_DATATableAdapter As DREP_Man.MAN_DREPDataSetTableAdapters.MTAA_BO_BURNDOWN_DATATableAdapter
    Friend WithEvents Select_Airframe_by_NIINBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Select_Airframe_by_NIINTableAdapter As DREP_Man.MAN_DREPDataSetTableAdapters.Select_Airframe_by_NIINTableAdapter
    Friend WithEvents Problems_tableTableAdapter As DREP_Man.MAN_DREPDataSetTableAdapters.problems_tableTableAdapter
    Friend WithEvents Problems_tableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents _4_NROTableAdapter1 As DREP_Man.MAN_DREPDataSetTableAdapters._4_NROTableAdapter

End Class

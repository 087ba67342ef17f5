Partial Class ImportExCel
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ImportExCel))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.m_CmdSourceLoad = New System.Windows.Forms.Button()
        Me.BillingBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.InvtImportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TaldarenInventoryDataSet = New AppendTools.TaldarenInventoryDataSet()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdSaveAll = New System.Windows.Forms.ToolStripButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.m_CmdUpdateInvt = New System.Windows.Forms.Button()
        Me.m_SourceHeader = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.m_CmdImport = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.m_CmdSourceRemove = New System.Windows.Forms.Button()
        Me.m_VersionNo = New System.Windows.Forms.Label()
        Me.InvtImportDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_iwidth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_itemtype = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_color = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_waste = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_onhand = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_avgbox = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_catalog = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_vendno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_vendpartno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_uom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.m_RadioAllSource = New System.Windows.Forms.RadioButton()
        Me.m_RadioNotUpdated = New System.Windows.Forms.RadioButton()
        Me.m_RadioUpdated = New System.Windows.Forms.RadioButton()
        Me.m_RadioImported = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.m_CheckBoxMultiWarehouce = New System.Windows.Forms.CheckBox()
        Me.m_CheckBoxOnHand = New System.Windows.Forms.CheckBox()
        Me.m_CheckBoxAdd = New System.Windows.Forms.CheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.m_CheckBoxRabbet = New System.Windows.Forms.CheckBox()
        Me.m_CheckBoxHeight = New System.Windows.Forms.CheckBox()
        Me.m_CheckBoxWidth = New System.Windows.Forms.CheckBox()
        Me.m_CheckBoxDescrip = New System.Windows.Forms.CheckBox()
        Me.m_CheckBoxAlt4 = New System.Windows.Forms.CheckBox()
        Me.m_CheckBoxAlt3 = New System.Windows.Forms.CheckBox()
        Me.m_CheckBoxAlt2 = New System.Windows.Forms.CheckBox()
        Me.m_CheckBoxAlt1 = New System.Windows.Forms.CheckBox()
        Me.m_CheckBoxSplitBox = New System.Windows.Forms.CheckBox()
        Me.m_CheckBoxUnit = New System.Windows.Forms.CheckBox()
        Me.m_CheckBoxJoin = New System.Windows.Forms.CheckBox()
        Me.m_CheckBoxLength = New System.Windows.Forms.CheckBox()
        Me.m_CheckBoxChop = New System.Windows.Forms.CheckBox()
        Me.m_CheckBoxCost = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.m_ReSetUpdLink = New System.Windows.Forms.LinkLabel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.m_AdjustItemNoRemoveTextBox = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.m_AdjustItemNoInsertTextBox = New System.Windows.Forms.TextBox()
        Me.m_RadioItemNoChange = New System.Windows.Forms.RadioButton()
        Me.m_RadioItemRemoveFrom = New System.Windows.Forms.RadioButton()
        Me.m_RadioItemInsert = New System.Windows.Forms.RadioButton()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.LoadDataThreadAD1 = New AppendTools.LoadDataThreadAD(Me.components)
        Me.Label16 = New System.Windows.Forms.Label()
        Me.m_CmdSourceDelete = New System.Windows.Forms.Button()
        Me.InventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InventoryTableAdapter = New AppendTools.TaldarenInventoryDataSetTableAdapters.InventoryTableAdapter()
        Me.TableAdapterManagerTaldaren = New AppendTools.TaldarenInventoryDataSetTableAdapters.TableAdapterManager()
        Me.InvtImportTableAdapter = New AppendTools.TaldarenInventoryDataSetTableAdapters.InvtImportTableAdapter()
        Me.m_LinkRebuildKeyID = New System.Windows.Forms.LinkLabel()
        Me.InventoryBindingSourceLive = New System.Windows.Forms.BindingSource(Me.components)
        Me.EvmeRelInventoryDataSet = New AppendTools.EvmeRelInventoryDataSet()
        Me.InventoryTableAdapterLive = New AppendTools.EvmeRelInventoryDataSetTableAdapters.InventoryTableAdapter()
        Me.TableAdapterManagerLive = New AppendTools.EvmeRelInventoryDataSetTableAdapters.TableAdapterManager()
        CType(Me.BillingBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BillingBindingNavigator.SuspendLayout()
        CType(Me.InvtImportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaldarenInventoryDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvtImportDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryBindingSourceLive, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EvmeRelInventoryDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'm_CmdSourceLoad
        '
        Me.m_CmdSourceLoad.Location = New System.Drawing.Point(798, 175)
        Me.m_CmdSourceLoad.Name = "m_CmdSourceLoad"
        Me.m_CmdSourceLoad.Size = New System.Drawing.Size(75, 23)
        Me.m_CmdSourceLoad.TabIndex = 1
        Me.m_CmdSourceLoad.Text = "Load"
        Me.m_CmdSourceLoad.UseVisualStyleBackColor = True
        '
        'BillingBindingNavigator
        '
        Me.BillingBindingNavigator.AddNewItem = Nothing
        Me.BillingBindingNavigator.BindingSource = Me.InvtImportBindingSource
        Me.BillingBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.BillingBindingNavigator.DeleteItem = Nothing
        Me.BillingBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BillingBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.CmdSaveAll})
        Me.BillingBindingNavigator.Location = New System.Drawing.Point(0, 586)
        Me.BillingBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BillingBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BillingBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BillingBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BillingBindingNavigator.Name = "BillingBindingNavigator"
        Me.BillingBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.BillingBindingNavigator.Size = New System.Drawing.Size(884, 25)
        Me.BillingBindingNavigator.TabIndex = 2
        Me.BillingBindingNavigator.Text = "BindingNavigator1"
        '
        'InvtImportBindingSource
        '
        Me.InvtImportBindingSource.DataMember = "InvtImport"
        Me.InvtImportBindingSource.DataSource = Me.TaldarenInventoryDataSet
        '
        'TaldarenInventoryDataSet
        '
        Me.TaldarenInventoryDataSet.DataSetName = "TaldarenInventoryDataSet"
        Me.TaldarenInventoryDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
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
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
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
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'CmdSaveAll
        '
        Me.CmdSaveAll.Image = CType(resources.GetObject("CmdSaveAll.Image"), System.Drawing.Image)
        Me.CmdSaveAll.Name = "CmdSaveAll"
        Me.CmdSaveAll.Size = New System.Drawing.Size(131, 22)
        Me.CmdSaveAll.Text = "Update Source Data"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(178, 17)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Source Data (Imported)"
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(2, 264)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(880, 5)
        Me.Label2.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(2, 422)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(880, 5)
        Me.Label4.TabIndex = 8
        '
        'm_CmdUpdateInvt
        '
        Me.m_CmdUpdateInvt.Location = New System.Drawing.Point(803, 537)
        Me.m_CmdUpdateInvt.Name = "m_CmdUpdateInvt"
        Me.m_CmdUpdateInvt.Size = New System.Drawing.Size(75, 23)
        Me.m_CmdUpdateInvt.TabIndex = 9
        Me.m_CmdUpdateInvt.TabStop = False
        Me.m_CmdUpdateInvt.Text = "Update"
        Me.m_CmdUpdateInvt.UseVisualStyleBackColor = True
        '
        'm_SourceHeader
        '
        Me.m_SourceHeader.AutoSize = True
        Me.m_SourceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_SourceHeader.Location = New System.Drawing.Point(788, 205)
        Me.m_SourceHeader.Name = "m_SourceHeader"
        Me.m_SourceHeader.Size = New System.Drawing.Size(92, 15)
        Me.m_SourceHeader.TabIndex = 10
        Me.m_SourceHeader.Text = "Source Table"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(5, 434)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(331, 45)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "Load Top - Loads the Source Data" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Remove Top - Removes Old Impo" & _
    "rted Items" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Import - Imports New Items from Current Exce" & _
    "l Spreadsheet" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'm_CmdImport
        '
        Me.m_CmdImport.Location = New System.Drawing.Point(798, 138)
        Me.m_CmdImport.Name = "m_CmdImport"
        Me.m_CmdImport.Size = New System.Drawing.Size(75, 23)
        Me.m_CmdImport.TabIndex = 27
        Me.m_CmdImport.Text = "Import"
        Me.m_CmdImport.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(356, 438)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(525, 45)
        Me.Label5.TabIndex = 28
        Me.Label5.Text = resources.GetString("Label5.Text")
        '
        'm_CmdSourceRemove
        '
        Me.m_CmdSourceRemove.Location = New System.Drawing.Point(798, 31)
        Me.m_CmdSourceRemove.Name = "m_CmdSourceRemove"
        Me.m_CmdSourceRemove.Size = New System.Drawing.Size(75, 23)
        Me.m_CmdSourceRemove.TabIndex = 29
        Me.m_CmdSourceRemove.Text = "Remove"
        Me.m_CmdSourceRemove.UseVisualStyleBackColor = True
        '
        'm_VersionNo
        '
        Me.m_VersionNo.AutoSize = True
        Me.m_VersionNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_VersionNo.Location = New System.Drawing.Point(827, 3)
        Me.m_VersionNo.Name = "m_VersionNo"
        Me.m_VersionNo.Size = New System.Drawing.Size(33, 15)
        Me.m_VersionNo.TabIndex = 30
        Me.m_VersionNo.Text = "v1.1"
        '
        'InvtImportDataGridView
        '
        Me.InvtImportDataGridView.AllowUserToAddRows = False
        Me.InvtImportDataGridView.AllowUserToDeleteRows = False
        Me.InvtImportDataGridView.AutoGenerateColumns = False
        Me.InvtImportDataGridView.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.InvtImportDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.InvtImportDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn18, Me.c_iwidth, Me.c_itemtype, Me.c_color, Me.c_waste, Me.c_onhand, Me.c_avgbox, Me.c_catalog, Me.c_vendno, Me.c_vendpartno, Me.c_uom})
        Me.InvtImportDataGridView.DataSource = Me.InvtImportBindingSource
        Me.InvtImportDataGridView.Location = New System.Drawing.Point(7, 26)
        Me.InvtImportDataGridView.Name = "InvtImportDataGridView"
        Me.InvtImportDataGridView.RowHeadersWidth = 20
        Me.InvtImportDataGridView.Size = New System.Drawing.Size(776, 232)
        Me.InvtImportDataGridView.TabIndex = 30
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "c_updcode"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn17.Frozen = True
        Me.DataGridViewTextBoxColumn17.HeaderText = "Upd"
        Me.DataGridViewTextBoxColumn17.MaxInputLength = 1
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.Width = 30
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "c_itemno"
        Me.DataGridViewTextBoxColumn2.Frozen = True
        Me.DataGridViewTextBoxColumn2.HeaderText = "Item Number"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "c_descrip"
        Me.DataGridViewTextBoxColumn3.Frozen = True
        Me.DataGridViewTextBoxColumn3.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 150
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "c_cost"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N4"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn4.HeaderText = "Cost"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 65
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "c_price1"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N2"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn5.HeaderText = "Chop"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 65
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "c_price2"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn6.HeaderText = "Length"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 65
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "c_price3"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn7.HeaderText = "Join"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 65
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "c_price4"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn8.HeaderText = "Unit/Box"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 65
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "c_price5"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn9.HeaderText = "SplitBox"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 65
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "c_altprice1"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn10.HeaderText = "Alt 1"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 65
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "c_altprice2"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn11.HeaderText = "Alt 2"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 65
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "c_altprice3"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn12.HeaderText = "Alt 3"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Width = 65
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "c_altprice4"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn13.HeaderText = "Square"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Width = 65
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "c_mcwidth"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Width"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Width = 75
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "c_mcheight"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Height"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Width = 75
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "c_mcrabbet"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Rabbet"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Width = 75
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "c_keyid"
        Me.DataGridViewTextBoxColumn19.HeaderText = "c_keyid"
        Me.DataGridViewTextBoxColumn19.MaxInputLength = 30
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.Width = 300
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "c_spare1"
        Me.DataGridViewTextBoxColumn18.HeaderText = "c_spare1"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.Width = 50
        '
        'c_iwidth
        '
        Me.c_iwidth.DataPropertyName = "c_iwidth"
        Me.c_iwidth.HeaderText = "iWidth"
        Me.c_iwidth.Name = "c_iwidth"
        '
        'c_itemtype
        '
        Me.c_itemtype.DataPropertyName = "c_itemtype"
        Me.c_itemtype.HeaderText = "ItemType"
        Me.c_itemtype.Name = "c_itemtype"
        '
        'c_color
        '
        Me.c_color.DataPropertyName = "c_color"
        Me.c_color.HeaderText = "Color"
        Me.c_color.Name = "c_color"
        '
        'c_waste
        '
        Me.c_waste.DataPropertyName = "c_waste"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N5"
        DataGridViewCellStyle14.NullValue = Nothing
        Me.c_waste.DefaultCellStyle = DataGridViewCellStyle14
        Me.c_waste.HeaderText = "Waste"
        Me.c_waste.Name = "c_waste"
        '
        'c_onhand
        '
        Me.c_onhand.DataPropertyName = "c_onhand"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N2"
        Me.c_onhand.DefaultCellStyle = DataGridViewCellStyle15
        Me.c_onhand.HeaderText = "OnHand"
        Me.c_onhand.Name = "c_onhand"
        '
        'c_avgbox
        '
        Me.c_avgbox.DataPropertyName = "c_avgbox"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N2"
        Me.c_avgbox.DefaultCellStyle = DataGridViewCellStyle16
        Me.c_avgbox.HeaderText = "Avg-Box"
        Me.c_avgbox.Name = "c_avgbox"
        '
        'c_catalog
        '
        Me.c_catalog.DataPropertyName = "c_catalog"
        Me.c_catalog.HeaderText = "Catalog"
        Me.c_catalog.Name = "c_catalog"
        '
        'c_vendno
        '
        Me.c_vendno.DataPropertyName = "c_vendno"
        Me.c_vendno.HeaderText = "VendNo/Name"
        Me.c_vendno.Name = "c_vendno"
        '
        'c_vendpartno
        '
        Me.c_vendpartno.DataPropertyName = "c_vendpartno"
        Me.c_vendpartno.HeaderText = "VPN"
        Me.c_vendpartno.Name = "c_vendpartno"
        '
        'c_uom
        '
        Me.c_uom.DataPropertyName = "c_uom"
        Me.c_uom.HeaderText = "UOM"
        Me.c_uom.Name = "c_uom"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.m_RadioAllSource)
        Me.Panel1.Controls.Add(Me.m_RadioNotUpdated)
        Me.Panel1.Controls.Add(Me.m_RadioUpdated)
        Me.Panel1.Controls.Add(Me.m_RadioImported)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Location = New System.Drawing.Point(705, 276)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(175, 121)
        Me.Panel1.TabIndex = 31
        '
        'm_RadioAllSource
        '
        Me.m_RadioAllSource.AutoSize = True
        Me.m_RadioAllSource.Location = New System.Drawing.Point(22, 31)
        Me.m_RadioAllSource.Name = "m_RadioAllSource"
        Me.m_RadioAllSource.Size = New System.Drawing.Size(99, 17)
        Me.m_RadioAllSource.TabIndex = 4
        Me.m_RadioAllSource.Text = "All Source Data"
        Me.m_RadioAllSource.UseVisualStyleBackColor = True
        '
        'm_RadioNotUpdated
        '
        Me.m_RadioNotUpdated.AutoSize = True
        Me.m_RadioNotUpdated.Location = New System.Drawing.Point(22, 96)
        Me.m_RadioNotUpdated.Name = "m_RadioNotUpdated"
        Me.m_RadioNotUpdated.Size = New System.Drawing.Size(141, 17)
        Me.m_RadioNotUpdated.TabIndex = 3
        Me.m_RadioNotUpdated.Text = "Only Non Updated Items"
        Me.m_RadioNotUpdated.UseVisualStyleBackColor = True
        '
        'm_RadioUpdated
        '
        Me.m_RadioUpdated.AutoSize = True
        Me.m_RadioUpdated.Location = New System.Drawing.Point(22, 75)
        Me.m_RadioUpdated.Name = "m_RadioUpdated"
        Me.m_RadioUpdated.Size = New System.Drawing.Size(118, 17)
        Me.m_RadioUpdated.TabIndex = 2
        Me.m_RadioUpdated.Text = "Only Updated Items"
        Me.m_RadioUpdated.UseVisualStyleBackColor = True
        '
        'm_RadioImported
        '
        Me.m_RadioImported.AutoSize = True
        Me.m_RadioImported.Location = New System.Drawing.Point(22, 53)
        Me.m_RadioImported.Name = "m_RadioImported"
        Me.m_RadioImported.Size = New System.Drawing.Size(131, 17)
        Me.m_RadioImported.TabIndex = 1
        Me.m_RadioImported.Text = "Current Imported Items"
        Me.m_RadioImported.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(4, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(44, 15)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Filter:"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.m_CheckBoxMultiWarehouce)
        Me.Panel2.Controls.Add(Me.m_CheckBoxOnHand)
        Me.Panel2.Controls.Add(Me.m_CheckBoxAdd)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.m_CheckBoxRabbet)
        Me.Panel2.Controls.Add(Me.m_CheckBoxHeight)
        Me.Panel2.Controls.Add(Me.m_CheckBoxWidth)
        Me.Panel2.Controls.Add(Me.m_CheckBoxDescrip)
        Me.Panel2.Controls.Add(Me.m_CheckBoxAlt4)
        Me.Panel2.Controls.Add(Me.m_CheckBoxAlt3)
        Me.Panel2.Controls.Add(Me.m_CheckBoxAlt2)
        Me.Panel2.Controls.Add(Me.m_CheckBoxAlt1)
        Me.Panel2.Controls.Add(Me.m_CheckBoxSplitBox)
        Me.Panel2.Controls.Add(Me.m_CheckBoxUnit)
        Me.Panel2.Controls.Add(Me.m_CheckBoxJoin)
        Me.Panel2.Controls.Add(Me.m_CheckBoxLength)
        Me.Panel2.Controls.Add(Me.m_CheckBoxChop)
        Me.Panel2.Controls.Add(Me.m_CheckBoxCost)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Location = New System.Drawing.Point(7, 275)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(386, 141)
        Me.Panel2.TabIndex = 32
        '
        'm_CheckBoxMultiWarehouce
        '
        Me.m_CheckBoxMultiWarehouce.AutoSize = True
        Me.m_CheckBoxMultiWarehouce.Location = New System.Drawing.Point(213, 4)
        Me.m_CheckBoxMultiWarehouce.Name = "m_CheckBoxMultiWarehouce"
        Me.m_CheckBoxMultiWarehouce.Size = New System.Drawing.Size(120, 17)
        Me.m_CheckBoxMultiWarehouce.TabIndex = 18
        Me.m_CheckBoxMultiWarehouce.TabStop = False
        Me.m_CheckBoxMultiWarehouce.Text = "Multiple Warehouse"
        Me.m_CheckBoxMultiWarehouce.UseVisualStyleBackColor = True
        '
        'm_CheckBoxOnHand
        '
        Me.m_CheckBoxOnHand.AutoSize = True
        Me.m_CheckBoxOnHand.Location = New System.Drawing.Point(6, 57)
        Me.m_CheckBoxOnHand.Name = "m_CheckBoxOnHand"
        Me.m_CheckBoxOnHand.Size = New System.Drawing.Size(69, 17)
        Me.m_CheckBoxOnHand.TabIndex = 17
        Me.m_CheckBoxOnHand.TabStop = False
        Me.m_CheckBoxOnHand.Text = "On Hand"
        Me.m_CheckBoxOnHand.UseVisualStyleBackColor = True
        '
        'm_CheckBoxAdd
        '
        Me.m_CheckBoxAdd.AutoSize = True
        Me.m_CheckBoxAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_CheckBoxAdd.ForeColor = System.Drawing.Color.Maroon
        Me.m_CheckBoxAdd.Location = New System.Drawing.Point(285, 110)
        Me.m_CheckBoxAdd.Name = "m_CheckBoxAdd"
        Me.m_CheckBoxAdd.Size = New System.Drawing.Size(93, 17)
        Me.m_CheckBoxAdd.TabIndex = 16
        Me.m_CheckBoxAdd.TabStop = False
        Me.m_CheckBoxAdd.Text = "Add New Item"
        Me.m_CheckBoxAdd.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(16, 110)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(50, 15)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Actual:"
        '
        'm_CheckBoxRabbet
        '
        Me.m_CheckBoxRabbet.AutoSize = True
        Me.m_CheckBoxRabbet.Location = New System.Drawing.Point(205, 110)
        Me.m_CheckBoxRabbet.Name = "m_CheckBoxRabbet"
        Me.m_CheckBoxRabbet.Size = New System.Drawing.Size(61, 17)
        Me.m_CheckBoxRabbet.TabIndex = 14
        Me.m_CheckBoxRabbet.TabStop = False
        Me.m_CheckBoxRabbet.Text = "Rabbet"
        Me.m_CheckBoxRabbet.UseVisualStyleBackColor = True
        '
        'm_CheckBoxHeight
        '
        Me.m_CheckBoxHeight.AutoSize = True
        Me.m_CheckBoxHeight.Location = New System.Drawing.Point(138, 110)
        Me.m_CheckBoxHeight.Name = "m_CheckBoxHeight"
        Me.m_CheckBoxHeight.Size = New System.Drawing.Size(57, 17)
        Me.m_CheckBoxHeight.TabIndex = 13
        Me.m_CheckBoxHeight.TabStop = False
        Me.m_CheckBoxHeight.Text = "Height"
        Me.m_CheckBoxHeight.UseVisualStyleBackColor = True
        '
        'm_CheckBoxWidth
        '
        Me.m_CheckBoxWidth.AutoSize = True
        Me.m_CheckBoxWidth.Location = New System.Drawing.Point(71, 110)
        Me.m_CheckBoxWidth.Name = "m_CheckBoxWidth"
        Me.m_CheckBoxWidth.Size = New System.Drawing.Size(54, 17)
        Me.m_CheckBoxWidth.TabIndex = 12
        Me.m_CheckBoxWidth.TabStop = False
        Me.m_CheckBoxWidth.Text = "Width"
        Me.m_CheckBoxWidth.UseVisualStyleBackColor = True
        '
        'm_CheckBoxDescrip
        '
        Me.m_CheckBoxDescrip.AutoSize = True
        Me.m_CheckBoxDescrip.Location = New System.Drawing.Point(6, 31)
        Me.m_CheckBoxDescrip.Name = "m_CheckBoxDescrip"
        Me.m_CheckBoxDescrip.Size = New System.Drawing.Size(79, 17)
        Me.m_CheckBoxDescrip.TabIndex = 11
        Me.m_CheckBoxDescrip.TabStop = False
        Me.m_CheckBoxDescrip.Text = "Description"
        Me.m_CheckBoxDescrip.UseVisualStyleBackColor = True
        '
        'm_CheckBoxAlt4
        '
        Me.m_CheckBoxAlt4.AutoSize = True
        Me.m_CheckBoxAlt4.Location = New System.Drawing.Point(273, 85)
        Me.m_CheckBoxAlt4.Name = "m_CheckBoxAlt4"
        Me.m_CheckBoxAlt4.Size = New System.Drawing.Size(87, 17)
        Me.m_CheckBoxAlt4.TabIndex = 10
        Me.m_CheckBoxAlt4.TabStop = False
        Me.m_CheckBoxAlt4.Text = "Square Price"
        Me.m_CheckBoxAlt4.UseVisualStyleBackColor = True
        '
        'm_CheckBoxAlt3
        '
        Me.m_CheckBoxAlt3.AutoSize = True
        Me.m_CheckBoxAlt3.Location = New System.Drawing.Point(174, 85)
        Me.m_CheckBoxAlt3.Name = "m_CheckBoxAlt3"
        Me.m_CheckBoxAlt3.Size = New System.Drawing.Size(74, 17)
        Me.m_CheckBoxAlt3.TabIndex = 9
        Me.m_CheckBoxAlt3.TabStop = False
        Me.m_CheckBoxAlt3.Text = "Alt 3 Price"
        Me.m_CheckBoxAlt3.UseVisualStyleBackColor = True
        '
        'm_CheckBoxAlt2
        '
        Me.m_CheckBoxAlt2.AutoSize = True
        Me.m_CheckBoxAlt2.Location = New System.Drawing.Point(93, 85)
        Me.m_CheckBoxAlt2.Name = "m_CheckBoxAlt2"
        Me.m_CheckBoxAlt2.Size = New System.Drawing.Size(74, 17)
        Me.m_CheckBoxAlt2.TabIndex = 8
        Me.m_CheckBoxAlt2.TabStop = False
        Me.m_CheckBoxAlt2.Text = "Alt 2 Price"
        Me.m_CheckBoxAlt2.UseVisualStyleBackColor = True
        '
        'm_CheckBoxAlt1
        '
        Me.m_CheckBoxAlt1.AutoSize = True
        Me.m_CheckBoxAlt1.Location = New System.Drawing.Point(6, 85)
        Me.m_CheckBoxAlt1.Name = "m_CheckBoxAlt1"
        Me.m_CheckBoxAlt1.Size = New System.Drawing.Size(74, 17)
        Me.m_CheckBoxAlt1.TabIndex = 7
        Me.m_CheckBoxAlt1.TabStop = False
        Me.m_CheckBoxAlt1.Text = "Alt 1 Price"
        Me.m_CheckBoxAlt1.UseVisualStyleBackColor = True
        '
        'm_CheckBoxSplitBox
        '
        Me.m_CheckBoxSplitBox.AutoSize = True
        Me.m_CheckBoxSplitBox.Location = New System.Drawing.Point(273, 57)
        Me.m_CheckBoxSplitBox.Name = "m_CheckBoxSplitBox"
        Me.m_CheckBoxSplitBox.Size = New System.Drawing.Size(94, 17)
        Me.m_CheckBoxSplitBox.TabIndex = 6
        Me.m_CheckBoxSplitBox.TabStop = False
        Me.m_CheckBoxSplitBox.Text = "Split Box Price"
        Me.m_CheckBoxSplitBox.UseVisualStyleBackColor = True
        '
        'm_CheckBoxUnit
        '
        Me.m_CheckBoxUnit.AutoSize = True
        Me.m_CheckBoxUnit.Location = New System.Drawing.Point(175, 57)
        Me.m_CheckBoxUnit.Name = "m_CheckBoxUnit"
        Me.m_CheckBoxUnit.Size = New System.Drawing.Size(95, 17)
        Me.m_CheckBoxUnit.TabIndex = 5
        Me.m_CheckBoxUnit.TabStop = False
        Me.m_CheckBoxUnit.Text = "Unit/Box Price"
        Me.m_CheckBoxUnit.UseVisualStyleBackColor = True
        '
        'm_CheckBoxJoin
        '
        Me.m_CheckBoxJoin.AutoSize = True
        Me.m_CheckBoxJoin.Location = New System.Drawing.Point(93, 57)
        Me.m_CheckBoxJoin.Name = "m_CheckBoxJoin"
        Me.m_CheckBoxJoin.Size = New System.Drawing.Size(72, 17)
        Me.m_CheckBoxJoin.TabIndex = 4
        Me.m_CheckBoxJoin.TabStop = False
        Me.m_CheckBoxJoin.Text = "Join Price"
        Me.m_CheckBoxJoin.UseVisualStyleBackColor = True
        '
        'm_CheckBoxLength
        '
        Me.m_CheckBoxLength.AutoSize = True
        Me.m_CheckBoxLength.Location = New System.Drawing.Point(274, 31)
        Me.m_CheckBoxLength.Name = "m_CheckBoxLength"
        Me.m_CheckBoxLength.Size = New System.Drawing.Size(86, 17)
        Me.m_CheckBoxLength.TabIndex = 3
        Me.m_CheckBoxLength.TabStop = False
        Me.m_CheckBoxLength.Text = "Length Price"
        Me.m_CheckBoxLength.UseVisualStyleBackColor = True
        '
        'm_CheckBoxChop
        '
        Me.m_CheckBoxChop.AutoSize = True
        Me.m_CheckBoxChop.Location = New System.Drawing.Point(175, 31)
        Me.m_CheckBoxChop.Name = "m_CheckBoxChop"
        Me.m_CheckBoxChop.Size = New System.Drawing.Size(78, 17)
        Me.m_CheckBoxChop.TabIndex = 2
        Me.m_CheckBoxChop.TabStop = False
        Me.m_CheckBoxChop.Text = "Chop Price"
        Me.m_CheckBoxChop.UseVisualStyleBackColor = True
        '
        'm_CheckBoxCost
        '
        Me.m_CheckBoxCost.AutoSize = True
        Me.m_CheckBoxCost.Location = New System.Drawing.Point(93, 31)
        Me.m_CheckBoxCost.Name = "m_CheckBoxCost"
        Me.m_CheckBoxCost.Size = New System.Drawing.Size(47, 17)
        Me.m_CheckBoxCost.TabIndex = 1
        Me.m_CheckBoxCost.TabStop = False
        Me.m_CheckBoxCost.Text = "Cost"
        Me.m_CheckBoxCost.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(4, 7)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(127, 15)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Update Fields List:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(786, 563)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(94, 15)
        Me.Label9.TabIndex = 33
        Me.Label9.Text = "Live Inventory"
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.m_ReSetUpdLink)
        Me.Panel3.Controls.Add(Me.Label15)
        Me.Panel3.Controls.Add(Me.Label14)
        Me.Panel3.Controls.Add(Me.m_AdjustItemNoRemoveTextBox)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.m_AdjustItemNoInsertTextBox)
        Me.Panel3.Controls.Add(Me.m_RadioItemNoChange)
        Me.Panel3.Controls.Add(Me.m_RadioItemRemoveFrom)
        Me.Panel3.Controls.Add(Me.m_RadioItemInsert)
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Location = New System.Drawing.Point(401, 277)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(280, 121)
        Me.Panel3.TabIndex = 34
        '
        'm_ReSetUpdLink
        '
        Me.m_ReSetUpdLink.AutoSize = True
        Me.m_ReSetUpdLink.Location = New System.Drawing.Point(4, 104)
        Me.m_ReSetUpdLink.Name = "m_ReSetUpdLink"
        Me.m_ReSetUpdLink.Size = New System.Drawing.Size(118, 13)
        Me.m_ReSetUpdLink.TabIndex = 40
        Me.m_ReSetUpdLink.TabStop = True
        Me.m_ReSetUpdLink.Text = "ReSet Upd For Re-Run"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(151, 75)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(63, 15)
        Me.Label15.TabIndex = 9
        Me.Label15.Text = "Remove:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(167, 48)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(47, 15)
        Me.Label14.TabIndex = 8
        Me.Label14.Text = "Insert:"
        '
        'm_AdjustItemNoRemoveTextBox
        '
        Me.m_AdjustItemNoRemoveTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_AdjustItemNoRemoveTextBox.Location = New System.Drawing.Point(216, 72)
        Me.m_AdjustItemNoRemoveTextBox.MaxLength = 6
        Me.m_AdjustItemNoRemoveTextBox.Name = "m_AdjustItemNoRemoveTextBox"
        Me.m_AdjustItemNoRemoveTextBox.Size = New System.Drawing.Size(50, 20)
        Me.m_AdjustItemNoRemoveTextBox.TabIndex = 6
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(197, 27)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(76, 15)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "Characters"
        '
        'm_AdjustItemNoInsertTextBox
        '
        Me.m_AdjustItemNoInsertTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_AdjustItemNoInsertTextBox.Location = New System.Drawing.Point(216, 46)
        Me.m_AdjustItemNoInsertTextBox.MaxLength = 6
        Me.m_AdjustItemNoInsertTextBox.Name = "m_AdjustItemNoInsertTextBox"
        Me.m_AdjustItemNoInsertTextBox.Size = New System.Drawing.Size(50, 20)
        Me.m_AdjustItemNoInsertTextBox.TabIndex = 5
        '
        'm_RadioItemNoChange
        '
        Me.m_RadioItemNoChange.AutoSize = True
        Me.m_RadioItemNoChange.Location = New System.Drawing.Point(22, 31)
        Me.m_RadioItemNoChange.Name = "m_RadioItemNoChange"
        Me.m_RadioItemNoChange.Size = New System.Drawing.Size(79, 17)
        Me.m_RadioItemNoChange.TabIndex = 4
        Me.m_RadioItemNoChange.Text = "No Change"
        Me.m_RadioItemNoChange.UseVisualStyleBackColor = True
        '
        'm_RadioItemRemoveFrom
        '
        Me.m_RadioItemRemoveFrom.AutoSize = True
        Me.m_RadioItemRemoveFrom.Location = New System.Drawing.Point(22, 75)
        Me.m_RadioItemRemoveFrom.Name = "m_RadioItemRemoveFrom"
        Me.m_RadioItemRemoveFrom.Size = New System.Drawing.Size(122, 17)
        Me.m_RadioItemRemoveFrom.TabIndex = 2
        Me.m_RadioItemRemoveFrom.Text = "Remove Characters "
        Me.m_RadioItemRemoveFrom.UseVisualStyleBackColor = True
        '
        'm_RadioItemInsert
        '
        Me.m_RadioItemInsert.AutoSize = True
        Me.m_RadioItemInsert.Location = New System.Drawing.Point(22, 53)
        Me.m_RadioItemInsert.Name = "m_RadioItemInsert"
        Me.m_RadioItemInsert.Size = New System.Drawing.Size(108, 17)
        Me.m_RadioItemInsert.TabIndex = 1
        Me.m_RadioItemInsert.Text = "Insert Characters "
        Me.m_RadioItemInsert.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(4, 6)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(169, 15)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Item Number Adjustment:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(31, 510)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(833, 15)
        Me.Label12.TabIndex = 35
        Me.Label12.Text = "ItemNo, Description, Cost, Chop, Length, Join, Unit/Box, Split Box, AltPrice1, Al" & _
    "tPrice2, AltPrice3, AltPrice4, Width, Height, Rabbet"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(32, 493)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(180, 15)
        Me.Label13.TabIndex = 36
        Me.Label13.Text = "Excel Spreadsheet Format:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(31, 529)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(737, 45)
        Me.Label16.TabIndex = 37
        Me.Label16.Text = resources.GetString("Label16.Text")
        '
        'm_CmdSourceDelete
        '
        Me.m_CmdSourceDelete.Location = New System.Drawing.Point(798, 56)
        Me.m_CmdSourceDelete.Name = "m_CmdSourceDelete"
        Me.m_CmdSourceDelete.Size = New System.Drawing.Size(75, 23)
        Me.m_CmdSourceDelete.TabIndex = 38
        Me.m_CmdSourceDelete.TabStop = False
        Me.m_CmdSourceDelete.Text = "Delete"
        Me.m_CmdSourceDelete.UseVisualStyleBackColor = True
        '
        'InventoryBindingSource
        '
        Me.InventoryBindingSource.DataMember = "Inventory"
        Me.InventoryBindingSource.DataSource = Me.TaldarenInventoryDataSet
        '
        'InventoryTableAdapter
        '
        Me.InventoryTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManagerTaldaren
        '
        Me.TableAdapterManagerTaldaren.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerTaldaren.BillingTableAdapter = Nothing
        Me.TableAdapterManagerTaldaren.CustImportTableAdapter = Nothing
        Me.TableAdapterManagerTaldaren.HistoryTableAdapter = Nothing
        Me.TableAdapterManagerTaldaren.InventoryTableAdapter = Me.InventoryTableAdapter
        Me.TableAdapterManagerTaldaren.InvtImportTableAdapter = Me.InvtImportTableAdapter
        Me.TableAdapterManagerTaldaren.SalesCallTranTableAdapter = Nothing
        Me.TableAdapterManagerTaldaren.ShipToTableAdapter = Nothing
        Me.TableAdapterManagerTaldaren.UpdateOrder = AppendTools.TaldarenInventoryDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'InvtImportTableAdapter
        '
        Me.InvtImportTableAdapter.ClearBeforeFill = True
        '
        'm_LinkRebuildKeyID
        '
        Me.m_LinkRebuildKeyID.AutoSize = True
        Me.m_LinkRebuildKeyID.Location = New System.Drawing.Point(797, 101)
        Me.m_LinkRebuildKeyID.Name = "m_LinkRebuildKeyID"
        Me.m_LinkRebuildKeyID.Size = New System.Drawing.Size(75, 13)
        Me.m_LinkRebuildKeyID.TabIndex = 39
        Me.m_LinkRebuildKeyID.TabStop = True
        Me.m_LinkRebuildKeyID.Text = "Rebuild KeyID"
        '
        'InventoryBindingSourceLive
        '
        Me.InventoryBindingSourceLive.DataMember = "Inventory"
        Me.InventoryBindingSourceLive.DataSource = Me.EvmeRelInventoryDataSet
        '
        'EvmeRelInventoryDataSet
        '
        Me.EvmeRelInventoryDataSet.DataSetName = "EvmeRelInventoryDataSet"
        Me.EvmeRelInventoryDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'InventoryTableAdapterLive
        '
        Me.InventoryTableAdapterLive.ClearBeforeFill = True
        '
        'TableAdapterManagerLive
        '
        Me.TableAdapterManagerLive.AdjustTableAdapter = Nothing
        Me.TableAdapterManagerLive.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerLive.BomKitTableAdapter = Nothing
        Me.TableAdapterManagerLive.DetailsTableAdapter = Nothing
        Me.TableAdapterManagerLive.GlobalPriceTableAdapter = Nothing
        Me.TableAdapterManagerLive.InventoryTableAdapter = Me.InventoryTableAdapterLive
        Me.TableAdapterManagerLive.MasterTableAdapter = Nothing
        Me.TableAdapterManagerLive.poShipToTableAdapter = Nothing
        Me.TableAdapterManagerLive.SubInvtListTableAdapter = Nothing
        Me.TableAdapterManagerLive.UpdateOrder = AppendTools.EvmeRelInventoryDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManagerLive.VendorTableAdapter = Nothing
        '
        'ImportExCel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 611)
        Me.Controls.Add(Me.m_LinkRebuildKeyID)
        Me.Controls.Add(Me.m_CmdSourceDelete)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.InvtImportDataGridView)
        Me.Controls.Add(Me.m_VersionNo)
        Me.Controls.Add(Me.m_CmdSourceRemove)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.m_CmdImport)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.m_SourceHeader)
        Me.Controls.Add(Me.m_CmdUpdateInvt)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BillingBindingNavigator)
        Me.Controls.Add(Me.m_CmdSourceLoad)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(900, 650)
        Me.MinimumSize = New System.Drawing.Size(900, 650)
        Me.Name = "ImportExCel"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MS Excel - Import Utility"
        CType(Me.BillingBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BillingBindingNavigator.ResumeLayout(False)
        Me.BillingBindingNavigator.PerformLayout()
        CType(Me.InvtImportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaldarenInventoryDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvtImportDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryBindingSourceLive, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EvmeRelInventoryDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ShipTo3
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim CustomerIDLabel As System.Windows.Forms.Label
        Dim InvoiceLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ShipTo3))
        Me.m_CmdTargetLoad = New System.Windows.Forms.Button()
        Me.m_CmdSourceLoad = New System.Windows.Forms.Button()
        Me.CustomerDataSet = New AppendTools.CustomerDataSet()
        Me.BillingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BillingTableAdapter = New AppendTools.CustomerDataSetTableAdapters.BillingTableAdapter()
        Me.TableAdapterManager = New AppendTools.CustomerDataSetTableAdapters.TableAdapterManager()
        Me.BillingBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.ShipToBindingSourceLive = New System.Windows.Forms.BindingSource(Me.components)
        Me.WelreRioCustomerDataSet = New AppendTools.WelreRioCustomerDataSet()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdSaveAll = New System.Windows.Forms.ToolStripButton()
        Me.BillingDataGridView = New System.Windows.Forms.DataGridView()
        Me.CustomerIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TitleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FirstNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LastNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CompanyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AddressDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CityDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZIPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContactDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HomePhoneDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WorkPhoneDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FaxDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EmailDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NotesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LocStreetDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LocCityDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LocDirectionsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LastServiceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrigCostDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FollowCostDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IslandDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.InActiveDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.NoWarrantyDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.CommercialDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.MonthChrgDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BatchDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AntMailDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.RodentBaitDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.RBCostDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClusFliesDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.QuarterlyDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.AntFreqDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RodentFreqDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClustFlyFreqDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CellPhoneDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OtherfreqDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OthertextDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CMPNumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TeldeTorDataDataSet = New AppendTools.TeldeTorDataDataSet()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.m_CmdMerge = New System.Windows.Forms.Button()
        Me.m_TotalSourceCnt = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.m_TargetBefore = New System.Windows.Forms.Label()
        Me.m_TargetAfter = New System.Windows.Forms.Label()
        Me.m_NotAdded = New System.Windows.Forms.Label()
        Me.m_CmdMergeSource = New System.Windows.Forms.Button()
        Me.m_CmdSaveSource = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.m_CmdEmpty = New System.Windows.Forms.Button()
        Me.CustomersTableAdapter = New AppendTools.TeldeTorDataDataSetTableAdapters.CustomersTableAdapter()
        Me.WelreRioSystemDataSet = New AppendTools.WelreRioSystemDataSet()
        Me.ZipcodeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZipcodeTableAdapter = New AppendTools.WelreRioSystemDataSetTableAdapters.ZipcodeTableAdapter()
        Me.TableAdapterManagerSys = New AppendTools.WelreRioSystemDataSetTableAdapters.TableAdapterManager()
        Me.m_TotalZipCount = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.BillingBindingSourceLive = New System.Windows.Forms.BindingSource(Me.components)
        Me.BillingTableAdapterLive = New AppendTools.WelreRioCustomerDataSetTableAdapters.BillingTableAdapter()
        Me.TableAdapterManagerLive = New AppendTools.WelreRioCustomerDataSetTableAdapters.TableAdapterManager()
        Me.ShipToTableAdapter = New AppendTools.WelreRioCustomerDataSetTableAdapters.ShipToTableAdapter()
        Me.InvChrgsTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InvChrgsTblTableAdapter = New AppendTools.TeldeTorDataDataSetTableAdapters.InvChrgsTblTableAdapter()
        Me.TableAdapterManager1 = New AppendTools.TeldeTorDataDataSetTableAdapters.TableAdapterManager()
        Me.InvoicesTblTableAdapter = New AppendTools.TeldeTorDataDataSetTableAdapters.InvoicesTblTableAdapter()
        Me.InvoicesTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InvoicesTblDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn74 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn75 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn76 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn77 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn78 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn79 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvChrgsTblDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn94 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn95 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn96 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn97 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn98 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomerIDTextBox = New System.Windows.Forms.TextBox()
        Me.InvoiceTextBox = New System.Windows.Forms.TextBox()
        Me.LoadDataThreadAD1 = New AppendTools.LoadDataThreadAD(Me.components)
        Me.ZipcodeDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CustomerIDLabel = New System.Windows.Forms.Label()
        InvoiceLabel = New System.Windows.Forms.Label()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BillingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BillingBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BillingBindingNavigator.SuspendLayout()
        CType(Me.ShipToBindingSourceLive, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WelreRioCustomerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BillingDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TeldeTorDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WelreRioSystemDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZipcodeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BillingBindingSourceLive, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvChrgsTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoicesTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoicesTblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvChrgsTblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZipcodeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CustomerIDLabel
        '
        CustomerIDLabel.AutoSize = True
        CustomerIDLabel.Location = New System.Drawing.Point(328, 7)
        CustomerIDLabel.Name = "CustomerIDLabel"
        CustomerIDLabel.Size = New System.Drawing.Size(68, 13)
        CustomerIDLabel.TabIndex = 25
        CustomerIDLabel.Text = "Customer ID:"
        '
        'InvoiceLabel
        '
        InvoiceLabel.AutoSize = True
        InvoiceLabel.Location = New System.Drawing.Point(520, 7)
        InvoiceLabel.Name = "InvoiceLabel"
        InvoiceLabel.Size = New System.Drawing.Size(45, 13)
        InvoiceLabel.TabIndex = 27
        InvoiceLabel.Text = "Invoice:"
        '
        'm_CmdTargetLoad
        '
        Me.m_CmdTargetLoad.Location = New System.Drawing.Point(804, 486)
        Me.m_CmdTargetLoad.Name = "m_CmdTargetLoad"
        Me.m_CmdTargetLoad.Size = New System.Drawing.Size(75, 23)
        Me.m_CmdTargetLoad.TabIndex = 0
        Me.m_CmdTargetLoad.Text = "Load"
        Me.m_CmdTargetLoad.UseVisualStyleBackColor = True
        '
        'm_CmdSourceLoad
        '
        Me.m_CmdSourceLoad.Location = New System.Drawing.Point(803, 89)
        Me.m_CmdSourceLoad.Name = "m_CmdSourceLoad"
        Me.m_CmdSourceLoad.Size = New System.Drawing.Size(75, 23)
        Me.m_CmdSourceLoad.TabIndex = 1
        Me.m_CmdSourceLoad.Text = "Load"
        Me.m_CmdSourceLoad.UseVisualStyleBackColor = True
        '
        'CustomerDataSet
        '
        Me.CustomerDataSet.DataSetName = "CustomerDataSet"
        Me.CustomerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BillingBindingSource
        '
        Me.BillingBindingSource.DataMember = "Billing"
        Me.BillingBindingSource.DataSource = Me.CustomerDataSet
        '
        'BillingTableAdapter
        '
        Me.BillingTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BillingTableAdapter = Me.BillingTableAdapter
        Me.TableAdapterManager.CreditCardTableAdapter = Nothing
        Me.TableAdapterManager.DiscountTableAdapter = Nothing
        Me.TableAdapterManager.HistoryTableAdapter = Nothing
        Me.TableAdapterManager.ShipToTableAdapter = Nothing
        Me.TableAdapterManager.SysDiscTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = AppendTools.CustomerDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'BillingBindingNavigator
        '
        Me.BillingBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.BillingBindingNavigator.BindingSource = Me.ShipToBindingSourceLive
        Me.BillingBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.BillingBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.BillingBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BillingBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.CmdSaveAll})
        Me.BillingBindingNavigator.Location = New System.Drawing.Point(0, 589)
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
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'ShipToBindingSourceLive
        '
        Me.ShipToBindingSourceLive.DataMember = "ShipTo"
        Me.ShipToBindingSourceLive.DataSource = Me.WelreRioCustomerDataSet
        '
        'WelreRioCustomerDataSet
        '
        Me.WelreRioCustomerDataSet.DataSetName = "WelreRioCustomerDataSet"
        Me.WelreRioCustomerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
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
        Me.CmdSaveAll.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdSaveAll.Image = CType(resources.GetObject("CmdSaveAll.Image"), System.Drawing.Image)
        Me.CmdSaveAll.Name = "CmdSaveAll"
        Me.CmdSaveAll.Size = New System.Drawing.Size(23, 22)
        Me.CmdSaveAll.Text = "Save Data"
        '
        'BillingDataGridView
        '
        Me.BillingDataGridView.AllowUserToAddRows = False
        Me.BillingDataGridView.AutoGenerateColumns = False
        Me.BillingDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BillingDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CustomerIDDataGridViewTextBoxColumn, Me.TitleDataGridViewTextBoxColumn, Me.FirstNameDataGridViewTextBoxColumn, Me.LastNameDataGridViewTextBoxColumn, Me.CompanyDataGridViewTextBoxColumn, Me.AddressDataGridViewTextBoxColumn, Me.CityDataGridViewTextBoxColumn, Me.StateDataGridViewTextBoxColumn, Me.ZIPDataGridViewTextBoxColumn, Me.ContactDataGridViewTextBoxColumn, Me.HomePhoneDataGridViewTextBoxColumn, Me.WorkPhoneDataGridViewTextBoxColumn, Me.FaxDataGridViewTextBoxColumn, Me.EmailDataGridViewTextBoxColumn, Me.NotesDataGridViewTextBoxColumn, Me.LocStreetDataGridViewTextBoxColumn, Me.LocCityDataGridViewTextBoxColumn, Me.LocDirectionsDataGridViewTextBoxColumn, Me.LastServiceDataGridViewTextBoxColumn, Me.OrigCostDataGridViewTextBoxColumn, Me.FollowCostDataGridViewTextBoxColumn, Me.IslandDataGridViewCheckBoxColumn, Me.InActiveDataGridViewCheckBoxColumn, Me.NoWarrantyDataGridViewCheckBoxColumn, Me.CommercialDataGridViewCheckBoxColumn, Me.MonthChrgDataGridViewTextBoxColumn, Me.BatchDataGridViewTextBoxColumn, Me.AntMailDataGridViewCheckBoxColumn, Me.RodentBaitDataGridViewCheckBoxColumn, Me.RBCostDataGridViewTextBoxColumn, Me.ClusFliesDataGridViewCheckBoxColumn, Me.QuarterlyDataGridViewCheckBoxColumn, Me.AntFreqDataGridViewTextBoxColumn, Me.RodentFreqDataGridViewTextBoxColumn, Me.ClustFlyFreqDataGridViewTextBoxColumn, Me.CellPhoneDataGridViewTextBoxColumn, Me.OtherfreqDataGridViewTextBoxColumn, Me.OthertextDataGridViewTextBoxColumn, Me.SCDataGridViewTextBoxColumn, Me.CMPNumDataGridViewTextBoxColumn})
        Me.BillingDataGridView.DataSource = Me.CustomersBindingSource
        Me.BillingDataGridView.Location = New System.Drawing.Point(6, 28)
        Me.BillingDataGridView.Name = "BillingDataGridView"
        Me.BillingDataGridView.Size = New System.Drawing.Size(787, 122)
        Me.BillingDataGridView.TabIndex = 3
        '
        'CustomerIDDataGridViewTextBoxColumn
        '
        Me.CustomerIDDataGridViewTextBoxColumn.DataPropertyName = "CustomerID"
        Me.CustomerIDDataGridViewTextBoxColumn.HeaderText = "CustomerID"
        Me.CustomerIDDataGridViewTextBoxColumn.Name = "CustomerIDDataGridViewTextBoxColumn"
        '
        'TitleDataGridViewTextBoxColumn
        '
        Me.TitleDataGridViewTextBoxColumn.DataPropertyName = "Title"
        Me.TitleDataGridViewTextBoxColumn.HeaderText = "Title"
        Me.TitleDataGridViewTextBoxColumn.Name = "TitleDataGridViewTextBoxColumn"
        '
        'FirstNameDataGridViewTextBoxColumn
        '
        Me.FirstNameDataGridViewTextBoxColumn.DataPropertyName = "FirstName"
        Me.FirstNameDataGridViewTextBoxColumn.HeaderText = "FirstName"
        Me.FirstNameDataGridViewTextBoxColumn.Name = "FirstNameDataGridViewTextBoxColumn"
        '
        'LastNameDataGridViewTextBoxColumn
        '
        Me.LastNameDataGridViewTextBoxColumn.DataPropertyName = "LastName"
        Me.LastNameDataGridViewTextBoxColumn.HeaderText = "LastName"
        Me.LastNameDataGridViewTextBoxColumn.Name = "LastNameDataGridViewTextBoxColumn"
        '
        'CompanyDataGridViewTextBoxColumn
        '
        Me.CompanyDataGridViewTextBoxColumn.DataPropertyName = "Company"
        Me.CompanyDataGridViewTextBoxColumn.HeaderText = "Company"
        Me.CompanyDataGridViewTextBoxColumn.Name = "CompanyDataGridViewTextBoxColumn"
        '
        'AddressDataGridViewTextBoxColumn
        '
        Me.AddressDataGridViewTextBoxColumn.DataPropertyName = "Address"
        Me.AddressDataGridViewTextBoxColumn.HeaderText = "Address"
        Me.AddressDataGridViewTextBoxColumn.Name = "AddressDataGridViewTextBoxColumn"
        '
        'CityDataGridViewTextBoxColumn
        '
        Me.CityDataGridViewTextBoxColumn.DataPropertyName = "City"
        Me.CityDataGridViewTextBoxColumn.HeaderText = "City"
        Me.CityDataGridViewTextBoxColumn.Name = "CityDataGridViewTextBoxColumn"
        '
        'StateDataGridViewTextBoxColumn
        '
        Me.StateDataGridViewTextBoxColumn.DataPropertyName = "State"
        Me.StateDataGridViewTextBoxColumn.HeaderText = "State"
        Me.StateDataGridViewTextBoxColumn.Name = "StateDataGridViewTextBoxColumn"
        '
        'ZIPDataGridViewTextBoxColumn
        '
        Me.ZIPDataGridViewTextBoxColumn.DataPropertyName = "ZIP"
        Me.ZIPDataGridViewTextBoxColumn.HeaderText = "ZIP"
        Me.ZIPDataGridViewTextBoxColumn.Name = "ZIPDataGridViewTextBoxColumn"
        '
        'ContactDataGridViewTextBoxColumn
        '
        Me.ContactDataGridViewTextBoxColumn.DataPropertyName = "Contact"
        Me.ContactDataGridViewTextBoxColumn.HeaderText = "Contact"
        Me.ContactDataGridViewTextBoxColumn.Name = "ContactDataGridViewTextBoxColumn"
        '
        'HomePhoneDataGridViewTextBoxColumn
        '
        Me.HomePhoneDataGridViewTextBoxColumn.DataPropertyName = "HomePhone"
        Me.HomePhoneDataGridViewTextBoxColumn.HeaderText = "HomePhone"
        Me.HomePhoneDataGridViewTextBoxColumn.Name = "HomePhoneDataGridViewTextBoxColumn"
        '
        'WorkPhoneDataGridViewTextBoxColumn
        '
        Me.WorkPhoneDataGridViewTextBoxColumn.DataPropertyName = "WorkPhone"
        Me.WorkPhoneDataGridViewTextBoxColumn.HeaderText = "WorkPhone"
        Me.WorkPhoneDataGridViewTextBoxColumn.Name = "WorkPhoneDataGridViewTextBoxColumn"
        '
        'FaxDataGridViewTextBoxColumn
        '
        Me.FaxDataGridViewTextBoxColumn.DataPropertyName = "Fax"
        Me.FaxDataGridViewTextBoxColumn.HeaderText = "Fax"
        Me.FaxDataGridViewTextBoxColumn.Name = "FaxDataGridViewTextBoxColumn"
        '
        'EmailDataGridViewTextBoxColumn
        '
        Me.EmailDataGridViewTextBoxColumn.DataPropertyName = "Email"
        Me.EmailDataGridViewTextBoxColumn.HeaderText = "Email"
        Me.EmailDataGridViewTextBoxColumn.Name = "EmailDataGridViewTextBoxColumn"
        '
        'NotesDataGridViewTextBoxColumn
        '
        Me.NotesDataGridViewTextBoxColumn.DataPropertyName = "Notes"
        Me.NotesDataGridViewTextBoxColumn.HeaderText = "Notes"
        Me.NotesDataGridViewTextBoxColumn.Name = "NotesDataGridViewTextBoxColumn"
        '
        'LocStreetDataGridViewTextBoxColumn
        '
        Me.LocStreetDataGridViewTextBoxColumn.DataPropertyName = "Loc_Street"
        Me.LocStreetDataGridViewTextBoxColumn.HeaderText = "Loc_Street"
        Me.LocStreetDataGridViewTextBoxColumn.Name = "LocStreetDataGridViewTextBoxColumn"
        '
        'LocCityDataGridViewTextBoxColumn
        '
        Me.LocCityDataGridViewTextBoxColumn.DataPropertyName = "Loc_City"
        Me.LocCityDataGridViewTextBoxColumn.HeaderText = "Loc_City"
        Me.LocCityDataGridViewTextBoxColumn.Name = "LocCityDataGridViewTextBoxColumn"
        '
        'LocDirectionsDataGridViewTextBoxColumn
        '
        Me.LocDirectionsDataGridViewTextBoxColumn.DataPropertyName = "Loc_Directions"
        Me.LocDirectionsDataGridViewTextBoxColumn.HeaderText = "Loc_Directions"
        Me.LocDirectionsDataGridViewTextBoxColumn.Name = "LocDirectionsDataGridViewTextBoxColumn"
        '
        'LastServiceDataGridViewTextBoxColumn
        '
        Me.LastServiceDataGridViewTextBoxColumn.DataPropertyName = "LastService"
        Me.LastServiceDataGridViewTextBoxColumn.HeaderText = "LastService"
        Me.LastServiceDataGridViewTextBoxColumn.Name = "LastServiceDataGridViewTextBoxColumn"
        '
        'OrigCostDataGridViewTextBoxColumn
        '
        Me.OrigCostDataGridViewTextBoxColumn.DataPropertyName = "OrigCost"
        Me.OrigCostDataGridViewTextBoxColumn.HeaderText = "OrigCost"
        Me.OrigCostDataGridViewTextBoxColumn.Name = "OrigCostDataGridViewTextBoxColumn"
        '
        'FollowCostDataGridViewTextBoxColumn
        '
        Me.FollowCostDataGridViewTextBoxColumn.DataPropertyName = "FollowCost"
        Me.FollowCostDataGridViewTextBoxColumn.HeaderText = "FollowCost"
        Me.FollowCostDataGridViewTextBoxColumn.Name = "FollowCostDataGridViewTextBoxColumn"
        '
        'IslandDataGridViewCheckBoxColumn
        '
        Me.IslandDataGridViewCheckBoxColumn.DataPropertyName = "Island"
        Me.IslandDataGridViewCheckBoxColumn.HeaderText = "Island"
        Me.IslandDataGridViewCheckBoxColumn.Name = "IslandDataGridViewCheckBoxColumn"
        '
        'InActiveDataGridViewCheckBoxColumn
        '
        Me.InActiveDataGridViewCheckBoxColumn.DataPropertyName = "InActive"
        Me.InActiveDataGridViewCheckBoxColumn.HeaderText = "InActive"
        Me.InActiveDataGridViewCheckBoxColumn.Name = "InActiveDataGridViewCheckBoxColumn"
        '
        'NoWarrantyDataGridViewCheckBoxColumn
        '
        Me.NoWarrantyDataGridViewCheckBoxColumn.DataPropertyName = "NoWarranty"
        Me.NoWarrantyDataGridViewCheckBoxColumn.HeaderText = "NoWarranty"
        Me.NoWarrantyDataGridViewCheckBoxColumn.Name = "NoWarrantyDataGridViewCheckBoxColumn"
        '
        'CommercialDataGridViewCheckBoxColumn
        '
        Me.CommercialDataGridViewCheckBoxColumn.DataPropertyName = "Commercial"
        Me.CommercialDataGridViewCheckBoxColumn.HeaderText = "Commercial"
        Me.CommercialDataGridViewCheckBoxColumn.Name = "CommercialDataGridViewCheckBoxColumn"
        '
        'MonthChrgDataGridViewTextBoxColumn
        '
        Me.MonthChrgDataGridViewTextBoxColumn.DataPropertyName = "MonthChrg"
        Me.MonthChrgDataGridViewTextBoxColumn.HeaderText = "MonthChrg"
        Me.MonthChrgDataGridViewTextBoxColumn.Name = "MonthChrgDataGridViewTextBoxColumn"
        '
        'BatchDataGridViewTextBoxColumn
        '
        Me.BatchDataGridViewTextBoxColumn.DataPropertyName = "Batch"
        Me.BatchDataGridViewTextBoxColumn.HeaderText = "Batch"
        Me.BatchDataGridViewTextBoxColumn.Name = "BatchDataGridViewTextBoxColumn"
        '
        'AntMailDataGridViewCheckBoxColumn
        '
        Me.AntMailDataGridViewCheckBoxColumn.DataPropertyName = "Ant_Mail"
        Me.AntMailDataGridViewCheckBoxColumn.HeaderText = "Ant_Mail"
        Me.AntMailDataGridViewCheckBoxColumn.Name = "AntMailDataGridViewCheckBoxColumn"
        '
        'RodentBaitDataGridViewCheckBoxColumn
        '
        Me.RodentBaitDataGridViewCheckBoxColumn.DataPropertyName = "Rodent_Bait"
        Me.RodentBaitDataGridViewCheckBoxColumn.HeaderText = "Rodent_Bait"
        Me.RodentBaitDataGridViewCheckBoxColumn.Name = "RodentBaitDataGridViewCheckBoxColumn"
        '
        'RBCostDataGridViewTextBoxColumn
        '
        Me.RBCostDataGridViewTextBoxColumn.DataPropertyName = "RB_Cost"
        Me.RBCostDataGridViewTextBoxColumn.HeaderText = "RB_Cost"
        Me.RBCostDataGridViewTextBoxColumn.Name = "RBCostDataGridViewTextBoxColumn"
        '
        'ClusFliesDataGridViewCheckBoxColumn
        '
        Me.ClusFliesDataGridViewCheckBoxColumn.DataPropertyName = "Clus_Flies"
        Me.ClusFliesDataGridViewCheckBoxColumn.HeaderText = "Clus_Flies"
        Me.ClusFliesDataGridViewCheckBoxColumn.Name = "ClusFliesDataGridViewCheckBoxColumn"
        '
        'QuarterlyDataGridViewCheckBoxColumn
        '
        Me.QuarterlyDataGridViewCheckBoxColumn.DataPropertyName = "Quarterly"
        Me.QuarterlyDataGridViewCheckBoxColumn.HeaderText = "Quarterly"
        Me.QuarterlyDataGridViewCheckBoxColumn.Name = "QuarterlyDataGridViewCheckBoxColumn"
        '
        'AntFreqDataGridViewTextBoxColumn
        '
        Me.AntFreqDataGridViewTextBoxColumn.DataPropertyName = "Ant_Freq"
        Me.AntFreqDataGridViewTextBoxColumn.HeaderText = "Ant_Freq"
        Me.AntFreqDataGridViewTextBoxColumn.Name = "AntFreqDataGridViewTextBoxColumn"
        '
        'RodentFreqDataGridViewTextBoxColumn
        '
        Me.RodentFreqDataGridViewTextBoxColumn.DataPropertyName = "Rodent_Freq"
        Me.RodentFreqDataGridViewTextBoxColumn.HeaderText = "Rodent_Freq"
        Me.RodentFreqDataGridViewTextBoxColumn.Name = "RodentFreqDataGridViewTextBoxColumn"
        '
        'ClustFlyFreqDataGridViewTextBoxColumn
        '
        Me.ClustFlyFreqDataGridViewTextBoxColumn.DataPropertyName = "ClustFly_Freq"
        Me.ClustFlyFreqDataGridViewTextBoxColumn.HeaderText = "ClustFly_Freq"
        Me.ClustFlyFreqDataGridViewTextBoxColumn.Name = "ClustFlyFreqDataGridViewTextBoxColumn"
        '
        'CellPhoneDataGridViewTextBoxColumn
        '
        Me.CellPhoneDataGridViewTextBoxColumn.DataPropertyName = "Cell_Phone"
        Me.CellPhoneDataGridViewTextBoxColumn.HeaderText = "Cell_Phone"
        Me.CellPhoneDataGridViewTextBoxColumn.Name = "CellPhoneDataGridViewTextBoxColumn"
        '
        'OtherfreqDataGridViewTextBoxColumn
        '
        Me.OtherfreqDataGridViewTextBoxColumn.DataPropertyName = "other_freq"
        Me.OtherfreqDataGridViewTextBoxColumn.HeaderText = "other_freq"
        Me.OtherfreqDataGridViewTextBoxColumn.Name = "OtherfreqDataGridViewTextBoxColumn"
        '
        'OthertextDataGridViewTextBoxColumn
        '
        Me.OthertextDataGridViewTextBoxColumn.DataPropertyName = "othertext"
        Me.OthertextDataGridViewTextBoxColumn.HeaderText = "othertext"
        Me.OthertextDataGridViewTextBoxColumn.Name = "OthertextDataGridViewTextBoxColumn"
        '
        'SCDataGridViewTextBoxColumn
        '
        Me.SCDataGridViewTextBoxColumn.DataPropertyName = "SC"
        Me.SCDataGridViewTextBoxColumn.HeaderText = "SC"
        Me.SCDataGridViewTextBoxColumn.Name = "SCDataGridViewTextBoxColumn"
        '
        'CMPNumDataGridViewTextBoxColumn
        '
        Me.CMPNumDataGridViewTextBoxColumn.DataPropertyName = "CMPNum"
        Me.CMPNumDataGridViewTextBoxColumn.HeaderText = "CMPNum"
        Me.CMPNumDataGridViewTextBoxColumn.Name = "CMPNumDataGridViewTextBoxColumn"
        '
        'CustomersBindingSource
        '
        Me.CustomersBindingSource.DataMember = "Customers"
        Me.CustomersBindingSource.DataSource = Me.TeldeTorDataDataSet
        '
        'TeldeTorDataDataSet
        '
        Me.TeldeTorDataDataSet.DataSetName = "TeldeTorDataDataSet"
        Me.TeldeTorDataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(118, 17)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Source Data...."
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(2, 343)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(880, 5)
        Me.Label2.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(7, 359)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(196, 17)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Target Data... (Live Data)"
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(2, 520)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(880, 5)
        Me.Label4.TabIndex = 8
        '
        'm_CmdMerge
        '
        Me.m_CmdMerge.Location = New System.Drawing.Point(803, 549)
        Me.m_CmdMerge.Name = "m_CmdMerge"
        Me.m_CmdMerge.Size = New System.Drawing.Size(75, 23)
        Me.m_CmdMerge.TabIndex = 9
        Me.m_CmdMerge.Text = "Merge"
        Me.m_CmdMerge.UseVisualStyleBackColor = True
        '
        'm_TotalSourceCnt
        '
        Me.m_TotalSourceCnt.AutoSize = True
        Me.m_TotalSourceCnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_TotalSourceCnt.Location = New System.Drawing.Point(808, 127)
        Me.m_TotalSourceCnt.Name = "m_TotalSourceCnt"
        Me.m_TotalSourceCnt.Size = New System.Drawing.Size(51, 15)
        Me.m_TotalSourceCnt.TabIndex = 10
        Me.m_TotalSourceCnt.Text = "Label5"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(26, 532)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 15)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Billing"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(144, 532)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 15)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Target After:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(275, 532)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(66, 15)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Difference:"
        '
        'm_TargetBefore
        '
        Me.m_TargetBefore.AutoSize = True
        Me.m_TargetBefore.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_TargetBefore.Location = New System.Drawing.Point(22, 558)
        Me.m_TargetBefore.Name = "m_TargetBefore"
        Me.m_TargetBefore.Size = New System.Drawing.Size(51, 15)
        Me.m_TargetBefore.TabIndex = 14
        Me.m_TargetBefore.Text = "Label5"
        '
        'm_TargetAfter
        '
        Me.m_TargetAfter.AutoSize = True
        Me.m_TargetAfter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_TargetAfter.Location = New System.Drawing.Point(150, 558)
        Me.m_TargetAfter.Name = "m_TargetAfter"
        Me.m_TargetAfter.Size = New System.Drawing.Size(51, 15)
        Me.m_TargetAfter.TabIndex = 15
        Me.m_TargetAfter.Text = "Label5"
        '
        'm_NotAdded
        '
        Me.m_NotAdded.AutoSize = True
        Me.m_NotAdded.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_NotAdded.Location = New System.Drawing.Point(281, 558)
        Me.m_NotAdded.Name = "m_NotAdded"
        Me.m_NotAdded.Size = New System.Drawing.Size(51, 15)
        Me.m_NotAdded.TabIndex = 16
        Me.m_NotAdded.Text = "Label5"
        '
        'm_CmdMergeSource
        '
        Me.m_CmdMergeSource.Location = New System.Drawing.Point(804, 456)
        Me.m_CmdMergeSource.Name = "m_CmdMergeSource"
        Me.m_CmdMergeSource.Size = New System.Drawing.Size(75, 23)
        Me.m_CmdMergeSource.TabIndex = 17
        Me.m_CmdMergeSource.Text = "Build Zip"
        Me.m_CmdMergeSource.UseVisualStyleBackColor = True
        '
        'm_CmdSaveSource
        '
        Me.m_CmdSaveSource.Location = New System.Drawing.Point(805, 351)
        Me.m_CmdSaveSource.Name = "m_CmdSaveSource"
        Me.m_CmdSaveSource.Size = New System.Drawing.Size(75, 23)
        Me.m_CmdSaveSource.TabIndex = 18
        Me.m_CmdSaveSource.Text = "Save"
        Me.m_CmdSaveSource.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(404, 531)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(179, 30)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "Merge Bottom for Live Update..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Merge Top for Sourc" & _
    "e Update..."
        '
        'm_CmdEmpty
        '
        Me.m_CmdEmpty.Location = New System.Drawing.Point(805, 28)
        Me.m_CmdEmpty.Name = "m_CmdEmpty"
        Me.m_CmdEmpty.Size = New System.Drawing.Size(75, 23)
        Me.m_CmdEmpty.TabIndex = 21
        Me.m_CmdEmpty.Text = "Empty"
        Me.m_CmdEmpty.UseVisualStyleBackColor = True
        '
        'CustomersTableAdapter
        '
        Me.CustomersTableAdapter.ClearBeforeFill = True
        '
        'WelreRioSystemDataSet
        '
        Me.WelreRioSystemDataSet.DataSetName = "WelreRioSystemDataSet"
        Me.WelreRioSystemDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ZipcodeBindingSource
        '
        Me.ZipcodeBindingSource.DataMember = "Zipcode"
        Me.ZipcodeBindingSource.DataSource = Me.WelreRioSystemDataSet
        '
        'ZipcodeTableAdapter
        '
        Me.ZipcodeTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManagerSys
        '
        Me.TableAdapterManagerSys.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerSys.UpdateOrder = AppendTools.WelreRioSystemDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManagerSys.ZipcodeTableAdapter = Me.ZipcodeTableAdapter
        '
        'm_TotalZipCount
        '
        Me.m_TotalZipCount.AutoSize = True
        Me.m_TotalZipCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_TotalZipCount.Location = New System.Drawing.Point(810, 406)
        Me.m_TotalZipCount.Name = "m_TotalZipCount"
        Me.m_TotalZipCount.Size = New System.Drawing.Size(51, 15)
        Me.m_TotalZipCount.TabIndex = 23
        Me.m_TotalZipCount.Text = "Label5"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(810, 384)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(53, 15)
        Me.Label10.TabIndex = 22
        Me.Label10.Text = "ZipCode"
        '
        'BillingBindingSourceLive
        '
        Me.BillingBindingSourceLive.DataMember = "Billing"
        Me.BillingBindingSourceLive.DataSource = Me.WelreRioCustomerDataSet
        '
        'BillingTableAdapterLive
        '
        Me.BillingTableAdapterLive.ClearBeforeFill = True
        '
        'TableAdapterManagerLive
        '
        Me.TableAdapterManagerLive.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerLive.BillingTableAdapter = Me.BillingTableAdapterLive
        Me.TableAdapterManagerLive.CreditCardTableAdapter = Nothing
        Me.TableAdapterManagerLive.DiscountTableAdapter = Nothing
        Me.TableAdapterManagerLive.HistoryTableAdapter = Nothing
        Me.TableAdapterManagerLive.ShipToTableAdapter = Me.ShipToTableAdapter
        Me.TableAdapterManagerLive.SysDiscTableAdapter = Nothing
        Me.TableAdapterManagerLive.UpdateOrder = AppendTools.WelreRioCustomerDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ShipToTableAdapter
        '
        Me.ShipToTableAdapter.ClearBeforeFill = True
        '
        'InvChrgsTblBindingSource
        '
        Me.InvChrgsTblBindingSource.DataMember = "InvChrgsTbl"
        Me.InvChrgsTblBindingSource.DataSource = Me.TeldeTorDataDataSet
        '
        'InvChrgsTblTableAdapter
        '
        Me.InvChrgsTblTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.CustomersTableAdapter = Me.CustomersTableAdapter
        Me.TableAdapterManager1.InvChrgsTblTableAdapter = Me.InvChrgsTblTableAdapter
        Me.TableAdapterManager1.InvoicesTblTableAdapter = Me.InvoicesTblTableAdapter
        Me.TableAdapterManager1.UpdateOrder = AppendTools.TeldeTorDataDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'InvoicesTblTableAdapter
        '
        Me.InvoicesTblTableAdapter.ClearBeforeFill = True
        '
        'InvoicesTblBindingSource
        '
        Me.InvoicesTblBindingSource.DataMember = "InvoicesTbl"
        Me.InvoicesTblBindingSource.DataSource = Me.TeldeTorDataDataSet
        '
        'InvoicesTblDataGridView
        '
        Me.InvoicesTblDataGridView.AllowUserToAddRows = False
        Me.InvoicesTblDataGridView.AutoGenerateColumns = False
        Me.InvoicesTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.InvoicesTblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn74, Me.DataGridViewTextBoxColumn75, Me.DataGridViewTextBoxColumn76, Me.DataGridViewTextBoxColumn77, Me.DataGridViewTextBoxColumn78, Me.DataGridViewTextBoxColumn79})
        Me.InvoicesTblDataGridView.DataSource = Me.InvoicesTblBindingSource
        Me.InvoicesTblDataGridView.Location = New System.Drawing.Point(8, 159)
        Me.InvoicesTblDataGridView.Name = "InvoicesTblDataGridView"
        Me.InvoicesTblDataGridView.RowHeadersWidth = 20
        Me.InvoicesTblDataGridView.Size = New System.Drawing.Size(440, 178)
        Me.InvoicesTblDataGridView.TabIndex = 23
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.DataPropertyName = "Invoice"
        Me.DataGridViewTextBoxColumn74.HeaderText = "Invoice"
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        Me.DataGridViewTextBoxColumn74.Width = 70
        '
        'DataGridViewTextBoxColumn75
        '
        Me.DataGridViewTextBoxColumn75.DataPropertyName = "CustomerID"
        Me.DataGridViewTextBoxColumn75.HeaderText = "CustID"
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        Me.DataGridViewTextBoxColumn75.Width = 60
        '
        'DataGridViewTextBoxColumn76
        '
        Me.DataGridViewTextBoxColumn76.DataPropertyName = "InvDate"
        Me.DataGridViewTextBoxColumn76.HeaderText = "InvDate"
        Me.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
        Me.DataGridViewTextBoxColumn76.Width = 70
        '
        'DataGridViewTextBoxColumn77
        '
        Me.DataGridViewTextBoxColumn77.DataPropertyName = "DueDate"
        Me.DataGridViewTextBoxColumn77.HeaderText = "DueDate"
        Me.DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77"
        Me.DataGridViewTextBoxColumn77.Visible = False
        '
        'DataGridViewTextBoxColumn78
        '
        Me.DataGridViewTextBoxColumn78.DataPropertyName = "Start"
        Me.DataGridViewTextBoxColumn78.HeaderText = "Start"
        Me.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        '
        'DataGridViewTextBoxColumn79
        '
        Me.DataGridViewTextBoxColumn79.DataPropertyName = "Finish"
        Me.DataGridViewTextBoxColumn79.HeaderText = "Finish"
        Me.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
        '
        'InvChrgsTblDataGridView
        '
        Me.InvChrgsTblDataGridView.AllowUserToAddRows = False
        Me.InvChrgsTblDataGridView.AutoGenerateColumns = False
        Me.InvChrgsTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.InvChrgsTblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn94, Me.DataGridViewTextBoxColumn95, Me.DataGridViewTextBoxColumn96, Me.DataGridViewTextBoxColumn97, Me.DataGridViewTextBoxColumn98})
        Me.InvChrgsTblDataGridView.DataSource = Me.InvChrgsTblBindingSource
        Me.InvChrgsTblDataGridView.Location = New System.Drawing.Point(456, 159)
        Me.InvChrgsTblDataGridView.Name = "InvChrgsTblDataGridView"
        Me.InvChrgsTblDataGridView.RowHeadersWidth = 20
        Me.InvChrgsTblDataGridView.Size = New System.Drawing.Size(338, 177)
        Me.InvChrgsTblDataGridView.TabIndex = 24
        '
        'DataGridViewTextBoxColumn94
        '
        Me.DataGridViewTextBoxColumn94.DataPropertyName = "InvChrgID"
        Me.DataGridViewTextBoxColumn94.HeaderText = "InvChrgID"
        Me.DataGridViewTextBoxColumn94.Name = "DataGridViewTextBoxColumn94"
        Me.DataGridViewTextBoxColumn94.Visible = False
        '
        'DataGridViewTextBoxColumn95
        '
        Me.DataGridViewTextBoxColumn95.DataPropertyName = "Invoice"
        Me.DataGridViewTextBoxColumn95.HeaderText = "Invoice"
        Me.DataGridViewTextBoxColumn95.Name = "DataGridViewTextBoxColumn95"
        '
        'DataGridViewTextBoxColumn96
        '
        Me.DataGridViewTextBoxColumn96.DataPropertyName = "Units"
        Me.DataGridViewTextBoxColumn96.HeaderText = "Units"
        Me.DataGridViewTextBoxColumn96.Name = "DataGridViewTextBoxColumn96"
        Me.DataGridViewTextBoxColumn96.Visible = False
        '
        'DataGridViewTextBoxColumn97
        '
        Me.DataGridViewTextBoxColumn97.DataPropertyName = "ServiceID"
        Me.DataGridViewTextBoxColumn97.HeaderText = "ServiceID"
        Me.DataGridViewTextBoxColumn97.Name = "DataGridViewTextBoxColumn97"
        '
        'DataGridViewTextBoxColumn98
        '
        Me.DataGridViewTextBoxColumn98.DataPropertyName = "Price"
        Me.DataGridViewTextBoxColumn98.HeaderText = "Price"
        Me.DataGridViewTextBoxColumn98.Name = "DataGridViewTextBoxColumn98"
        '
        'CustomerIDTextBox
        '
        Me.CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "CustomerID", True))
        Me.CustomerIDTextBox.Location = New System.Drawing.Point(402, 4)
        Me.CustomerIDTextBox.Name = "CustomerIDTextBox"
        Me.CustomerIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CustomerIDTextBox.TabIndex = 26
        Me.CustomerIDTextBox.TabStop = False
        '
        'InvoiceTextBox
        '
        Me.InvoiceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoicesTblBindingSource, "Invoice", True))
        Me.InvoiceTextBox.Location = New System.Drawing.Point(571, 4)
        Me.InvoiceTextBox.Name = "InvoiceTextBox"
        Me.InvoiceTextBox.Size = New System.Drawing.Size(100, 20)
        Me.InvoiceTextBox.TabIndex = 28
        Me.InvoiceTextBox.TabStop = False
        '
        'LoadDataThreadAD1
        '
        '
        'ZipcodeDataGridView
        '
        Me.ZipcodeDataGridView.AllowUserToAddRows = False
        Me.ZipcodeDataGridView.AutoGenerateColumns = False
        Me.ZipcodeDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ZipcodeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8})
        Me.ZipcodeDataGridView.DataSource = Me.ZipcodeBindingSource
        Me.ZipcodeDataGridView.Location = New System.Drawing.Point(22, 384)
        Me.ZipcodeDataGridView.Name = "ZipcodeDataGridView"
        Me.ZipcodeDataGridView.Size = New System.Drawing.Size(776, 135)
        Me.ZipcodeDataGridView.TabIndex = 28
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "c_zipcode"
        Me.DataGridViewTextBoxColumn1.HeaderText = "c_zipcode"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "c_city"
        Me.DataGridViewTextBoxColumn2.HeaderText = "c_city"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "c_county"
        Me.DataGridViewTextBoxColumn3.HeaderText = "c_county"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "c_state"
        Me.DataGridViewTextBoxColumn4.HeaderText = "c_state"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "c_active"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "c_active"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "c_terrcode"
        Me.DataGridViewTextBoxColumn5.HeaderText = "c_terrcode"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "c_taxcode"
        Me.DataGridViewTextBoxColumn6.HeaderText = "c_taxcode"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "c_dteupdated"
        Me.DataGridViewTextBoxColumn7.HeaderText = "c_dteupdated"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "c_subcity"
        Me.DataGridViewTextBoxColumn8.HeaderText = "c_subcity"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'ShipTo3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 614)
        Me.Controls.Add(Me.ZipcodeDataGridView)
        Me.Controls.Add(InvoiceLabel)
        Me.Controls.Add(Me.InvoiceTextBox)
        Me.Controls.Add(CustomerIDLabel)
        Me.Controls.Add(Me.CustomerIDTextBox)
        Me.Controls.Add(Me.InvChrgsTblDataGridView)
        Me.Controls.Add(Me.InvoicesTblDataGridView)
        Me.Controls.Add(Me.m_TotalZipCount)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.m_CmdEmpty)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.m_CmdSaveSource)
        Me.Controls.Add(Me.m_CmdMergeSource)
        Me.Controls.Add(Me.m_NotAdded)
        Me.Controls.Add(Me.m_TargetAfter)
        Me.Controls.Add(Me.m_TargetBefore)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.m_TotalSourceCnt)
        Me.Controls.Add(Me.m_CmdMerge)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BillingDataGridView)
        Me.Controls.Add(Me.BillingBindingNavigator)
        Me.Controls.Add(Me.m_CmdSourceLoad)
        Me.Controls.Add(Me.m_CmdTargetLoad)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(900, 650)
        Me.MinimumSize = New System.Drawing.Size(900, 650)
        Me.Name = "ShipTo3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Merge Service Table"
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BillingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BillingBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BillingBindingNavigator.ResumeLayout(False)
        Me.BillingBindingNavigator.PerformLayout()
        CType(Me.ShipToBindingSourceLive, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WelreRioCustomerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BillingDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TeldeTorDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WelreRioSystemDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZipcodeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BillingBindingSourceLive, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvChrgsTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoicesTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoicesTblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvChrgsTblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZipcodeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents m_CmdTargetLoad As Button
    Friend WithEvents m_CmdSourceLoad As Button
    Friend WithEvents CustomerDataSet As CustomerDataSet
    Friend WithEvents BillingBindingSource As BindingSource
    Friend WithEvents BillingTableAdapter As CustomerDataSetTableAdapters.BillingTableAdapter
    Friend WithEvents TableAdapterManager As CustomerDataSetTableAdapters.TableAdapterManager
    Friend WithEvents BillingBindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
    Friend WithEvents CmdSaveAll As ToolStripButton
    Friend WithEvents BillingDataGridView As DataGridView
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents WelreRioCustomerDataSet As WelreRioCustomerDataSet
    Friend WithEvents BillingBindingSourceLive As BindingSource
    Friend WithEvents BillingTableAdapterLive As WelreRioCustomerDataSetTableAdapters.BillingTableAdapter
    Friend WithEvents TableAdapterManagerLive As WelreRioCustomerDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents LoadDataThreadAD1 As LoadDataThreadAD
    Friend WithEvents m_CmdMerge As Button
    Friend WithEvents m_TotalSourceCnt As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents m_TargetBefore As Label
    Friend WithEvents m_TargetAfter As Label
    Friend WithEvents m_NotAdded As Label
    Friend WithEvents m_CmdMergeSource As Button
    Friend WithEvents m_CmdSaveSource As Button
    Friend WithEvents Label8 As Label
    Friend WithEvents m_CmdEmpty As Button
    Friend WithEvents TeldeTorDataDataSet As TeldeTorDataDataSet
    Friend WithEvents CustomersBindingSource As BindingSource
    Friend WithEvents CustomersTableAdapter As TeldeTorDataDataSetTableAdapters.CustomersTableAdapter
    Friend WithEvents CustomerIDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TitleDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents FirstNameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents LastNameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CompanyDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents AddressDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CityDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents StateDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ZIPDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ContactDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents HomePhoneDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents WorkPhoneDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents FaxDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents EmailDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents NotesDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents LocStreetDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents LocCityDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents LocDirectionsDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents LastServiceDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents OrigCostDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents FollowCostDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents IslandDataGridViewCheckBoxColumn As DataGridViewCheckBoxColumn
    Friend WithEvents InActiveDataGridViewCheckBoxColumn As DataGridViewCheckBoxColumn
    Friend WithEvents NoWarrantyDataGridViewCheckBoxColumn As DataGridViewCheckBoxColumn
    Friend WithEvents CommercialDataGridViewCheckBoxColumn As DataGridViewCheckBoxColumn
    Friend WithEvents MonthChrgDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents BatchDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents AntMailDataGridViewCheckBoxColumn As DataGridViewCheckBoxColumn
    Friend WithEvents RodentBaitDataGridViewCheckBoxColumn As DataGridViewCheckBoxColumn
    Friend WithEvents RBCostDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ClusFliesDataGridViewCheckBoxColumn As DataGridViewCheckBoxColumn
    Friend WithEvents QuarterlyDataGridViewCheckBoxColumn As DataGridViewCheckBoxColumn
    Friend WithEvents AntFreqDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents RodentFreqDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ClustFlyFreqDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CellPhoneDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents OtherfreqDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents OthertextDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents SCDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CMPNumDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents WelreRioSystemDataSet As WelreRioSystemDataSet
    Friend WithEvents ZipcodeBindingSource As BindingSource
    Friend WithEvents ZipcodeTableAdapter As WelreRioSystemDataSetTableAdapters.ZipcodeTableAdapter
    Friend WithEvents TableAdapterManagerSys As WelreRioSystemDataSetTableAdapters.TableAdapterManager
    Friend WithEvents m_TotalZipCount As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents ShipToBindingSourceLive As BindingSource
    Friend WithEvents ShipToTableAdapter As WelreRioCustomerDataSetTableAdapters.ShipToTableAdapter
    Friend WithEvents InvChrgsTblBindingSource As BindingSource
    Friend WithEvents InvChrgsTblTableAdapter As TeldeTorDataDataSetTableAdapters.InvChrgsTblTableAdapter
    Friend WithEvents TableAdapterManager1 As TeldeTorDataDataSetTableAdapters.TableAdapterManager
    Friend WithEvents InvoicesTblTableAdapter As TeldeTorDataDataSetTableAdapters.InvoicesTblTableAdapter
    Friend WithEvents InvoicesTblBindingSource As BindingSource
    Friend WithEvents InvoicesTblDataGridView As DataGridView
    Friend WithEvents InvChrgsTblDataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn74 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn75 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn76 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn77 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn78 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn79 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn94 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn95 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn96 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn97 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn98 As DataGridViewTextBoxColumn
    Friend WithEvents CustomerIDTextBox As TextBox
    Friend WithEvents InvoiceTextBox As TextBox
    Friend WithEvents ZipcodeDataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
End Class

Partial Class ShipTo2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ShipTo2))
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
        Me.m_TotRecurringCnt = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.m_CmdEmpty = New System.Windows.Forms.Button()
        Me.CustomersTableAdapter = New AppendTools.TeldeTorDataDataSetTableAdapters.CustomersTableAdapter()
        Me.WelreRioSystemDataSet = New AppendTools.WelreRioSystemDataSet()
        Me.ZipcodeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZipcodeTableAdapter = New AppendTools.WelreRioSystemDataSetTableAdapters.ZipcodeTableAdapter()
        Me.TableAdapterManagerSys = New AppendTools.WelreRioSystemDataSetTableAdapters.TableAdapterManager()
        Me.ShipToDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn3 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn4 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn5 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn6 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn7 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn8 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn9 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn10 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn11 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn12 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn13 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn14 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn29 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn67 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn30 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn31 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn32 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn33 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn34 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn35 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn36 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn37 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn38 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn39 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn40 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn41 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn68 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn69 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn70 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn71 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn72 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn73 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BillingBindingSourceLive = New System.Windows.Forms.BindingSource(Me.components)
        Me.BillingTableAdapterLive = New AppendTools.WelreRioCustomerDataSetTableAdapters.BillingTableAdapter()
        Me.TableAdapterManagerLive = New AppendTools.WelreRioCustomerDataSetTableAdapters.TableAdapterManager()
        Me.ShipToTableAdapter = New AppendTools.WelreRioCustomerDataSetTableAdapters.ShipToTableAdapter()
        Me.LoadDataThreadAD1 = New AppendTools.LoadDataThreadAD(Me.components)
        Me.InvChrgsTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InvChrgsTblTableAdapter = New AppendTools.TeldeTorDataDataSetTableAdapters.InvChrgsTblTableAdapter()
        Me.TableAdapterManager1 = New AppendTools.TeldeTorDataDataSetTableAdapters.TableAdapterManager()
        Me.InvoicesTblTableAdapter = New AppendTools.TeldeTorDataDataSetTableAdapters.InvoicesTblTableAdapter()
        Me.InvoicesTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_CmdBuildSrv = New System.Windows.Forms.Button()
        Me.m_TotRecurAntCnt = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.m_RunCnt = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.m_TotRecurAntsCnt = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.m_TotRecurRodentCnt = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.m_TotRecurCommPestCnt = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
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
        CType(Me.ShipToDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BillingBindingSourceLive, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvChrgsTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoicesTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.m_CmdSourceLoad.Location = New System.Drawing.Point(803, 181)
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
        Me.TableAdapterManager.BillingTableAdapter = Nothing
        Me.TableAdapterManager.Connection = Nothing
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
        Me.BillingDataGridView.Size = New System.Drawing.Size(787, 220)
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
        Me.Label2.Location = New System.Drawing.Point(2, 258)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(880, 5)
        Me.Label2.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(7, 269)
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
        Me.m_TotalSourceCnt.Location = New System.Drawing.Point(808, 219)
        Me.m_TotalSourceCnt.Name = "m_TotalSourceCnt"
        Me.m_TotalSourceCnt.Size = New System.Drawing.Size(51, 15)
        Me.m_TotalSourceCnt.TabIndex = 10
        Me.m_TotalSourceCnt.Text = "Label5"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(817, 36)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 15)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Zip Add"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(10, 533)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 15)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Target After:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(109, 533)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(60, 15)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Tot Recur"
        '
        'm_TargetBefore
        '
        Me.m_TargetBefore.AutoSize = True
        Me.m_TargetBefore.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_TargetBefore.Location = New System.Drawing.Point(813, 62)
        Me.m_TargetBefore.Name = "m_TargetBefore"
        Me.m_TargetBefore.Size = New System.Drawing.Size(51, 15)
        Me.m_TargetBefore.TabIndex = 14
        Me.m_TargetBefore.Text = "Label5"
        '
        'm_TargetAfter
        '
        Me.m_TargetAfter.AutoSize = True
        Me.m_TargetAfter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_TargetAfter.Location = New System.Drawing.Point(16, 556)
        Me.m_TargetAfter.Name = "m_TargetAfter"
        Me.m_TargetAfter.Size = New System.Drawing.Size(51, 15)
        Me.m_TargetAfter.TabIndex = 15
        Me.m_TargetAfter.Text = "Label5"
        '
        'm_TotRecurringCnt
        '
        Me.m_TotRecurringCnt.AutoSize = True
        Me.m_TotRecurringCnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_TotRecurringCnt.Location = New System.Drawing.Point(112, 556)
        Me.m_TotRecurringCnt.Name = "m_TotRecurringCnt"
        Me.m_TotRecurringCnt.Size = New System.Drawing.Size(51, 15)
        Me.m_TotRecurringCnt.TabIndex = 16
        Me.m_TotRecurringCnt.Text = "Label5"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(528, 531)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(179, 30)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "Merge Bottom for Live Update..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Merge Top for Source Update..."
        '
        'm_CmdEmpty
        '
        Me.m_CmdEmpty.Location = New System.Drawing.Point(805, 296)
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
        'ShipToDataGridView
        '
        Me.ShipToDataGridView.AllowUserToAddRows = False
        Me.ShipToDataGridView.AutoGenerateColumns = False
        Me.ShipToDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ShipToDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewTextBoxColumn54, Me.DataGridViewCheckBoxColumn3, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewCheckBoxColumn4, Me.DataGridViewCheckBoxColumn5, Me.DataGridViewCheckBoxColumn6, Me.DataGridViewCheckBoxColumn7, Me.DataGridViewCheckBoxColumn8, Me.DataGridViewCheckBoxColumn9, Me.DataGridViewCheckBoxColumn10, Me.DataGridViewCheckBoxColumn11, Me.DataGridViewCheckBoxColumn12, Me.DataGridViewCheckBoxColumn13, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61, Me.DataGridViewCheckBoxColumn14, Me.DataGridViewCheckBoxColumn29, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn63, Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65, Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn67, Me.DataGridViewCheckBoxColumn30, Me.DataGridViewCheckBoxColumn31, Me.DataGridViewCheckBoxColumn32, Me.DataGridViewCheckBoxColumn33, Me.DataGridViewCheckBoxColumn34, Me.DataGridViewCheckBoxColumn35, Me.DataGridViewCheckBoxColumn36, Me.DataGridViewCheckBoxColumn37, Me.DataGridViewCheckBoxColumn38, Me.DataGridViewCheckBoxColumn39, Me.DataGridViewCheckBoxColumn40, Me.DataGridViewCheckBoxColumn41, Me.DataGridViewTextBoxColumn68, Me.DataGridViewTextBoxColumn69, Me.DataGridViewTextBoxColumn70, Me.DataGridViewTextBoxColumn71, Me.DataGridViewTextBoxColumn72, Me.DataGridViewTextBoxColumn73})
        Me.ShipToDataGridView.DataSource = Me.ShipToBindingSourceLive
        Me.ShipToDataGridView.Location = New System.Drawing.Point(9, 292)
        Me.ShipToDataGridView.Name = "ShipToDataGridView"
        Me.ShipToDataGridView.Size = New System.Drawing.Size(786, 225)
        Me.ShipToDataGridView.TabIndex = 23
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "c_shipno"
        Me.DataGridViewTextBoxColumn1.HeaderText = "c_shipno"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "c_custno"
        Me.DataGridViewTextBoxColumn2.HeaderText = "c_custno"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "c_company"
        Me.DataGridViewTextBoxColumn3.HeaderText = "c_company"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "c_addr1"
        Me.DataGridViewTextBoxColumn4.HeaderText = "c_addr1"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "c_addr2"
        Me.DataGridViewTextBoxColumn5.HeaderText = "c_addr2"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "c_addr3"
        Me.DataGridViewTextBoxColumn6.HeaderText = "c_addr3"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "c_addr4"
        Me.DataGridViewTextBoxColumn7.HeaderText = "c_addr4"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "c_city"
        Me.DataGridViewTextBoxColumn8.HeaderText = "c_city"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "c_state"
        Me.DataGridViewTextBoxColumn9.HeaderText = "c_state"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "c_zip"
        Me.DataGridViewTextBoxColumn10.HeaderText = "c_zip"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "c_contact"
        Me.DataGridViewTextBoxColumn11.HeaderText = "c_contact"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "c_locphone"
        Me.DataGridViewTextBoxColumn12.HeaderText = "c_locphone"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "c_tolphone"
        Me.DataGridViewTextBoxColumn13.HeaderText = "c_tolphone"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "c_locfaxphone"
        Me.DataGridViewTextBoxColumn14.HeaderText = "c_locfaxphone"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "c_mobilephone"
        Me.DataGridViewTextBoxColumn15.HeaderText = "c_mobilephone"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "c_website"
        Me.DataGridViewTextBoxColumn16.HeaderText = "c_website"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "c_email"
        Me.DataGridViewTextBoxColumn17.HeaderText = "c_email"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "c_comt1"
        Me.DataGridViewTextBoxColumn18.HeaderText = "c_comt1"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "c_comt2"
        Me.DataGridViewTextBoxColumn19.HeaderText = "c_comt2"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "c_comt3"
        Me.DataGridViewTextBoxColumn20.HeaderText = "c_comt3"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "c_class"
        Me.DataGridViewTextBoxColumn21.HeaderText = "c_class"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "c_hotnotes"
        Me.DataGridViewTextBoxColumn22.HeaderText = "c_hotnotes"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "c_dteadded"
        Me.DataGridViewTextBoxColumn23.HeaderText = "c_dteadded"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "c_dteupdated"
        Me.DataGridViewTextBoxColumn24.HeaderText = "c_dteupdated"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "c_selname"
        Me.DataGridViewTextBoxColumn25.HeaderText = "c_selname"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "c_active"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "c_active"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "c_route1"
        Me.DataGridViewTextBoxColumn26.HeaderText = "c_route1"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "c_route2"
        Me.DataGridViewTextBoxColumn27.HeaderText = "c_route2"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "c_route3"
        Me.DataGridViewTextBoxColumn28.HeaderText = "c_route3"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "c_route4"
        Me.DataGridViewTextBoxColumn29.HeaderText = "c_route4"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "c_route5"
        Me.DataGridViewTextBoxColumn30.HeaderText = "c_route5"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "c_terrcode"
        Me.DataGridViewTextBoxColumn31.HeaderText = "c_terrcode"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "c_taxcode"
        Me.DataGridViewTextBoxColumn32.HeaderText = "c_taxcode"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "c_shipvia"
        Me.DataGridViewTextBoxColumn33.HeaderText = "c_shipvia"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "c_owner"
        Me.DataGridViewTextBoxColumn34.HeaderText = "c_owner"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "c_manager"
        Me.DataGridViewTextBoxColumn35.HeaderText = "c_manager"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "c_framer"
        Me.DataGridViewTextBoxColumn36.HeaderText = "c_framer"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "c_other"
        Me.DataGridViewTextBoxColumn37.HeaderText = "c_other"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "c_bushours"
        Me.DataGridViewTextBoxColumn38.HeaderText = "c_bushours"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "c_note"
        Me.DataGridViewTextBoxColumn39.HeaderText = "c_note"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "c_weekinc"
        Me.DataGridViewTextBoxColumn40.HeaderText = "c_weekinc"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "c_ncdate"
        Me.DataGridViewTextBoxColumn41.HeaderText = "c_ncdate"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "c_lcdate"
        Me.DataGridViewTextBoxColumn42.HeaderText = "c_lcdate"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "c_mapcode"
        Me.DataGridViewTextBoxColumn43.HeaderText = "c_mapcode"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "c_misc1"
        Me.DataGridViewTextBoxColumn44.HeaderText = "c_misc1"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "c_misc2"
        Me.DataGridViewTextBoxColumn45.HeaderText = "c_misc2"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "c_misc3"
        Me.DataGridViewTextBoxColumn46.HeaderText = "c_misc3"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "c_misc4"
        Me.DataGridViewTextBoxColumn47.HeaderText = "c_misc4"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "c_misc5"
        Me.DataGridViewTextBoxColumn48.HeaderText = "c_misc5"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "c_miscval1"
        Me.DataGridViewTextBoxColumn49.HeaderText = "c_miscval1"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "c_miscval2"
        Me.DataGridViewTextBoxColumn50.HeaderText = "c_miscval2"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "c_miscval3"
        Me.DataGridViewTextBoxColumn51.HeaderText = "c_miscval3"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "c_miscval4"
        Me.DataGridViewTextBoxColumn52.HeaderText = "c_miscval4"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "c_miscval5"
        Me.DataGridViewTextBoxColumn53.HeaderText = "c_miscval5"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "c_maillist"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "c_maillist"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "c_mailname"
        Me.DataGridViewTextBoxColumn54.HeaderText = "c_mailname"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.DataPropertyName = "c_emaillist"
        Me.DataGridViewCheckBoxColumn3.HeaderText = "c_emaillist"
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "c_mdvendor"
        Me.DataGridViewTextBoxColumn55.HeaderText = "c_mdvendor"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "c_glvendor"
        Me.DataGridViewTextBoxColumn56.HeaderText = "c_glvendor"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "c_mbvendor"
        Me.DataGridViewTextBoxColumn57.HeaderText = "c_mbvendor"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "c_fbvendor"
        Me.DataGridViewTextBoxColumn58.HeaderText = "c_fbvendor"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        '
        'DataGridViewCheckBoxColumn4
        '
        Me.DataGridViewCheckBoxColumn4.DataPropertyName = "c_type1"
        Me.DataGridViewCheckBoxColumn4.HeaderText = "c_type1"
        Me.DataGridViewCheckBoxColumn4.Name = "DataGridViewCheckBoxColumn4"
        '
        'DataGridViewCheckBoxColumn5
        '
        Me.DataGridViewCheckBoxColumn5.DataPropertyName = "c_type2"
        Me.DataGridViewCheckBoxColumn5.HeaderText = "c_type2"
        Me.DataGridViewCheckBoxColumn5.Name = "DataGridViewCheckBoxColumn5"
        '
        'DataGridViewCheckBoxColumn6
        '
        Me.DataGridViewCheckBoxColumn6.DataPropertyName = "c_type3"
        Me.DataGridViewCheckBoxColumn6.HeaderText = "c_type3"
        Me.DataGridViewCheckBoxColumn6.Name = "DataGridViewCheckBoxColumn6"
        '
        'DataGridViewCheckBoxColumn7
        '
        Me.DataGridViewCheckBoxColumn7.DataPropertyName = "c_type4"
        Me.DataGridViewCheckBoxColumn7.HeaderText = "c_type4"
        Me.DataGridViewCheckBoxColumn7.Name = "DataGridViewCheckBoxColumn7"
        '
        'DataGridViewCheckBoxColumn8
        '
        Me.DataGridViewCheckBoxColumn8.DataPropertyName = "c_type5"
        Me.DataGridViewCheckBoxColumn8.HeaderText = "c_type5"
        Me.DataGridViewCheckBoxColumn8.Name = "DataGridViewCheckBoxColumn8"
        '
        'DataGridViewCheckBoxColumn9
        '
        Me.DataGridViewCheckBoxColumn9.DataPropertyName = "c_type6"
        Me.DataGridViewCheckBoxColumn9.HeaderText = "c_type6"
        Me.DataGridViewCheckBoxColumn9.Name = "DataGridViewCheckBoxColumn9"
        '
        'DataGridViewCheckBoxColumn10
        '
        Me.DataGridViewCheckBoxColumn10.DataPropertyName = "c_type7"
        Me.DataGridViewCheckBoxColumn10.HeaderText = "c_type7"
        Me.DataGridViewCheckBoxColumn10.Name = "DataGridViewCheckBoxColumn10"
        '
        'DataGridViewCheckBoxColumn11
        '
        Me.DataGridViewCheckBoxColumn11.DataPropertyName = "c_type8"
        Me.DataGridViewCheckBoxColumn11.HeaderText = "c_type8"
        Me.DataGridViewCheckBoxColumn11.Name = "DataGridViewCheckBoxColumn11"
        '
        'DataGridViewCheckBoxColumn12
        '
        Me.DataGridViewCheckBoxColumn12.DataPropertyName = "c_type9"
        Me.DataGridViewCheckBoxColumn12.HeaderText = "c_type9"
        Me.DataGridViewCheckBoxColumn12.Name = "DataGridViewCheckBoxColumn12"
        '
        'DataGridViewCheckBoxColumn13
        '
        Me.DataGridViewCheckBoxColumn13.DataPropertyName = "c_type10"
        Me.DataGridViewCheckBoxColumn13.HeaderText = "c_type10"
        Me.DataGridViewCheckBoxColumn13.Name = "DataGridViewCheckBoxColumn13"
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "c_cntycode"
        Me.DataGridViewTextBoxColumn59.HeaderText = "c_cntycode"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "c_srvcode"
        Me.DataGridViewTextBoxColumn60.HeaderText = "c_srvcode"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "c_schtype"
        Me.DataGridViewTextBoxColumn61.HeaderText = "c_schtype"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        '
        'DataGridViewCheckBoxColumn14
        '
        Me.DataGridViewCheckBoxColumn14.DataPropertyName = "c_schstatus"
        Me.DataGridViewCheckBoxColumn14.HeaderText = "c_schstatus"
        Me.DataGridViewCheckBoxColumn14.Name = "DataGridViewCheckBoxColumn14"
        '
        'DataGridViewCheckBoxColumn29
        '
        Me.DataGridViewCheckBoxColumn29.DataPropertyName = "c_twicemth"
        Me.DataGridViewCheckBoxColumn29.HeaderText = "c_twicemth"
        Me.DataGridViewCheckBoxColumn29.Name = "DataGridViewCheckBoxColumn29"
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "c_weekcnt"
        Me.DataGridViewTextBoxColumn62.HeaderText = "c_weekcnt"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "c_daycnt"
        Me.DataGridViewTextBoxColumn63.HeaderText = "c_daycnt"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "c_srvamt"
        Me.DataGridViewTextBoxColumn64.HeaderText = "c_srvamt"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "c_startdte"
        Me.DataGridViewTextBoxColumn65.HeaderText = "c_startdte"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "c_enddte"
        Me.DataGridViewTextBoxColumn66.HeaderText = "c_enddte"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.DataPropertyName = "c_contno"
        Me.DataGridViewTextBoxColumn67.HeaderText = "c_contno"
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        '
        'DataGridViewCheckBoxColumn30
        '
        Me.DataGridViewCheckBoxColumn30.DataPropertyName = "c_month1"
        Me.DataGridViewCheckBoxColumn30.HeaderText = "c_month1"
        Me.DataGridViewCheckBoxColumn30.Name = "DataGridViewCheckBoxColumn30"
        '
        'DataGridViewCheckBoxColumn31
        '
        Me.DataGridViewCheckBoxColumn31.DataPropertyName = "c_month2"
        Me.DataGridViewCheckBoxColumn31.HeaderText = "c_month2"
        Me.DataGridViewCheckBoxColumn31.Name = "DataGridViewCheckBoxColumn31"
        '
        'DataGridViewCheckBoxColumn32
        '
        Me.DataGridViewCheckBoxColumn32.DataPropertyName = "c_month3"
        Me.DataGridViewCheckBoxColumn32.HeaderText = "c_month3"
        Me.DataGridViewCheckBoxColumn32.Name = "DataGridViewCheckBoxColumn32"
        '
        'DataGridViewCheckBoxColumn33
        '
        Me.DataGridViewCheckBoxColumn33.DataPropertyName = "c_month4"
        Me.DataGridViewCheckBoxColumn33.HeaderText = "c_month4"
        Me.DataGridViewCheckBoxColumn33.Name = "DataGridViewCheckBoxColumn33"
        '
        'DataGridViewCheckBoxColumn34
        '
        Me.DataGridViewCheckBoxColumn34.DataPropertyName = "c_month5"
        Me.DataGridViewCheckBoxColumn34.HeaderText = "c_month5"
        Me.DataGridViewCheckBoxColumn34.Name = "DataGridViewCheckBoxColumn34"
        '
        'DataGridViewCheckBoxColumn35
        '
        Me.DataGridViewCheckBoxColumn35.DataPropertyName = "c_month6"
        Me.DataGridViewCheckBoxColumn35.HeaderText = "c_month6"
        Me.DataGridViewCheckBoxColumn35.Name = "DataGridViewCheckBoxColumn35"
        '
        'DataGridViewCheckBoxColumn36
        '
        Me.DataGridViewCheckBoxColumn36.DataPropertyName = "c_month7"
        Me.DataGridViewCheckBoxColumn36.HeaderText = "c_month7"
        Me.DataGridViewCheckBoxColumn36.Name = "DataGridViewCheckBoxColumn36"
        '
        'DataGridViewCheckBoxColumn37
        '
        Me.DataGridViewCheckBoxColumn37.DataPropertyName = "c_month8"
        Me.DataGridViewCheckBoxColumn37.HeaderText = "c_month8"
        Me.DataGridViewCheckBoxColumn37.Name = "DataGridViewCheckBoxColumn37"
        '
        'DataGridViewCheckBoxColumn38
        '
        Me.DataGridViewCheckBoxColumn38.DataPropertyName = "c_month9"
        Me.DataGridViewCheckBoxColumn38.HeaderText = "c_month9"
        Me.DataGridViewCheckBoxColumn38.Name = "DataGridViewCheckBoxColumn38"
        '
        'DataGridViewCheckBoxColumn39
        '
        Me.DataGridViewCheckBoxColumn39.DataPropertyName = "c_month10"
        Me.DataGridViewCheckBoxColumn39.HeaderText = "c_month10"
        Me.DataGridViewCheckBoxColumn39.Name = "DataGridViewCheckBoxColumn39"
        '
        'DataGridViewCheckBoxColumn40
        '
        Me.DataGridViewCheckBoxColumn40.DataPropertyName = "c_month11"
        Me.DataGridViewCheckBoxColumn40.HeaderText = "c_month11"
        Me.DataGridViewCheckBoxColumn40.Name = "DataGridViewCheckBoxColumn40"
        '
        'DataGridViewCheckBoxColumn41
        '
        Me.DataGridViewCheckBoxColumn41.DataPropertyName = "c_month12"
        Me.DataGridViewCheckBoxColumn41.HeaderText = "c_month12"
        Me.DataGridViewCheckBoxColumn41.Name = "DataGridViewCheckBoxColumn41"
        '
        'DataGridViewTextBoxColumn68
        '
        Me.DataGridViewTextBoxColumn68.DataPropertyName = "c_ups1"
        Me.DataGridViewTextBoxColumn68.HeaderText = "c_ups1"
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        '
        'DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.DataPropertyName = "c_ups2"
        Me.DataGridViewTextBoxColumn69.HeaderText = "c_ups2"
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        '
        'DataGridViewTextBoxColumn70
        '
        Me.DataGridViewTextBoxColumn70.DataPropertyName = "c_ups3"
        Me.DataGridViewTextBoxColumn70.HeaderText = "c_ups3"
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.DataPropertyName = "c_ups4"
        Me.DataGridViewTextBoxColumn71.HeaderText = "c_ups4"
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        '
        'DataGridViewTextBoxColumn72
        '
        Me.DataGridViewTextBoxColumn72.DataPropertyName = "c_postcnt"
        Me.DataGridViewTextBoxColumn72.HeaderText = "c_postcnt"
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.DataPropertyName = "c_lstsync"
        Me.DataGridViewTextBoxColumn73.HeaderText = "c_lstsync"
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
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
        Me.TableAdapterManagerLive.BillingTableAdapter = Nothing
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
        'm_CmdBuildSrv
        '
        Me.m_CmdBuildSrv.Location = New System.Drawing.Point(710, 551)
        Me.m_CmdBuildSrv.Name = "m_CmdBuildSrv"
        Me.m_CmdBuildSrv.Size = New System.Drawing.Size(80, 23)
        Me.m_CmdBuildSrv.TabIndex = 24
        Me.m_CmdBuildSrv.Text = "View Zip/Inv"
        Me.m_CmdBuildSrv.UseVisualStyleBackColor = True
        '
        'm_TotRecurAntCnt
        '
        Me.m_TotRecurAntCnt.AutoSize = True
        Me.m_TotRecurAntCnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_TotRecurAntCnt.Location = New System.Drawing.Point(364, 556)
        Me.m_TotRecurAntCnt.Name = "m_TotRecurAntCnt"
        Me.m_TotRecurAntCnt.Size = New System.Drawing.Size(51, 15)
        Me.m_TotRecurAntCnt.TabIndex = 26
        Me.m_TotRecurAntCnt.Text = "Label5"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(358, 533)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(62, 15)
        Me.Label10.TabIndex = 25
        Me.Label10.Text = "Ant Notice"
        '
        'm_RunCnt
        '
        Me.m_RunCnt.Location = New System.Drawing.Point(804, 368)
        Me.m_RunCnt.Name = "m_RunCnt"
        Me.m_RunCnt.Size = New System.Drawing.Size(75, 20)
        Me.m_RunCnt.TabIndex = 27
        Me.m_RunCnt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(803, 350)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(76, 15)
        Me.Label9.TabIndex = 28
        Me.Label9.Text = "Run Counter"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(807, 392)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(64, 26)
        Me.Label11.TabIndex = 29
        Me.Label11.Text = "(Set To Zero" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for All)"
        '
        'm_TotRecurAntsCnt
        '
        Me.m_TotRecurAntsCnt.AutoSize = True
        Me.m_TotRecurAntsCnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_TotRecurAntsCnt.Location = New System.Drawing.Point(198, 556)
        Me.m_TotRecurAntsCnt.Name = "m_TotRecurAntsCnt"
        Me.m_TotRecurAntsCnt.Size = New System.Drawing.Size(51, 15)
        Me.m_TotRecurAntsCnt.TabIndex = 31
        Me.m_TotRecurAntsCnt.Text = "Label5"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(192, 533)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(67, 15)
        Me.Label13.TabIndex = 30
        Me.Label13.Text = "Ant Service"
        '
        'm_TotRecurRodentCnt
        '
        Me.m_TotRecurRodentCnt.AutoSize = True
        Me.m_TotRecurRodentCnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_TotRecurRodentCnt.Location = New System.Drawing.Point(283, 556)
        Me.m_TotRecurRodentCnt.Name = "m_TotRecurRodentCnt"
        Me.m_TotRecurRodentCnt.Size = New System.Drawing.Size(51, 15)
        Me.m_TotRecurRodentCnt.TabIndex = 33
        Me.m_TotRecurRodentCnt.Text = "Label5"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(283, 533)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(47, 15)
        Me.Label15.TabIndex = 32
        Me.Label15.Text = "Rodent"
        '
        'm_TotRecurCommPestCnt
        '
        Me.m_TotRecurCommPestCnt.AutoSize = True
        Me.m_TotRecurCommPestCnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_TotRecurCommPestCnt.Location = New System.Drawing.Point(444, 556)
        Me.m_TotRecurCommPestCnt.Name = "m_TotRecurCommPestCnt"
        Me.m_TotRecurCommPestCnt.Size = New System.Drawing.Size(51, 15)
        Me.m_TotRecurCommPestCnt.TabIndex = 35
        Me.m_TotRecurCommPestCnt.Text = "Label5"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(438, 533)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(71, 15)
        Me.Label14.TabIndex = 34
        Me.Label14.Text = "Comm Pest"
        '
        'ShipTo2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 614)
        Me.Controls.Add(Me.m_TotRecurCommPestCnt)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.m_TotRecurRodentCnt)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.m_TotRecurAntsCnt)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.m_RunCnt)
        Me.Controls.Add(Me.m_TotRecurAntCnt)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.m_CmdBuildSrv)
        Me.Controls.Add(Me.ShipToDataGridView)
        Me.Controls.Add(Me.m_CmdEmpty)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.m_TotRecurringCnt)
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
        Me.Name = "ShipTo2"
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
        CType(Me.ShipToDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BillingBindingSourceLive, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvChrgsTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoicesTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class

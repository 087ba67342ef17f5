<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Billing2
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Billing2))
        Me.m_CmdTargetLoad = New System.Windows.Forms.Button()
        Me.m_CmdSourceLoad = New System.Windows.Forms.Button()
        Me.CustomerDataSet = New AppendTools.CustomerDataSet()
        Me.BillingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BillingTableAdapter = New AppendTools.CustomerDataSetTableAdapters.BillingTableAdapter()
        Me.TableAdapterManager = New AppendTools.CustomerDataSetTableAdapters.TableAdapterManager()
        Me.BillingBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BillingBindingSourceLive = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.BillingTableAdapterLive = New AppendTools.WelreRioCustomerDataSetTableAdapters.BillingTableAdapter()
        Me.TableAdapterManagerLive = New AppendTools.WelreRioCustomerDataSetTableAdapters.TableAdapterManager()
        Me.BillingDataGridViewLive = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn81 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn82 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn83 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn84 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn85 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn86 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn87 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn88 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn89 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn90 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn91 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn92 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn93 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn94 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn95 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn96 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn97 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn98 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn99 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn100 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn101 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn102 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn103 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn104 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn105 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn106 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn107 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn15 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn108 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn109 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn110 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn111 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn112 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn113 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn114 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn115 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn116 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn117 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn118 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn119 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn120 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn121 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn122 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn123 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn124 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn125 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn126 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn127 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn128 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn129 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn130 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn131 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn132 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn133 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn134 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn135 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn136 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn137 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn138 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn139 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn140 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn141 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn142 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn143 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn144 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn145 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn146 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn16 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn17 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn18 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn147 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn19 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn20 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn21 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn148 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn149 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn150 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn22 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn151 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn152 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn153 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn154 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn155 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn156 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn157 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn158 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn23 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn159 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn24 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn25 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn26 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn27 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn28 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn160 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.LoadDataThreadAD1 = New AppendTools.LoadDataThreadAD(Me.components)
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BillingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BillingBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BillingBindingNavigator.SuspendLayout()
        CType(Me.BillingBindingSourceLive, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WelreRioCustomerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BillingDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TeldeTorDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BillingDataGridViewLive, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WelreRioSystemDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZipcodeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.BillingBindingNavigator.BindingSource = Me.BillingBindingSourceLive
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
        'BillingBindingSourceLive
        '
        Me.BillingBindingSourceLive.DataMember = "Billing"
        Me.BillingBindingSourceLive.DataSource = Me.WelreRioCustomerDataSet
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
        Me.TableAdapterManagerLive.ShipToTableAdapter = Nothing
        Me.TableAdapterManagerLive.SysDiscTableAdapter = Nothing
        Me.TableAdapterManagerLive.UpdateOrder = AppendTools.WelreRioCustomerDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'BillingDataGridViewLive
        '
        Me.BillingDataGridViewLive.AllowUserToAddRows = False
        Me.BillingDataGridViewLive.AutoGenerateColumns = False
        Me.BillingDataGridViewLive.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BillingDataGridViewLive.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn81, Me.DataGridViewTextBoxColumn82, Me.DataGridViewTextBoxColumn83, Me.DataGridViewTextBoxColumn84, Me.DataGridViewTextBoxColumn85, Me.DataGridViewTextBoxColumn86, Me.DataGridViewTextBoxColumn87, Me.DataGridViewTextBoxColumn88, Me.DataGridViewTextBoxColumn89, Me.DataGridViewTextBoxColumn90, Me.DataGridViewTextBoxColumn91, Me.DataGridViewTextBoxColumn92, Me.DataGridViewTextBoxColumn93, Me.DataGridViewTextBoxColumn94, Me.DataGridViewTextBoxColumn95, Me.DataGridViewTextBoxColumn96, Me.DataGridViewTextBoxColumn97, Me.DataGridViewTextBoxColumn98, Me.DataGridViewTextBoxColumn99, Me.DataGridViewTextBoxColumn100, Me.DataGridViewTextBoxColumn101, Me.DataGridViewTextBoxColumn102, Me.DataGridViewTextBoxColumn103, Me.DataGridViewTextBoxColumn104, Me.DataGridViewTextBoxColumn105, Me.DataGridViewTextBoxColumn106, Me.DataGridViewTextBoxColumn107, Me.DataGridViewCheckBoxColumn15, Me.DataGridViewTextBoxColumn108, Me.DataGridViewTextBoxColumn109, Me.DataGridViewTextBoxColumn110, Me.DataGridViewTextBoxColumn111, Me.DataGridViewTextBoxColumn112, Me.DataGridViewTextBoxColumn113, Me.DataGridViewTextBoxColumn114, Me.DataGridViewTextBoxColumn115, Me.DataGridViewTextBoxColumn116, Me.DataGridViewTextBoxColumn117, Me.DataGridViewTextBoxColumn118, Me.DataGridViewTextBoxColumn119, Me.DataGridViewTextBoxColumn120, Me.DataGridViewTextBoxColumn121, Me.DataGridViewTextBoxColumn122, Me.DataGridViewTextBoxColumn123, Me.DataGridViewTextBoxColumn124, Me.DataGridViewTextBoxColumn125, Me.DataGridViewTextBoxColumn126, Me.DataGridViewTextBoxColumn127, Me.DataGridViewTextBoxColumn128, Me.DataGridViewTextBoxColumn129, Me.DataGridViewTextBoxColumn130, Me.DataGridViewTextBoxColumn131, Me.DataGridViewTextBoxColumn132, Me.DataGridViewTextBoxColumn133, Me.DataGridViewTextBoxColumn134, Me.DataGridViewTextBoxColumn135, Me.DataGridViewTextBoxColumn136, Me.DataGridViewTextBoxColumn137, Me.DataGridViewTextBoxColumn138, Me.DataGridViewTextBoxColumn139, Me.DataGridViewTextBoxColumn140, Me.DataGridViewTextBoxColumn141, Me.DataGridViewTextBoxColumn142, Me.DataGridViewTextBoxColumn143, Me.DataGridViewTextBoxColumn144, Me.DataGridViewTextBoxColumn145, Me.DataGridViewTextBoxColumn146, Me.DataGridViewCheckBoxColumn16, Me.DataGridViewCheckBoxColumn17, Me.DataGridViewCheckBoxColumn18, Me.DataGridViewTextBoxColumn147, Me.DataGridViewCheckBoxColumn19, Me.DataGridViewCheckBoxColumn20, Me.DataGridViewCheckBoxColumn21, Me.DataGridViewTextBoxColumn148, Me.DataGridViewTextBoxColumn149, Me.DataGridViewTextBoxColumn150, Me.DataGridViewCheckBoxColumn22, Me.DataGridViewTextBoxColumn151, Me.DataGridViewTextBoxColumn152, Me.DataGridViewTextBoxColumn153, Me.DataGridViewTextBoxColumn154, Me.DataGridViewTextBoxColumn155, Me.DataGridViewTextBoxColumn156, Me.DataGridViewTextBoxColumn157, Me.DataGridViewTextBoxColumn158, Me.DataGridViewCheckBoxColumn23, Me.DataGridViewTextBoxColumn159, Me.DataGridViewCheckBoxColumn24, Me.DataGridViewCheckBoxColumn25, Me.DataGridViewCheckBoxColumn26, Me.DataGridViewCheckBoxColumn27, Me.DataGridViewCheckBoxColumn28, Me.DataGridViewTextBoxColumn160})
        Me.BillingDataGridViewLive.DataSource = Me.BillingBindingSourceLive
        Me.BillingDataGridViewLive.Location = New System.Drawing.Point(7, 295)
        Me.BillingDataGridViewLive.Name = "BillingDataGridViewLive"
        Me.BillingDataGridViewLive.Size = New System.Drawing.Size(789, 220)
        Me.BillingDataGridViewLive.TabIndex = 6
        '
        'DataGridViewTextBoxColumn81
        '
        Me.DataGridViewTextBoxColumn81.DataPropertyName = "c_custno"
        Me.DataGridViewTextBoxColumn81.HeaderText = "c_custno"
        Me.DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81"
        '
        'DataGridViewTextBoxColumn82
        '
        Me.DataGridViewTextBoxColumn82.DataPropertyName = "c_warehouse"
        Me.DataGridViewTextBoxColumn82.HeaderText = "c_warehouse"
        Me.DataGridViewTextBoxColumn82.Name = "DataGridViewTextBoxColumn82"
        '
        'DataGridViewTextBoxColumn83
        '
        Me.DataGridViewTextBoxColumn83.DataPropertyName = "c_company"
        Me.DataGridViewTextBoxColumn83.HeaderText = "c_company"
        Me.DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83"
        '
        'DataGridViewTextBoxColumn84
        '
        Me.DataGridViewTextBoxColumn84.DataPropertyName = "c_addr1"
        Me.DataGridViewTextBoxColumn84.HeaderText = "c_addr1"
        Me.DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84"
        '
        'DataGridViewTextBoxColumn85
        '
        Me.DataGridViewTextBoxColumn85.DataPropertyName = "c_addr2"
        Me.DataGridViewTextBoxColumn85.HeaderText = "c_addr2"
        Me.DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85"
        '
        'DataGridViewTextBoxColumn86
        '
        Me.DataGridViewTextBoxColumn86.DataPropertyName = "c_addr3"
        Me.DataGridViewTextBoxColumn86.HeaderText = "c_addr3"
        Me.DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86"
        '
        'DataGridViewTextBoxColumn87
        '
        Me.DataGridViewTextBoxColumn87.DataPropertyName = "c_addr4"
        Me.DataGridViewTextBoxColumn87.HeaderText = "c_addr4"
        Me.DataGridViewTextBoxColumn87.Name = "DataGridViewTextBoxColumn87"
        '
        'DataGridViewTextBoxColumn88
        '
        Me.DataGridViewTextBoxColumn88.DataPropertyName = "c_city"
        Me.DataGridViewTextBoxColumn88.HeaderText = "c_city"
        Me.DataGridViewTextBoxColumn88.Name = "DataGridViewTextBoxColumn88"
        '
        'DataGridViewTextBoxColumn89
        '
        Me.DataGridViewTextBoxColumn89.DataPropertyName = "c_state"
        Me.DataGridViewTextBoxColumn89.HeaderText = "c_state"
        Me.DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89"
        '
        'DataGridViewTextBoxColumn90
        '
        Me.DataGridViewTextBoxColumn90.DataPropertyName = "c_zip"
        Me.DataGridViewTextBoxColumn90.HeaderText = "c_zip"
        Me.DataGridViewTextBoxColumn90.Name = "DataGridViewTextBoxColumn90"
        '
        'DataGridViewTextBoxColumn91
        '
        Me.DataGridViewTextBoxColumn91.DataPropertyName = "c_contact"
        Me.DataGridViewTextBoxColumn91.HeaderText = "c_contact"
        Me.DataGridViewTextBoxColumn91.Name = "DataGridViewTextBoxColumn91"
        '
        'DataGridViewTextBoxColumn92
        '
        Me.DataGridViewTextBoxColumn92.DataPropertyName = "c_locphone"
        Me.DataGridViewTextBoxColumn92.HeaderText = "c_locphone"
        Me.DataGridViewTextBoxColumn92.Name = "DataGridViewTextBoxColumn92"
        '
        'DataGridViewTextBoxColumn93
        '
        Me.DataGridViewTextBoxColumn93.DataPropertyName = "c_tolphone"
        Me.DataGridViewTextBoxColumn93.HeaderText = "c_tolphone"
        Me.DataGridViewTextBoxColumn93.Name = "DataGridViewTextBoxColumn93"
        '
        'DataGridViewTextBoxColumn94
        '
        Me.DataGridViewTextBoxColumn94.DataPropertyName = "c_locfaxphone"
        Me.DataGridViewTextBoxColumn94.HeaderText = "c_locfaxphone"
        Me.DataGridViewTextBoxColumn94.Name = "DataGridViewTextBoxColumn94"
        '
        'DataGridViewTextBoxColumn95
        '
        Me.DataGridViewTextBoxColumn95.DataPropertyName = "c_mobilephone"
        Me.DataGridViewTextBoxColumn95.HeaderText = "c_mobilephone"
        Me.DataGridViewTextBoxColumn95.Name = "DataGridViewTextBoxColumn95"
        '
        'DataGridViewTextBoxColumn96
        '
        Me.DataGridViewTextBoxColumn96.DataPropertyName = "c_website"
        Me.DataGridViewTextBoxColumn96.HeaderText = "c_website"
        Me.DataGridViewTextBoxColumn96.Name = "DataGridViewTextBoxColumn96"
        '
        'DataGridViewTextBoxColumn97
        '
        Me.DataGridViewTextBoxColumn97.DataPropertyName = "c_email"
        Me.DataGridViewTextBoxColumn97.HeaderText = "c_email"
        Me.DataGridViewTextBoxColumn97.Name = "DataGridViewTextBoxColumn97"
        '
        'DataGridViewTextBoxColumn98
        '
        Me.DataGridViewTextBoxColumn98.DataPropertyName = "c_taxid"
        Me.DataGridViewTextBoxColumn98.HeaderText = "c_taxid"
        Me.DataGridViewTextBoxColumn98.Name = "DataGridViewTextBoxColumn98"
        '
        'DataGridViewTextBoxColumn99
        '
        Me.DataGridViewTextBoxColumn99.DataPropertyName = "c_terms"
        Me.DataGridViewTextBoxColumn99.HeaderText = "c_terms"
        Me.DataGridViewTextBoxColumn99.Name = "DataGridViewTextBoxColumn99"
        '
        'DataGridViewTextBoxColumn100
        '
        Me.DataGridViewTextBoxColumn100.DataPropertyName = "c_class"
        Me.DataGridViewTextBoxColumn100.HeaderText = "c_class"
        Me.DataGridViewTextBoxColumn100.Name = "DataGridViewTextBoxColumn100"
        '
        'DataGridViewTextBoxColumn101
        '
        Me.DataGridViewTextBoxColumn101.DataPropertyName = "c_balance"
        Me.DataGridViewTextBoxColumn101.HeaderText = "c_balance"
        Me.DataGridViewTextBoxColumn101.Name = "DataGridViewTextBoxColumn101"
        '
        'DataGridViewTextBoxColumn102
        '
        Me.DataGridViewTextBoxColumn102.DataPropertyName = "c_pbalance"
        Me.DataGridViewTextBoxColumn102.HeaderText = "c_pbalance"
        Me.DataGridViewTextBoxColumn102.Name = "DataGridViewTextBoxColumn102"
        '
        'DataGridViewTextBoxColumn103
        '
        Me.DataGridViewTextBoxColumn103.DataPropertyName = "c_cbalance"
        Me.DataGridViewTextBoxColumn103.HeaderText = "c_cbalance"
        Me.DataGridViewTextBoxColumn103.Name = "DataGridViewTextBoxColumn103"
        '
        'DataGridViewTextBoxColumn104
        '
        Me.DataGridViewTextBoxColumn104.DataPropertyName = "c_dteadded"
        Me.DataGridViewTextBoxColumn104.HeaderText = "c_dteadded"
        Me.DataGridViewTextBoxColumn104.Name = "DataGridViewTextBoxColumn104"
        '
        'DataGridViewTextBoxColumn105
        '
        Me.DataGridViewTextBoxColumn105.DataPropertyName = "c_dteupdated"
        Me.DataGridViewTextBoxColumn105.HeaderText = "c_dteupdated"
        Me.DataGridViewTextBoxColumn105.Name = "DataGridViewTextBoxColumn105"
        '
        'DataGridViewTextBoxColumn106
        '
        Me.DataGridViewTextBoxColumn106.DataPropertyName = "c_note"
        Me.DataGridViewTextBoxColumn106.HeaderText = "c_note"
        Me.DataGridViewTextBoxColumn106.Name = "DataGridViewTextBoxColumn106"
        '
        'DataGridViewTextBoxColumn107
        '
        Me.DataGridViewTextBoxColumn107.DataPropertyName = "c_selname"
        Me.DataGridViewTextBoxColumn107.HeaderText = "c_selname"
        Me.DataGridViewTextBoxColumn107.Name = "DataGridViewTextBoxColumn107"
        '
        'DataGridViewCheckBoxColumn15
        '
        Me.DataGridViewCheckBoxColumn15.DataPropertyName = "c_active"
        Me.DataGridViewCheckBoxColumn15.HeaderText = "c_active"
        Me.DataGridViewCheckBoxColumn15.Name = "DataGridViewCheckBoxColumn15"
        '
        'DataGridViewTextBoxColumn108
        '
        Me.DataGridViewTextBoxColumn108.DataPropertyName = "c_curt01"
        Me.DataGridViewTextBoxColumn108.HeaderText = "c_curt01"
        Me.DataGridViewTextBoxColumn108.Name = "DataGridViewTextBoxColumn108"
        '
        'DataGridViewTextBoxColumn109
        '
        Me.DataGridViewTextBoxColumn109.DataPropertyName = "c_curt02"
        Me.DataGridViewTextBoxColumn109.HeaderText = "c_curt02"
        Me.DataGridViewTextBoxColumn109.Name = "DataGridViewTextBoxColumn109"
        '
        'DataGridViewTextBoxColumn110
        '
        Me.DataGridViewTextBoxColumn110.DataPropertyName = "c_curt03"
        Me.DataGridViewTextBoxColumn110.HeaderText = "c_curt03"
        Me.DataGridViewTextBoxColumn110.Name = "DataGridViewTextBoxColumn110"
        '
        'DataGridViewTextBoxColumn111
        '
        Me.DataGridViewTextBoxColumn111.DataPropertyName = "c_curt04"
        Me.DataGridViewTextBoxColumn111.HeaderText = "c_curt04"
        Me.DataGridViewTextBoxColumn111.Name = "DataGridViewTextBoxColumn111"
        '
        'DataGridViewTextBoxColumn112
        '
        Me.DataGridViewTextBoxColumn112.DataPropertyName = "c_curt05"
        Me.DataGridViewTextBoxColumn112.HeaderText = "c_curt05"
        Me.DataGridViewTextBoxColumn112.Name = "DataGridViewTextBoxColumn112"
        '
        'DataGridViewTextBoxColumn113
        '
        Me.DataGridViewTextBoxColumn113.DataPropertyName = "c_curt06"
        Me.DataGridViewTextBoxColumn113.HeaderText = "c_curt06"
        Me.DataGridViewTextBoxColumn113.Name = "DataGridViewTextBoxColumn113"
        '
        'DataGridViewTextBoxColumn114
        '
        Me.DataGridViewTextBoxColumn114.DataPropertyName = "c_curt07"
        Me.DataGridViewTextBoxColumn114.HeaderText = "c_curt07"
        Me.DataGridViewTextBoxColumn114.Name = "DataGridViewTextBoxColumn114"
        '
        'DataGridViewTextBoxColumn115
        '
        Me.DataGridViewTextBoxColumn115.DataPropertyName = "c_curt08"
        Me.DataGridViewTextBoxColumn115.HeaderText = "c_curt08"
        Me.DataGridViewTextBoxColumn115.Name = "DataGridViewTextBoxColumn115"
        '
        'DataGridViewTextBoxColumn116
        '
        Me.DataGridViewTextBoxColumn116.DataPropertyName = "c_curt09"
        Me.DataGridViewTextBoxColumn116.HeaderText = "c_curt09"
        Me.DataGridViewTextBoxColumn116.Name = "DataGridViewTextBoxColumn116"
        '
        'DataGridViewTextBoxColumn117
        '
        Me.DataGridViewTextBoxColumn117.DataPropertyName = "c_curt10"
        Me.DataGridViewTextBoxColumn117.HeaderText = "c_curt10"
        Me.DataGridViewTextBoxColumn117.Name = "DataGridViewTextBoxColumn117"
        '
        'DataGridViewTextBoxColumn118
        '
        Me.DataGridViewTextBoxColumn118.DataPropertyName = "c_curt11"
        Me.DataGridViewTextBoxColumn118.HeaderText = "c_curt11"
        Me.DataGridViewTextBoxColumn118.Name = "DataGridViewTextBoxColumn118"
        '
        'DataGridViewTextBoxColumn119
        '
        Me.DataGridViewTextBoxColumn119.DataPropertyName = "c_curt12"
        Me.DataGridViewTextBoxColumn119.HeaderText = "c_curt12"
        Me.DataGridViewTextBoxColumn119.Name = "DataGridViewTextBoxColumn119"
        '
        'DataGridViewTextBoxColumn120
        '
        Me.DataGridViewTextBoxColumn120.DataPropertyName = "c_curt13"
        Me.DataGridViewTextBoxColumn120.HeaderText = "c_curt13"
        Me.DataGridViewTextBoxColumn120.Name = "DataGridViewTextBoxColumn120"
        '
        'DataGridViewTextBoxColumn121
        '
        Me.DataGridViewTextBoxColumn121.DataPropertyName = "c_last01"
        Me.DataGridViewTextBoxColumn121.HeaderText = "c_last01"
        Me.DataGridViewTextBoxColumn121.Name = "DataGridViewTextBoxColumn121"
        '
        'DataGridViewTextBoxColumn122
        '
        Me.DataGridViewTextBoxColumn122.DataPropertyName = "c_last02"
        Me.DataGridViewTextBoxColumn122.HeaderText = "c_last02"
        Me.DataGridViewTextBoxColumn122.Name = "DataGridViewTextBoxColumn122"
        '
        'DataGridViewTextBoxColumn123
        '
        Me.DataGridViewTextBoxColumn123.DataPropertyName = "c_last03"
        Me.DataGridViewTextBoxColumn123.HeaderText = "c_last03"
        Me.DataGridViewTextBoxColumn123.Name = "DataGridViewTextBoxColumn123"
        '
        'DataGridViewTextBoxColumn124
        '
        Me.DataGridViewTextBoxColumn124.DataPropertyName = "c_last04"
        Me.DataGridViewTextBoxColumn124.HeaderText = "c_last04"
        Me.DataGridViewTextBoxColumn124.Name = "DataGridViewTextBoxColumn124"
        '
        'DataGridViewTextBoxColumn125
        '
        Me.DataGridViewTextBoxColumn125.DataPropertyName = "c_last05"
        Me.DataGridViewTextBoxColumn125.HeaderText = "c_last05"
        Me.DataGridViewTextBoxColumn125.Name = "DataGridViewTextBoxColumn125"
        '
        'DataGridViewTextBoxColumn126
        '
        Me.DataGridViewTextBoxColumn126.DataPropertyName = "c_last06"
        Me.DataGridViewTextBoxColumn126.HeaderText = "c_last06"
        Me.DataGridViewTextBoxColumn126.Name = "DataGridViewTextBoxColumn126"
        '
        'DataGridViewTextBoxColumn127
        '
        Me.DataGridViewTextBoxColumn127.DataPropertyName = "c_last07"
        Me.DataGridViewTextBoxColumn127.HeaderText = "c_last07"
        Me.DataGridViewTextBoxColumn127.Name = "DataGridViewTextBoxColumn127"
        '
        'DataGridViewTextBoxColumn128
        '
        Me.DataGridViewTextBoxColumn128.DataPropertyName = "c_last08"
        Me.DataGridViewTextBoxColumn128.HeaderText = "c_last08"
        Me.DataGridViewTextBoxColumn128.Name = "DataGridViewTextBoxColumn128"
        '
        'DataGridViewTextBoxColumn129
        '
        Me.DataGridViewTextBoxColumn129.DataPropertyName = "c_last09"
        Me.DataGridViewTextBoxColumn129.HeaderText = "c_last09"
        Me.DataGridViewTextBoxColumn129.Name = "DataGridViewTextBoxColumn129"
        '
        'DataGridViewTextBoxColumn130
        '
        Me.DataGridViewTextBoxColumn130.DataPropertyName = "c_last10"
        Me.DataGridViewTextBoxColumn130.HeaderText = "c_last10"
        Me.DataGridViewTextBoxColumn130.Name = "DataGridViewTextBoxColumn130"
        '
        'DataGridViewTextBoxColumn131
        '
        Me.DataGridViewTextBoxColumn131.DataPropertyName = "c_last11"
        Me.DataGridViewTextBoxColumn131.HeaderText = "c_last11"
        Me.DataGridViewTextBoxColumn131.Name = "DataGridViewTextBoxColumn131"
        '
        'DataGridViewTextBoxColumn132
        '
        Me.DataGridViewTextBoxColumn132.DataPropertyName = "c_last12"
        Me.DataGridViewTextBoxColumn132.HeaderText = "c_last12"
        Me.DataGridViewTextBoxColumn132.Name = "DataGridViewTextBoxColumn132"
        '
        'DataGridViewTextBoxColumn133
        '
        Me.DataGridViewTextBoxColumn133.DataPropertyName = "c_prev01"
        Me.DataGridViewTextBoxColumn133.HeaderText = "c_prev01"
        Me.DataGridViewTextBoxColumn133.Name = "DataGridViewTextBoxColumn133"
        '
        'DataGridViewTextBoxColumn134
        '
        Me.DataGridViewTextBoxColumn134.DataPropertyName = "c_prev02"
        Me.DataGridViewTextBoxColumn134.HeaderText = "c_prev02"
        Me.DataGridViewTextBoxColumn134.Name = "DataGridViewTextBoxColumn134"
        '
        'DataGridViewTextBoxColumn135
        '
        Me.DataGridViewTextBoxColumn135.DataPropertyName = "c_prev03"
        Me.DataGridViewTextBoxColumn135.HeaderText = "c_prev03"
        Me.DataGridViewTextBoxColumn135.Name = "DataGridViewTextBoxColumn135"
        '
        'DataGridViewTextBoxColumn136
        '
        Me.DataGridViewTextBoxColumn136.DataPropertyName = "c_prev04"
        Me.DataGridViewTextBoxColumn136.HeaderText = "c_prev04"
        Me.DataGridViewTextBoxColumn136.Name = "DataGridViewTextBoxColumn136"
        '
        'DataGridViewTextBoxColumn137
        '
        Me.DataGridViewTextBoxColumn137.DataPropertyName = "c_prev05"
        Me.DataGridViewTextBoxColumn137.HeaderText = "c_prev05"
        Me.DataGridViewTextBoxColumn137.Name = "DataGridViewTextBoxColumn137"
        '
        'DataGridViewTextBoxColumn138
        '
        Me.DataGridViewTextBoxColumn138.DataPropertyName = "c_prev06"
        Me.DataGridViewTextBoxColumn138.HeaderText = "c_prev06"
        Me.DataGridViewTextBoxColumn138.Name = "DataGridViewTextBoxColumn138"
        '
        'DataGridViewTextBoxColumn139
        '
        Me.DataGridViewTextBoxColumn139.DataPropertyName = "c_prev07"
        Me.DataGridViewTextBoxColumn139.HeaderText = "c_prev07"
        Me.DataGridViewTextBoxColumn139.Name = "DataGridViewTextBoxColumn139"
        '
        'DataGridViewTextBoxColumn140
        '
        Me.DataGridViewTextBoxColumn140.DataPropertyName = "c_prev08"
        Me.DataGridViewTextBoxColumn140.HeaderText = "c_prev08"
        Me.DataGridViewTextBoxColumn140.Name = "DataGridViewTextBoxColumn140"
        '
        'DataGridViewTextBoxColumn141
        '
        Me.DataGridViewTextBoxColumn141.DataPropertyName = "c_prev09"
        Me.DataGridViewTextBoxColumn141.HeaderText = "c_prev09"
        Me.DataGridViewTextBoxColumn141.Name = "DataGridViewTextBoxColumn141"
        '
        'DataGridViewTextBoxColumn142
        '
        Me.DataGridViewTextBoxColumn142.DataPropertyName = "c_prev10"
        Me.DataGridViewTextBoxColumn142.HeaderText = "c_prev10"
        Me.DataGridViewTextBoxColumn142.Name = "DataGridViewTextBoxColumn142"
        '
        'DataGridViewTextBoxColumn143
        '
        Me.DataGridViewTextBoxColumn143.DataPropertyName = "c_prev11"
        Me.DataGridViewTextBoxColumn143.HeaderText = "c_prev11"
        Me.DataGridViewTextBoxColumn143.Name = "DataGridViewTextBoxColumn143"
        '
        'DataGridViewTextBoxColumn144
        '
        Me.DataGridViewTextBoxColumn144.DataPropertyName = "c_prev12"
        Me.DataGridViewTextBoxColumn144.HeaderText = "c_prev12"
        Me.DataGridViewTextBoxColumn144.Name = "DataGridViewTextBoxColumn144"
        '
        'DataGridViewTextBoxColumn145
        '
        Me.DataGridViewTextBoxColumn145.DataPropertyName = "c_discclass"
        Me.DataGridViewTextBoxColumn145.HeaderText = "c_discclass"
        Me.DataGridViewTextBoxColumn145.Name = "DataGridViewTextBoxColumn145"
        '
        'DataGridViewTextBoxColumn146
        '
        Me.DataGridViewTextBoxColumn146.DataPropertyName = "c_ctlock"
        Me.DataGridViewTextBoxColumn146.HeaderText = "c_ctlock"
        Me.DataGridViewTextBoxColumn146.Name = "DataGridViewTextBoxColumn146"
        '
        'DataGridViewCheckBoxColumn16
        '
        Me.DataGridViewCheckBoxColumn16.DataPropertyName = "c_salestax"
        Me.DataGridViewCheckBoxColumn16.HeaderText = "c_salestax"
        Me.DataGridViewCheckBoxColumn16.Name = "DataGridViewCheckBoxColumn16"
        '
        'DataGridViewCheckBoxColumn17
        '
        Me.DataGridViewCheckBoxColumn17.DataPropertyName = "c_taxitem"
        Me.DataGridViewCheckBoxColumn17.HeaderText = "c_taxitem"
        Me.DataGridViewCheckBoxColumn17.Name = "DataGridViewCheckBoxColumn17"
        '
        'DataGridViewCheckBoxColumn18
        '
        Me.DataGridViewCheckBoxColumn18.DataPropertyName = "c_prtstate"
        Me.DataGridViewCheckBoxColumn18.HeaderText = "c_prtstate"
        Me.DataGridViewCheckBoxColumn18.Name = "DataGridViewCheckBoxColumn18"
        '
        'DataGridViewTextBoxColumn147
        '
        Me.DataGridViewTextBoxColumn147.DataPropertyName = "c_crdlimit"
        Me.DataGridViewTextBoxColumn147.HeaderText = "c_crdlimit"
        Me.DataGridViewTextBoxColumn147.Name = "DataGridViewTextBoxColumn147"
        '
        'DataGridViewCheckBoxColumn19
        '
        Me.DataGridViewCheckBoxColumn19.DataPropertyName = "c_crdalert"
        Me.DataGridViewCheckBoxColumn19.HeaderText = "c_crdalert"
        Me.DataGridViewCheckBoxColumn19.Name = "DataGridViewCheckBoxColumn19"
        '
        'DataGridViewCheckBoxColumn20
        '
        Me.DataGridViewCheckBoxColumn20.DataPropertyName = "c_autoalert"
        Me.DataGridViewCheckBoxColumn20.HeaderText = "c_autoalert"
        Me.DataGridViewCheckBoxColumn20.Name = "DataGridViewCheckBoxColumn20"
        '
        'DataGridViewCheckBoxColumn21
        '
        Me.DataGridViewCheckBoxColumn21.DataPropertyName = "c_lockalert"
        Me.DataGridViewCheckBoxColumn21.HeaderText = "c_lockalert"
        Me.DataGridViewCheckBoxColumn21.Name = "DataGridViewCheckBoxColumn21"
        '
        'DataGridViewTextBoxColumn148
        '
        Me.DataGridViewTextBoxColumn148.DataPropertyName = "c_holddays"
        Me.DataGridViewTextBoxColumn148.HeaderText = "c_holddays"
        Me.DataGridViewTextBoxColumn148.Name = "DataGridViewTextBoxColumn148"
        '
        'DataGridViewTextBoxColumn149
        '
        Me.DataGridViewTextBoxColumn149.DataPropertyName = "c_balalert"
        Me.DataGridViewTextBoxColumn149.HeaderText = "c_balalert"
        Me.DataGridViewTextBoxColumn149.Name = "DataGridViewTextBoxColumn149"
        '
        'DataGridViewTextBoxColumn150
        '
        Me.DataGridViewTextBoxColumn150.DataPropertyName = "c_baldays"
        Me.DataGridViewTextBoxColumn150.HeaderText = "c_baldays"
        Me.DataGridViewTextBoxColumn150.Name = "DataGridViewTextBoxColumn150"
        '
        'DataGridViewCheckBoxColumn22
        '
        Me.DataGridViewCheckBoxColumn22.DataPropertyName = "c_colnotice"
        Me.DataGridViewCheckBoxColumn22.HeaderText = "c_colnotice"
        Me.DataGridViewCheckBoxColumn22.Name = "DataGridViewCheckBoxColumn22"
        '
        'DataGridViewTextBoxColumn151
        '
        Me.DataGridViewTextBoxColumn151.DataPropertyName = "c_colamt"
        Me.DataGridViewTextBoxColumn151.HeaderText = "c_colamt"
        Me.DataGridViewTextBoxColumn151.Name = "DataGridViewTextBoxColumn151"
        '
        'DataGridViewTextBoxColumn152
        '
        Me.DataGridViewTextBoxColumn152.DataPropertyName = "c_source"
        Me.DataGridViewTextBoxColumn152.HeaderText = "c_source"
        Me.DataGridViewTextBoxColumn152.Name = "DataGridViewTextBoxColumn152"
        '
        'DataGridViewTextBoxColumn153
        '
        Me.DataGridViewTextBoxColumn153.DataPropertyName = "c_title"
        Me.DataGridViewTextBoxColumn153.HeaderText = "c_title"
        Me.DataGridViewTextBoxColumn153.Name = "DataGridViewTextBoxColumn153"
        '
        'DataGridViewTextBoxColumn154
        '
        Me.DataGridViewTextBoxColumn154.DataPropertyName = "c_misc1"
        Me.DataGridViewTextBoxColumn154.HeaderText = "c_misc1"
        Me.DataGridViewTextBoxColumn154.Name = "DataGridViewTextBoxColumn154"
        '
        'DataGridViewTextBoxColumn155
        '
        Me.DataGridViewTextBoxColumn155.DataPropertyName = "c_misc2"
        Me.DataGridViewTextBoxColumn155.HeaderText = "c_misc2"
        Me.DataGridViewTextBoxColumn155.Name = "DataGridViewTextBoxColumn155"
        '
        'DataGridViewTextBoxColumn156
        '
        Me.DataGridViewTextBoxColumn156.DataPropertyName = "c_misc3"
        Me.DataGridViewTextBoxColumn156.HeaderText = "c_misc3"
        Me.DataGridViewTextBoxColumn156.Name = "DataGridViewTextBoxColumn156"
        '
        'DataGridViewTextBoxColumn157
        '
        Me.DataGridViewTextBoxColumn157.DataPropertyName = "c_misc4"
        Me.DataGridViewTextBoxColumn157.HeaderText = "c_misc4"
        Me.DataGridViewTextBoxColumn157.Name = "DataGridViewTextBoxColumn157"
        '
        'DataGridViewTextBoxColumn158
        '
        Me.DataGridViewTextBoxColumn158.DataPropertyName = "c_misc5"
        Me.DataGridViewTextBoxColumn158.HeaderText = "c_misc5"
        Me.DataGridViewTextBoxColumn158.Name = "DataGridViewTextBoxColumn158"
        '
        'DataGridViewCheckBoxColumn23
        '
        Me.DataGridViewCheckBoxColumn23.DataPropertyName = "c_maillist"
        Me.DataGridViewCheckBoxColumn23.HeaderText = "c_maillist"
        Me.DataGridViewCheckBoxColumn23.Name = "DataGridViewCheckBoxColumn23"
        '
        'DataGridViewTextBoxColumn159
        '
        Me.DataGridViewTextBoxColumn159.DataPropertyName = "c_mailname"
        Me.DataGridViewTextBoxColumn159.HeaderText = "c_mailname"
        Me.DataGridViewTextBoxColumn159.Name = "DataGridViewTextBoxColumn159"
        '
        'DataGridViewCheckBoxColumn24
        '
        Me.DataGridViewCheckBoxColumn24.DataPropertyName = "c_mailinv"
        Me.DataGridViewCheckBoxColumn24.HeaderText = "c_mailinv"
        Me.DataGridViewCheckBoxColumn24.Name = "DataGridViewCheckBoxColumn24"
        '
        'DataGridViewCheckBoxColumn25
        '
        Me.DataGridViewCheckBoxColumn25.DataPropertyName = "c_faxinv"
        Me.DataGridViewCheckBoxColumn25.HeaderText = "c_faxinv"
        Me.DataGridViewCheckBoxColumn25.Name = "DataGridViewCheckBoxColumn25"
        '
        'DataGridViewCheckBoxColumn26
        '
        Me.DataGridViewCheckBoxColumn26.DataPropertyName = "c_emailstm"
        Me.DataGridViewCheckBoxColumn26.HeaderText = "c_emailstm"
        Me.DataGridViewCheckBoxColumn26.Name = "DataGridViewCheckBoxColumn26"
        '
        'DataGridViewCheckBoxColumn27
        '
        Me.DataGridViewCheckBoxColumn27.DataPropertyName = "c_emailinv"
        Me.DataGridViewCheckBoxColumn27.HeaderText = "c_emailinv"
        Me.DataGridViewCheckBoxColumn27.Name = "DataGridViewCheckBoxColumn27"
        '
        'DataGridViewCheckBoxColumn28
        '
        Me.DataGridViewCheckBoxColumn28.DataPropertyName = "c_emaillist"
        Me.DataGridViewCheckBoxColumn28.HeaderText = "c_emaillist"
        Me.DataGridViewCheckBoxColumn28.Name = "DataGridViewCheckBoxColumn28"
        '
        'DataGridViewTextBoxColumn160
        '
        Me.DataGridViewTextBoxColumn160.DataPropertyName = "c_lstsync"
        Me.DataGridViewTextBoxColumn160.HeaderText = "c_lstsync"
        Me.DataGridViewTextBoxColumn160.Name = "DataGridViewTextBoxColumn160"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(7, 275)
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
        Me.Label5.Location = New System.Drawing.Point(12, 532)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(62, 15)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Zip Added"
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
        Me.Label8.Text = "Merge Bottom for Live Update..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Merge Top for Source Update..."
        '
        'm_CmdEmpty
        '
        Me.m_CmdEmpty.Location = New System.Drawing.Point(805, 301)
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
        'Billing2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 614)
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
        Me.Controls.Add(Me.BillingDataGridViewLive)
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
        Me.Name = "Billing2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Merge Billing Table"
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BillingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BillingBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BillingBindingNavigator.ResumeLayout(False)
        Me.BillingBindingNavigator.PerformLayout()
        CType(Me.BillingBindingSourceLive, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WelreRioCustomerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BillingDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TeldeTorDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BillingDataGridViewLive, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WelreRioSystemDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZipcodeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents m_CmdTargetLoad As System.Windows.Forms.Button
    Friend WithEvents m_CmdSourceLoad As System.Windows.Forms.Button
    Friend WithEvents BillingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BillingTableAdapter As AppendTools.CustomerDataSetTableAdapters.BillingTableAdapter
    Friend WithEvents BillingBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CmdSaveAll As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BillingTableAdapterLive As AppendTools.WelreRioCustomerDataSetTableAdapters.BillingTableAdapter
    Friend WithEvents DataGridViewTextBoxColumn81 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn82 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn83 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn84 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn85 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn86 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn87 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn88 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn89 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn90 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn91 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn92 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn93 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn94 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn95 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn96 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn97 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn98 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn99 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn100 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn101 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn102 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn103 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn104 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn105 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn106 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn107 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn15 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn108 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn109 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn110 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn111 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn112 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn113 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn114 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn115 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn116 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn117 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn118 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn119 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn120 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn121 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn122 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn123 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn124 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn125 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn126 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn127 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn128 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn129 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn130 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn131 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn132 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn133 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn134 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn135 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn136 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn137 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn138 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn139 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn140 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn141 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn142 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn143 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn144 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn145 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn146 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn16 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn17 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn18 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn147 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn19 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn20 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn21 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn148 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn149 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn150 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn22 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn151 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn152 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn153 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn154 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn155 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn156 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn157 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn158 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn23 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn159 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn24 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn25 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn26 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn27 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn28 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn160 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label

End Class

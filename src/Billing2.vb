Partial Public Class Billing2
    Inherits System.Windows.Forms.Form

    Friend WithEvents LoadDataThreadAD1 As LoadDataThreadAD
    ''' <summary>
    ''' The buttons are declared WithEvents so that Click handlers in this class can attach to them
    ''' through Handles clauses. Renaming one of these fields means renaming every Handles clause
    ''' that names it, or the project will not compile.
    ''' </summary>
    Friend WithEvents m_CmdMerge As System.Windows.Forms.Button
    ''' <summary>
    ''' A Label's Text property is a String, so a numeric count has to be converted to text before
    ''' it is assigned to this label or to m_TargetBefore, m_TargetAfter or m_NotAdded under Option
    ''' Strict On.
    ''' </summary>
    Friend WithEvents m_TotalSourceCnt As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents m_TargetBefore As System.Windows.Forms.Label
    Friend WithEvents m_TargetAfter As System.Windows.Forms.Label
    Friend WithEvents m_NotAdded As System.Windows.Forms.Label
    Friend WithEvents m_CmdMergeSource As System.Windows.Forms.Button
    Friend WithEvents m_CmdSaveSource As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents m_CmdEmpty As System.Windows.Forms.Button
    ''' <summary>
    ''' The field and its type have the same name. Inside this class an unqualified
    ''' TeldeTorDataDataSet resolves to the field, so the type has to be written in full as
    ''' AppendTools.TeldeTorDataDataSet.
    ''' </summary>
    Friend WithEvents TeldeTorDataDataSet As AppendTools.TeldeTorDataDataSet
    ''' <summary>
    ''' A BindingSource sits between a data source and the controls bound to it. It keeps a single
    ''' current position that all of those controls share, and it passes list changes on to them.
    ''' </summary>
    Friend WithEvents CustomersBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' The table adapter is typed for the Customers table in the TeldeTorDataDataSetTableAdapters
    ''' namespace. In the typed-dataset pattern, this is the object that reads rows from the
    ''' database into the DataSet and writes them back.
    ''' </summary>
    Friend WithEvents CustomersTableAdapter As AppendTools.TeldeTorDataDataSetTableAdapters.CustomersTableAdapter
    ''' <summary>
    ''' There is one grid column for each Customers field. The text columns display any cell value
    ''' as text.
    ''' </summary>
    Friend WithEvents CustomerIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TitleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FirstNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LastNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CompanyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AddressDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CityDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZIPDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ContactDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HomePhoneDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WorkPhoneDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FaxDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmailDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NotesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LocStreetDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LocCityDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LocDirectionsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LastServiceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OrigCostDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FollowCostDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A checkbox column draws a Boolean cell value as a tick box. Any data bound to the checkbox
    ''' columns therefore has to supply values that convert to Boolean, or the grid cannot show
    ''' them.
    ''' </summary>
    Friend WithEvents IslandDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents InActiveDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents NoWarrantyDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents CommercialDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents MonthChrgDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BatchDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AntMailDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents RodentBaitDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents RBCostDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClusFliesDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents QuarterlyDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents AntFreqDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RodentFreqDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClustFlyFreqDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CellPhoneDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OtherfreqDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OthertextDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CMPNumDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' The field and type names match here as well, so the type is qualified with AppendTools.
    ''' Within this class, a bare WelreRioSystemDataSet refers to the field.
    ''' </summary>
    Friend WithEvents WelreRioSystemDataSet As AppendTools.WelreRioSystemDataSet
    ''' <summary>
    ''' This BindingSource tracks its own current position, separate from CustomersBindingSource.
    ''' Moving one of them does not move the other.
    ''' </summary>
    Friend WithEvents ZipcodeBindingSource As System.Windows.Forms.BindingSource
End Class

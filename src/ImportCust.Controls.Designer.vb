Partial Class ImportCust
    Inherits System.Windows.Forms.Form

    Friend WithEvents m_CmdSourceLoad As System.Windows.Forms.Button
    
    Friend WithEvents BillingBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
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
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LoadDataThreadAD1 As LoadDataThreadAD
    Friend WithEvents m_CmdUpdateInvt As Button
    Friend WithEvents m_SourceHeader As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents TaldarenInventoryDataSet As TaldarenInventoryDataSet
    Friend WithEvents TableAdapterManagerTaldaren As AppendTools.TaldarenInventoryDataSetTableAdapters.TableAdapterManager
    Friend WithEvents InventoryBindingSourceLive As BindingSource
    Friend WithEvents m_CmdImport As Button
    Friend WithEvents Label5 As Label
    Friend WithEvents m_CmdSourceRemove As Button
    Friend WithEvents m_VersionNo As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents m_RadioUpdated As RadioButton
    Friend WithEvents m_RadioImported As RadioButton
    Friend WithEvents Label3 As Label
    Friend WithEvents m_RadioNotUpdated As RadioButton
    Friend WithEvents m_RadioAllSource As RadioButton
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Label6 As Label
    Friend WithEvents m_CheckBoxAlt1 As CheckBox
    Friend WithEvents m_CheckBoxSplitBox As CheckBox
    Friend WithEvents m_CheckBoxUnit As CheckBox
    Friend WithEvents m_CheckBoxJoin As CheckBox
    Friend WithEvents m_CheckBoxLength As CheckBox
    Friend WithEvents m_CheckBoxChop As CheckBox
    Friend WithEvents m_CheckBoxCost As CheckBox
    Friend WithEvents m_CheckBoxAlt4 As CheckBox
    Friend WithEvents m_CheckBoxAlt3 As CheckBox
    Friend WithEvents m_CheckBoxAlt2 As CheckBox
    Friend WithEvents m_CheckBoxDescrip As CheckBox
    Friend WithEvents m_CheckBoxRabbet As CheckBox
    Friend WithEvents m_CheckBoxHeight As CheckBox
    Friend WithEvents m_CheckBoxWidth As CheckBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Panel3 As Panel
    Friend WithEvents m_RadioItemNoChange As RadioButton
End Class

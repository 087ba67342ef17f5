Imports System.Runtime.InteropServices
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.IO
Imports System.Reflection
Imports System.Data.SqlClient
Imports Excel = Microsoft.Office.Interop.Excel
Imports eWinForm = System.Windows.Forms

Partial Public Class ImportCust
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs on the form's Load event. It fills ShipTo and then Billing into the one
    ''' EvmeRelCustomerDataSet that the live binding sources and TableAdapterManagerLive work
    ''' against. After that it works out the folder the program was loaded from and returns every
    ''' import option to its default before anything is shown.
    ''' </summary>
    Private Sub Billing_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.ShipToTableAdapterLive.Fill(Me.EvmeRelCustomerDataSet.ShipTo)
        Me.BillingTableAdapterLive.Fill(Me.EvmeRelCustomerDataSet.Billing)

        Dim strArgpath As String = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().GetName().CodeBase)

        ' The length is taken from the trimmed text and held in an Int16; the Mid call below
        ' slices using that length.
        Dim strLen As Int16 = Len(Trim(strArgpath))
        ' Mid is 1-based, so starting at character 7 drops the six characters of file:\. For
        ' file:\C:\Tools (14 characters) this is Mid(s, 7, 8), which gives C:\Tools.
        strArgpath = Mid(strArgpath, 7, strLen - 6)
        ' The shared vp_LoadDrive holds the trimmed folder path that the load worked out.
        vp_LoadDrive = Trim(strArgpath)

        ' The first view of the source table defaults to the imported customers; SetFilter reads
        ' this radio button when the source is loaded.
        m_RadioImported.Checked = True

        ' The item-number adjustment defaults to no change, and the insert text box is emptied.
        m_RadioItemNoChange.Checked = True
        m_AdjustItemNoInsertTextBox.Text = ""

        ' Each field-update check box starts unchecked, so no field is selected until the user
        ' picks it.
        m_CheckBoxDescrip.CheckState = CheckState.Unchecked

        m_CheckBoxAlt1.CheckState = CheckState.Unchecked
        m_CheckBoxAlt2.CheckState = CheckState.Unchecked
        m_CheckBoxAlt3.CheckState = CheckState.Unchecked
        m_CheckBoxAlt4.CheckState = CheckState.Unchecked

        m_CheckBoxChop.CheckState = CheckState.Unchecked
        m_CheckBoxCost.CheckState = CheckState.Unchecked
        m_CheckBoxHeight.CheckState = CheckState.Unchecked

        m_CheckBoxJoin.CheckState = CheckState.Unchecked
        m_CheckBoxLength.CheckState = CheckState.Unchecked
        m_CheckBoxRabbet.CheckState = CheckState.Unchecked

        m_CheckBoxSplitBox.CheckState = CheckState.Unchecked
        m_CheckBoxUnit.CheckState = CheckState.Unchecked
        m_CheckBoxWidth.CheckState = CheckState.Unchecked
        m_CheckBoxAdd.CheckState = CheckState.Unchecked
        ' m_ApplyUpdate is called after every option above has been reset, so it sees the default
        ' state.
        m_ApplyUpdate()

        ' Saving starts disabled when the form loads.
        CmdSaveAll.Enabled = False

    End Sub

    ''' <summary>
    ''' Fills the CustImport table of TaldarenInventoryDataSet from the source and then applies the
    ''' filter for the chosen radio button. The progress bar steps from 2 to 1 to 0 across the work
    ''' and is hidden at the end.
    ''' </summary>
    Private Sub m_CmdSourceLoad_Click(sender As Object, e As EventArgs) Handles m_CmdSourceLoad.Click

        p_ProGressBar(True, "Loading Source Import Data Table...", 2)

        CustImportTableAdapter.Fill(TaldarenInventoryDataSet.CustImport)

        p_ProGressBar(False, "Loading Source Import Data Table...", 1)
        ' The filter is applied after Fill, so the grid shows only the rows that match the current
        ' radio selection.
        SetFilter()
        p_ProGressBar(False, "Loading Source Import Data Table...", 0)
        v_WorkProGressBar.Hide()

    End Sub

    ''' <summary>
    ''' Builds a DataView row filter on c_updcode and c_taxid from whichever view radio button is
    ''' checked and sets it on CustImportBindingSource. LIKE with no wildcard acts as an equality
    ''' test here. The blocks are checked in turn, and a later checked button overwrites an earlier
    ''' one. If none is checked, the filter stays empty, so every loaded row is shown.
    ''' </summary>
    Private Sub SetFilter()

        Try

            Dim vl_Taxid As String = "C"
            Dim vl_Updcode As String = "A"

            Dim vl_DoAll As Boolean = False
            Dim vl_Filter As String = ""
            Dim vl_Filter2 As String = ""

            '*** Refine the filters based on what to import

            If m_RadioAllSource.Checked Then
                ' For the all view only vl_Filter2 is applied, so the grid shows rows where
                ' c_updcode is not A and c_taxid is not A.
                vl_Taxid = "A"
                vl_Updcode = "A"

                vl_Filter = "(c_updcode LIKE '" & vl_Updcode & "' AND " &
                "c_taxid LIKE '" & vl_Taxid & "')"

                vl_Filter2 = "(c_updcode NOT LIKE '" & vl_Updcode & "' AND " &
                "c_taxid NOT LIKE '" & vl_Taxid & "')"

                vl_DoAll = True

            End If

            '*** Show the Customers and Items imported

            If m_RadioImported.Checked Then
                vl_Taxid = "C"
                vl_Updcode = "A"

                ' Imported means c_taxid is C and c_updcode is anything other than A, so a row
                ' with c_updcode Y or N and c_taxid C is shown.
                vl_Filter = "(c_updcode NOT LIKE '" & vl_Updcode & "' AND " &
                "c_taxid LIKE '" & vl_Taxid & "')"

                vl_Filter2 = "(c_updcode NOT LIKE '" & vl_Updcode & "' AND " &
                "c_taxid NOT LIKE '" & vl_Taxid & "')"

                vl_DoAll = False

            End If

            '*** Customers and Items imported and marked as updated

            If m_RadioUpdated.Checked Then
                vl_Taxid = "C"
                vl_Updcode = "Y"

                ' Updated means c_updcode is Y and c_taxid is C.
                vl_Filter = "(c_updcode LIKE '" & vl_Updcode & "' AND " & "c_taxid LIKE '" & vl_Taxid & "')"

                vl_Filter2 = "(c_updcode NOT LIKE '" & vl_Updcode & "' AND " & "c_taxid NOT LIKE '" & vl_Taxid & "')"

                vl_DoAll = False

            End If

            '*** Customers and Items imported and marked as not updated

            If m_RadioNotUpdated.Checked Then
                vl_Taxid = "C"
                vl_Updcode = "N"

                ' Not updated means c_updcode is N and c_taxid is C.
                vl_Filter = "(c_updcode LIKE '" & vl_Updcode & "' AND " &
                "c_taxid LIKE '" & vl_Taxid & "')"

                vl_Filter2 = "(c_updcode NOT LIKE '" & vl_Updcode & "' AND " &
                "c_taxid NOT LIKE '" & vl_Taxid & "')"

                vl_DoAll = False

            End If

            ' Only the all view uses vl_Filter2; the other three views apply vl_Filter.
            If vl_DoAll = True Then
                CustImportBindingSource.Filter = vl_Filter2
            Else
                CustImportBindingSource.Filter = vl_Filter
            End If

        Catch ex As Exception

            ' If the filter fails, the message is shown and the binding source keeps its previous
            ' filter.
            MessageBox.Show(ex.Message)

        End Try

        ' m_ApplyUpdate runs after every filter change, including after a failure caught above.
        m_ApplyUpdate()

    End Sub

    ''' <summary>
    ''' Releases a COM object such as an Excel interop object. ReleaseComObject decrements the count
    ''' of references held on it. Because obj is passed ByVal, setting it to Nothing clears only
    ''' this parameter and leaves the caller's variable unchanged. GC.Collect sits in Finally, so it
    ''' runs whether or not the release throws.
    ''' </summary>
    Private Sub releaseObject(ByVal obj As Object)

        Try

            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing

        Catch ex As Exception

            obj = Nothing

        Finally

            GC.Collect()

        End Try

    End Sub

    ''' <summary>
    ''' Has no Handles clause, so no event is wired to it in this file. It assigns the shared
    ''' m_DataTablesUpd and then calls TrdLoadTables with T, in that order.
    ''' </summary>
    Private Sub m_CmdBilling_Click(sender As Object, e As EventArgs)

        m_DataTablesUpd = "123456789012TL"
        TrdLoadTables("T")

    End Sub


End Class

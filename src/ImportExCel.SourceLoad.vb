Imports System.Reflection
Imports System.IO

Partial Public Class ImportExCel
    Inherits System.Windows.Forms.Form

    Private Sub Billing_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        m_VersionNo.Text = "v1.08"
        ' CodeBase gives the assembly location as a URI rather than a plain path, so the directory
        ' taken from it still begins with a scheme prefix that is stripped below.
        Dim strPath As String = System.IO.Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly().GetName().CodeBase)
        Dim iChar As Int16 = Len(Trim(strPath))
        ' Mid keeps iChar - 6 characters from the seventh on, dropping the first six. For a
        ' 13-character string this keeps characters 7 to 13, seven in all.
        strPath = Mid(strPath, 7, iChar - 6)
        vp_LoadDrive = Trim(strPath)

        ' Selecting the imported filter here means the first load shows rows whose c_spare1 is 'C'
        ' and whose c_updcode is anything other than 'A'.
        m_RadioImported.Checked = True
        m_RadioItemNoChange.Checked = True

        m_AdjustItemNoInsertTextBox.Text = ""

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
        m_CheckBoxOnHand.CheckState = CheckState.Unchecked
        m_CheckBoxMultiWarehouce.CheckState = CheckState.Unchecked

        ' The radio buttons and check boxes are set before m_ApplyUpdate runs, so it sees the
        ' reset state. SetFilter calls it again after each filter change.
        m_ApplyUpdate()
        ' Saving stays off when the window opens; nothing in this file turns it back on.
        CmdSaveAll.Enabled = False

    End Sub

    Private Sub m_CmdSourceLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_CmdSourceLoad.Click

        Call Main.p_ProGressBar(True, "Loading Source Import Data Table...", 2)
        ' Fill loads the InvtImport table from the database. The progress bar is shown before this
        ' call and updated after it, because the load can take a while.
        Me.InvtImportTableAdapter.Fill(Me.TaldarenInventoryDataSet.InvtImport)
        Call Main.p_ProGressBar(False, "Loading Source Import Data Table...", 1)

        ' The filter is applied only after Fill, so the binding source narrows the rows that were
        ' just loaded.
        SetFilter()
        Call Main.p_ProGressBar(False, "Loading Source Import Data Table...", 0)

        ' The progress window is hidden directly once the last p_ProGressBar call has been made.
        DeclareSystemVar.v_WorkProGressBar.Hide()

    End Sub

    ''' <summary>
    ''' Builds a row filter for InvtImportBindingSource from the selected radio button. With no % or
    ''' _ wildcards, LIKE compares the whole value, so it behaves as an equality test. Because each
    ''' If block is separate, a later checked button overwrites the strings set by an earlier one.
    ''' </summary>
    Private Sub SetFilter()

        Try

            ' These defaults only matter if no radio is checked. In that case sFilter stays empty,
            ' bAllData stays False and the binding source gets an empty filter, so every row is
            ' shown.
            Dim sSource As String = "C"
            Dim sUpdated As String = "A"
            Dim bAllData As Boolean = False
            Dim sFilter As String = ""
            Dim sFilter2 As String = ""

            If m_RadioAllSource.Checked = True Then
                sSource = "A"
                sUpdated = "A"
                ' For the all-source choice, sFilter2 is used instead of this string. It keeps
                ' rows where c_updcode is not 'A' and c_spare1 is not 'A'.
                sFilter = "(c_updcode LIKE '" & sUpdated & "' AND c_spare1 LIKE '" & sSource & "')"
                sFilter2 = "(c_updcode NOT LIKE '" & sUpdated & "' AND c_spare1 NOT LIKE '" & sSource & "')"
                bAllData = True
            End If

            If m_RadioImported.Checked = True Then
                sSource = "C"
                sUpdated = "A"
                ' Example: a row with c_updcode 'Y' and c_spare1 'C' passes this imported filter
                ' and also the updated filter. It fails the not-updated filter, which needs
                ' c_updcode 'N'.
                sFilter = "(c_updcode NOT LIKE '" & sUpdated & "' AND c_spare1 LIKE '" & sSource & "')"
                sFilter2 = "(c_updcode NOT LIKE '" & sUpdated & "' AND c_spare1 NOT LIKE '" & sSource & "')"
                bAllData = False
            End If

            If m_RadioUpdated.Checked = True Then
                sSource = "C"
                sUpdated = "Y"
                sFilter = "(c_updcode LIKE '" & sUpdated & "' AND c_spare1 LIKE '" & sSource & "')"
                sFilter2 = "(c_updcode NOT LIKE '" & sUpdated & "' AND c_spare1 NOT LIKE '" & sSource & "')"
                bAllData = False
            End If
            If m_RadioNotUpdated.Checked = True Then
                sSource = "C"
                sUpdated = "N"
                sFilter = "(c_updcode LIKE '" & sUpdated & "' AND c_spare1 LIKE '" & sSource & "')"
                sFilter2 = "(c_updcode NOT LIKE '" & sUpdated & "' AND c_spare1 NOT LIKE '" & sSource & "')"
                bAllData = False
            End If

            ' Only the all-source choice sets bAllData, so it alone takes sFilter2. Each of the
            ' other choices uses its own sFilter.
            If bAllData = True Then
                InvtImportBindingSource.Filter = sFilter2
            Else
                InvtImportBindingSource.Filter = sFilter
            End If


        Catch ex As Exception
            ' A failure while building or setting the filter is shown to the user rather than
            ' thrown. The binding source then keeps the filter it had before.
            MessageBox.Show(ex.Message)

        End Try

        ' This call sits outside the Try, so it runs even when setting the filter failed.
        m_ApplyUpdate()

    End Sub


End Class

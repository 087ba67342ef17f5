''' <summary>
''' Runs one of two table-loading routines on its own thread and reports back only through events,
''' so a caller starts it with WhatThread and then waits for exactly one of LoadDataSetCancel,
''' LoadDataSetError or LoadDataSetComplete. The typed datasets and adapters below are used as
''' staging areas, and the public clone fields hold the rows that are handed back.
''' </summary>
Public Class LoadDataThreadAD
    Inherits System.ComponentModel.Component

#Region " Component Designer generated code "

    ''' <summary>
    ''' Chains to the parameterless constructor first so InitializeComponent runs, then registers
    ''' with the container so that disposing the container also disposes this component.
    ''' </summary>
    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        If (container IsNot Nothing) Then
            container.Add(Me)
        End If

    End Sub

    ''' <summary>
    ''' All field initialisers, including every typed dataset and table adapter below, run before
    ''' this body, so each instance owns its own adapters.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Component Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    'Component overrides dispose to clean up the component list.

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base Dispose always runs, even if disposing the child
        ' container throws.
        Try
            ' Managed children are only released when called from Dispose(); from a finalizer
            ' disposing is False and the container is left alone.
            If disposing Then
                If (Not (components) Is Nothing) Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    ' NOTE: The following procedure is required by the Component Designer
    ' It can be modified using the Component Designer.
    ' Do not modify it using the code editor.

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()

    End Sub

#End Region

    'A public variable to hold the worker thread object

    Public t_WorkerThread As System.Threading.Thread

    ''' <summary>
    ''' Trimmed form name from the last WhatThread call, used only to build the progress-bar titles.
    ''' </summary>
    Public t_ThisForm As String = "Default"
    ''' <summary>
    ''' Receives a schema-only copy of the source dataset for the chosen form (CustomerDataSet or
    ''' TeldeTorDataDataSet) and is filled table by table by the worker.
    ''' </summary>
    Public t_DataSetClone1 As System.Data.DataSet
    ''' <summary>
    ''' Receives a schema-only copy of WelreRioCustomerDataSet and collects the live Billing and
    ''' ShipTo rows.
    ''' </summary>
    Public t_DataSetClone2 As System.Data.DataSet
    ''' <summary>
    ''' Passed to LoadDataSetComplete as it stands; neither WhatThread nor the load routines assign
    ''' it.
    ''' </summary>
    Public t_DataSetClone3 As System.Data.DataSet
    Public t_DataSetClone4 As System.Data.DataSet

    ''' <summary>
    ''' Each flag enables one load stage and starts True; WhatThread sets it back to True on every
    ''' call before applying that call's arguments, so a table skipped last run is loaded again
    ''' unless skipped again.
    ''' </summary>
    Private t_DataTable1 As Boolean = True
    Private t_DataTable2 As Boolean = True
    Private t_DataTable3 As Boolean = True
    Private t_DataTable4 As Boolean = True
    Private t_DataTable5 As Boolean = True
    Private t_DataTable6 As Boolean = True
    Private t_DataTable7 As Boolean = True
    Private t_DataTable8 As Boolean = True
    Private t_DataTable9 As Boolean = True
    Private t_DataTable10 As Boolean = True
    Private t_DataTable11 As Boolean = True
    Private t_DataTable12 As Boolean = True

    ''' <summary>
    ''' Staging dataset: each adapter fills one of its tables, the rows are merged into a clone, and
    ''' the table is then cleared.
    ''' </summary>
    Private t_CustomerDataSet As New CustomerDataSet
    Private t_BillingTableAdapter As New CustomerDataSetTableAdapters.BillingTableAdapter
    Private t_ShipToTableAdapter As New CustomerDataSetTableAdapters.ShipToTableAdapter
    Private t_DiscountTableAdapter As New CustomerDataSetTableAdapters.DiscountTableAdapter
    Private t_CreditCardTableAdapter As New CustomerDataSetTableAdapters.CreditCardTableAdapter
    Private t_HistoryTableAdapter As New CustomerDataSetTableAdapters.HistoryTableAdapter

    ''' <summary>
    ''' Staging dataset for the live tables, used the same way as t_CustomerDataSet but merged into
    ''' t_DataSetClone2.
    ''' </summary>
    Private t_LiveCustomerDataSet As New WelreRioCustomerDataSet
    Private t_LiveBillingTableAdapter As New WelreRioCustomerDataSetTableAdapters.BillingTableAdapter
    Private t_LiveShipToTableAdapter As New WelreRioCustomerDataSetTableAdapters.ShipToTableAdapter
    Private t_LiveDiscountTableAdapter As New WelreRioCustomerDataSetTableAdapters.DiscountTableAdapter
    Private t_LiveCreditCardTableAdapter As New WelreRioCustomerDataSetTableAdapters.CreditCardTableAdapter
    Private t_LiveHistoryTableAdapter As New WelreRioCustomerDataSetTableAdapters.HistoryTableAdapter

    ''' <summary>
    ''' Staging dataset for the CentralExt path; only its Customers table is filled.
    ''' </summary>
    Private t_TeldeTorDataSet As New TeldeTorDataDataSet
    Private t_CustomersTableAdapter As New TeldeTorDataDataSetTableAdapters.CustomersTableAdapter

    ' Cancel Load DataSet Event
    Public Event LoadDataSetCancel()

    ' Load DataSet Completed Event 
    Public Event LoadDataSetComplete(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
    ' Load DataSet Error Event
    Public Event LoadDataSetError(ByRef t_TableName As String)
    ' Update Progress Bar Title Event
    Public Event UpdProgressBar(ByVal t_Title As String)


    ''' <summary>
    ''' Sets the stage flags and the clone datasets, then starts the worker for the named form. It
    ''' returns as soon as the thread starts; results arrive later through events raised on that
    ''' worker thread.
    ''' </summary>
    Public Sub WhatThread(ByVal ThisForm As String, _
                        ByVal tDataTable1 As String, _
                        ByVal tDataTable2 As String, _
                        ByVal tDataTable3 As String, _
                        ByVal tDataTable4 As String, _
                        ByVal tDataTable5 As String, _
                        ByVal tDataTable6 As String, _
                        ByVal tDataTable7 As String, _
                        ByVal tDataTable8 As String, _
                        ByVal tDataTable9 As String, _
                        ByVal tDataTable10 As String, _
                        ByVal tDataTable11 As String, _
                        ByVal tDataTable12 As String)

        ' All flags are reset here so no choice carries over from an earlier call on the same
        ' instance.
        t_DataTable1 = True
        t_DataTable2 = True
        t_DataTable3 = True
        t_DataTable4 = True
        t_DataTable5 = True
        t_DataTable6 = True
        t_DataTable7 = True
        t_DataTable8 = True
        t_DataTable9 = True
        t_DataTable10 = True
        t_DataTable11 = True
        t_DataTable12 = True


        ' Only the copy used for progress titles is trimmed; the Select Case below tests the
        ' untrimmed argument.
        t_ThisForm = Trim(ThisForm)


        ' An argument that trims to "na" skips that stage, so " na " also skips it; any other
        ' value, including an empty string, leaves the stage on.
        If Trim(tDataTable1) = "na" Then
            t_DataTable1 = False
        End If
        If Trim(tDataTable2) = "na" Then
            t_DataTable2 = False
        End If
        If Trim(tDataTable3) = "na" Then
            t_DataTable3 = False
        End If
        If Trim(tDataTable4) = "na" Then
            t_DataTable4 = False
        End If
        If Trim(tDataTable5) = "na" Then
            t_DataTable5 = False
        End If
        If Trim(tDataTable6) = "na" Then
            t_DataTable6 = False
        End If
        If Trim(tDataTable7) = "na" Then
            t_DataTable7 = False
        End If
        If Trim(tDataTable8) = "na" Then
            t_DataTable8 = False
        End If
        If Trim(tDataTable9) = "na" Then
            t_DataTable9 = False
        End If
        If Trim(tDataTable10) = "na" Then
            t_DataTable10 = False
        End If
        If Trim(tDataTable11) = "na" Then
            t_DataTable11 = False
        End If
        ' The twelfth argument never sets a flag; it is read only by the "Load" checks below,
        ' which decide whether fresh clones are built.
        t_DataTable12 = False


        ' Matching is exact on the untrimmed argument, so "Customer " matches neither case, no
        ' thread starts and no event is ever raised.
        Select Case ThisForm
            Case "Customer"

                ' Clones are built only when the twelfth argument trims to "Load"; with any other
                ' value the worker merges into whatever datasets the clone fields already hold
                ' from an earlier call.
                If Trim(tDataTable12) = "Load" Then
                    ' Clone copies the schema (tables, columns, constraints) but no rows, so the
                    ' worker's Tables("Billing") lookups find matching empty tables.
                    t_DataSetClone1 = t_CustomerDataSet.Clone()
                    t_DataSetClone1.Clear()
                    t_DataSetClone2 = t_LiveCustomerDataSet.Clone()
                    t_DataSetClone2.Clear()
                End If

                'The new thread...
                t_WorkerThread = New System.Threading.Thread(AddressOf LoadCustomer)
                'Mandatory, else..
                t_WorkerThread.SetApartmentState(System.Threading.ApartmentState.STA)
                't_WorkerThread is now background thread, very useful for remoting
                t_WorkerThread.IsBackground = True
                ' The apartment state has to be set before Start, because it cannot be changed
                ' once the thread is running. As a background thread it does not keep the process
                ' alive if the main form closes mid-load.
                t_WorkerThread.Start()

            ' Same setup as the Customer case, except the first clone takes the TeldeTorDataDataSet
            ' schema, which has the Customers table the CentralExt worker fills.
            Case "CentralExt"


                If Trim(tDataTable12) = "Load" Then
                    ' The CentralExt worker also looks up ShipTo, Discount, CreditCard and History
                    ' in this clone, so those lookups depend on which tables this dataset's schema
                    ' contains.
                    t_DataSetClone1 = t_TeldeTorDataSet.Clone()
                    t_DataSetClone1.Clear()
                    t_DataSetClone2 = t_LiveCustomerDataSet.Clone()
                    t_DataSetClone2.Clear()
                End If

                'The new thread...
                t_WorkerThread = New System.Threading.Thread(AddressOf LoadCentralExt)
                'Mandatory, else..
                t_WorkerThread.SetApartmentState(System.Threading.ApartmentState.STA)
                't_WorkerThread is now background thread, very useful for remoting
                t_WorkerThread.IsBackground = True
                t_WorkerThread.Start()


            Case Else


        End Select

    End Sub

    ''' <summary>
    ''' Worker body for the Customer form. Each enabled stage fills a staging table, replaces the
    ''' rows of the clone table with the same name, and empties the staging table. The cancel flag
    ''' is checked between stages, so a cancel request takes effect only after the current Fill and
    ''' Merge finish.
    ''' </summary>
    Private Sub LoadCustomer()


        ' Set the Current DateTime
        Dim t_DateTimeNow As String = Trim(Main.f_ReturnValuesC(24, 1))

        ' Holds the name of the table being loaded; it is set before each Fill so the Catch can
        ' report which table failed.
        Dim LoadStage As String

        ' An early cancel returns before any table is touched, leaving the clones as WhatThread
        ' built them.
        If v_CancelLoadDataSet = True Then
            RaiseEvent LoadDataSetCancel()
            Exit Sub
        End If


        ' Billing Table
        LoadStage = "default"

        ' Any exception in any stage ends the whole load. Tables loaded before it stay in the
        ' clones, but LoadDataSetComplete is not raised.
        Try ' We need to catch any error whilst loading table etc
            If t_DataTable1 = True Then
                ' Handlers run on this worker thread, so any handler that updates a control has to
                ' marshal the call to the UI thread itself.
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Source Billing Data....")
                LoadStage = "Billing"
                t_BillingTableAdapter.Fill(t_CustomerDataSet.Billing)
                ' Clearing the clone table first makes it hold only this run's rows instead of
                ' accumulating rows across repeated loads into the same clone.
                t_DataSetClone1.Tables(LoadStage).Clear()
                ' Merge copies the staging rows into the clone table, so the clone keeps its own
                ' copy after the staging table is cleared on the next line.
                t_DataSetClone1.Tables(LoadStage).Merge(t_CustomerDataSet.Billing)
                ' Emptying the staging table leaves t_CustomerDataSet with no rows between loads,
                ' ready for the next Fill.
                t_CustomerDataSet.Billing.Clear()
            End If

            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            ' ShipTo Table
            If t_DataTable2 = True Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Source ShipTo Data....")
                LoadStage = "ShipTo"
                t_ShipToTableAdapter.Fill(t_CustomerDataSet.ShipTo)
                t_DataSetClone1.Tables(LoadStage).Clear()
                t_DataSetClone1.Tables(LoadStage).Merge(t_CustomerDataSet.ShipTo)
                t_CustomerDataSet.ShipTo.Clear()
            End If

            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            ' Discount Table
            If t_DataTable3 = True Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Discount Data....")
                LoadStage = "Discount"
                t_DiscountTableAdapter.Fill(t_CustomerDataSet.Discount)
                t_DataSetClone1.Tables(LoadStage).Clear()
                t_DataSetClone1.Tables(LoadStage).Merge(t_CustomerDataSet.Discount)
                t_CustomerDataSet.Discount.Clear()
            End If

            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            ' CreditCard Table
            If t_DataTable4 = True Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Credit Card Data....")
                LoadStage = "CreditCard"
                t_CreditCardTableAdapter.Fill(t_CustomerDataSet.CreditCard)
                t_DataSetClone1.Tables(LoadStage).Clear()
                t_DataSetClone1.Tables(LoadStage).Merge(t_CustomerDataSet.CreditCard)
                t_CustomerDataSet.CreditCard.Clear()
            End If

            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            ' Live Billing Table
            If t_DataTable5 = True Then
                ' Live stages use the same table names as the source stages but target
                ' t_DataSetClone2, so a reported "Billing" or "ShipTo" failure can come from
                ' either dataset.
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Live Billing Data....")
                LoadStage = "Billing"
                t_LiveBillingTableAdapter.Fill(t_LiveCustomerDataSet.Billing)
                t_DataSetClone2.Tables(LoadStage).Clear()
                t_DataSetClone2.Tables(LoadStage).Merge(t_LiveCustomerDataSet.Billing)
                t_LiveCustomerDataSet.Billing.Clear()
            End If

            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            ' Live ShipTo Table
            If t_DataTable6 = True Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Live ShipTo Data....")
                LoadStage = "ShipTo"
                t_LiveShipToTableAdapter.Fill(t_LiveCustomerDataSet.ShipTo)
                t_DataSetClone2.Tables(LoadStage).Clear()
                t_DataSetClone2.Tables(LoadStage).Merge(t_LiveCustomerDataSet.ShipTo)
                t_LiveCustomerDataSet.ShipTo.Clear()
            End If

            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            ' History Table
            If t_DataTable7 = True Then
                ' History is loaded after both live stages, so cancelling before this point
                ' returns the source and live tables but no history rows.
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " AR History Data....")
                LoadStage = "History"
                t_HistoryTableAdapter.Fill(t_CustomerDataSet.History)
                t_DataSetClone1.Tables(LoadStage).Clear()
                t_DataSetClone1.Tables(LoadStage).Merge(t_CustomerDataSet.History)
                t_CustomerDataSet.History.Clear()
            End If

            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If


            ' Flags 8, 9 and 10 are set by WhatThread but no stage loads data for them; the cancel
            ' checks between them still run.
            If t_DataTable8 = True Then
            End If

            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            If t_DataTable9 = True Then
            End If

            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            If t_DataTable10 = True Then
            End If

            ' Raised only after every enabled stage succeeds and no cancel was seen. The clone
            ' references are passed ByRef, so a handler that assigns to a parameter replaces the
            ' matching public field.
            RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)
        Catch exp As Exception
            'Raise the event that badribward.
            RaiseEvent LoadDataSetError(LoadStage)
        End Try


    End Sub

    ''' <summary>
    ''' Worker body for the CentralExt form. It follows the same stage order, cancel checks and
    ''' error reporting as LoadCustomer, except that the first stage fills
    ''' TeldeTorDataDataSet.Customers instead of the source Billing table.
    ''' </summary>
    Private Sub LoadCentralExt()


        ' Set the Current DateTime
        Dim t_DateTimeNow As String = Trim(Main.f_ReturnValuesC(24, 1))

        Dim LoadStage As String

        ' As in LoadCustomer, a cancel seen before the first stage exits with every clone table
        ' still empty.
        If v_CancelLoadDataSet = True Then
            RaiseEvent LoadDataSetCancel()
            Exit Sub
        End If


        ' Customers Table
        LoadStage = "default"

        Try ' We need to catch any error whilst loading table etc
            If t_DataTable1 = True Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Source Billing Data....")
                LoadStage = "Customers"
                ' Only this first stage reads from the CentralExt dataset; every later source
                ' stage still uses the CustomerDataSet adapters and merges into t_DataSetClone1.
                t_CustomersTableAdapter.Fill(t_TeldeTorDataSet.Customers)
                ' The lookup is by name, so it needs a "Customers" table in t_DataSetClone1, which
                ' the CentralExt case of WhatThread provides when it builds the clone.
                t_DataSetClone1.Tables(LoadStage).Clear()
                t_DataSetClone1.Tables(LoadStage).Merge(t_TeldeTorDataSet.Customers)
                t_TeldeTorDataSet.Customers.Clear()
            End If

            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            ' ShipTo Table
            If t_DataTable2 = True Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Source ShipTo Data....")
                LoadStage = "ShipTo"
                ' The ShipTo, Discount, CreditCard and History stages below reuse the same staging
                ' tables as LoadCustomer. Clearing each one after its merge means rows from an
                ' earlier Customer load are not carried into this one.
                t_ShipToTableAdapter.Fill(t_CustomerDataSet.ShipTo)
                t_DataSetClone1.Tables(LoadStage).Clear()
                t_DataSetClone1.Tables(LoadStage).Merge(t_CustomerDataSet.ShipTo)
                t_CustomerDataSet.ShipTo.Clear()
            End If

            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            ' Discount Table
            If t_DataTable3 = True Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Discount Data....")
                LoadStage = "Discount"
                t_DiscountTableAdapter.Fill(t_CustomerDataSet.Discount)
                t_DataSetClone1.Tables(LoadStage).Clear()
                t_DataSetClone1.Tables(LoadStage).Merge(t_CustomerDataSet.Discount)
                t_CustomerDataSet.Discount.Clear()
            End If

            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            ' CreditCard Table
            If t_DataTable4 = True Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Credit Card Data....")
                LoadStage = "CreditCard"
                t_CreditCardTableAdapter.Fill(t_CustomerDataSet.CreditCard)
                t_DataSetClone1.Tables(LoadStage).Clear()
                t_DataSetClone1.Tables(LoadStage).Merge(t_CustomerDataSet.CreditCard)
                t_CustomerDataSet.CreditCard.Clear()
            End If

            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            ' Live Billing Table
            If t_DataTable5 = True Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Live Billing Data....")
                LoadStage = "Billing"
                ' Live rows go to t_DataSetClone2, which both workers build from the
                ' WelreRioCustomerDataSet schema, so the live stages are the same on either path.
                t_LiveBillingTableAdapter.Fill(t_LiveCustomerDataSet.Billing)
                t_DataSetClone2.Tables(LoadStage).Clear()
                t_DataSetClone2.Tables(LoadStage).Merge(t_LiveCustomerDataSet.Billing)
                t_LiveCustomerDataSet.Billing.Clear()
            End If

            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            ' Live ShipTo Table
            If t_DataTable6 = True Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Live ShipTo Data....")
                LoadStage = "ShipTo"
                t_LiveShipToTableAdapter.Fill(t_LiveCustomerDataSet.ShipTo)
                t_DataSetClone2.Tables(LoadStage).Clear()
                t_DataSetClone2.Tables(LoadStage).Merge(t_LiveCustomerDataSet.ShipTo)
                t_LiveCustomerDataSet.ShipTo.Clear()
            End If

            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            ' History Table
            If t_DataTable7 = True Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " AR History Data....")
                LoadStage = "History"
                ' If this is the last enabled stage, t_CustomerDataSet.History is empty again once
                ' it finishes, matching the state every other staging table is left in.
                t_HistoryTableAdapter.Fill(t_CustomerDataSet.History)
                t_DataSetClone1.Tables(LoadStage).Clear()
                t_DataSetClone1.Tables(LoadStage).Merge(t_CustomerDataSet.History)
                t_CustomerDataSet.History.Clear()
            End If

            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If


            If t_DataTable8 = True Then
            End If

            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            If t_DataTable9 = True Then
            End If

            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            ' After this check there is no further cancel test, so a cancel requested during the
            ' last enabled stage still ends with LoadDataSetComplete.
            If t_DataTable10 = True Then
            End If

            ' Raised only once all enabled stages succeed and no cancel was seen; the ByRef
            ' arguments let a handler replace the public clone fields, as on the Customer path.
            RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)
        Catch exp As Exception
            'Raise the event that badribward.
            RaiseEvent LoadDataSetError(LoadStage)
        End Try


    End Sub


End Class

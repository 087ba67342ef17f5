<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class MainMenu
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
        Dim MainMemoryPanel As System.Windows.Forms.Panel
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainMenu))
        Me.MainMemoryGCusage = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.MainMemoryLimit = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.MainMemoryUsage = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.MainTotalMemory = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.MainMemoryAvail = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.m_CmdBilling = New System.Windows.Forms.Button()
        Me.m_CmdSrvAcct = New System.Windows.Forms.Button()
        Me.MainInfo = New System.Windows.Forms.TextBox()
        Me.CmdUpdBilling = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.m_CmdBillingExt = New System.Windows.Forms.Button()
        Me.m_CmdServiceExt = New System.Windows.Forms.Button()
        Me.m_CmdInvtUpdTALDAREN = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.m_CmdImportData = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.m_CmdSalesCall = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.m_CmdImportDataCust = New System.Windows.Forms.Button()
        MainMemoryPanel = New System.Windows.Forms.Panel()
        MainMemoryPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainMemoryPanel
        '
        MainMemoryPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        MainMemoryPanel.Controls.Add(Me.MainMemoryGCusage)
        MainMemoryPanel.Controls.Add(Me.Label8)
        MainMemoryPanel.Controls.Add(Me.MainMemoryLimit)
        MainMemoryPanel.Controls.Add(Me.Label7)
        MainMemoryPanel.Controls.Add(Me.Label3)
        MainMemoryPanel.Controls.Add(Me.MainMemoryUsage)
        MainMemoryPanel.Controls.Add(Me.Label6)
        MainMemoryPanel.Controls.Add(Me.MainTotalMemory)
        MainMemoryPanel.Controls.Add(Me.Label4)
        MainMemoryPanel.Controls.Add(Me.MainMemoryAvail)
        MainMemoryPanel.Controls.Add(Me.Label5)
        MainMemoryPanel.Location = New System.Drawing.Point(456, 139)
        MainMemoryPanel.Name = "MainMemoryPanel"
        MainMemoryPanel.Size = New System.Drawing.Size(244, 120)
        MainMemoryPanel.TabIndex = 28
        '
        'MainMemoryGCusage
        '
        Me.MainMemoryGCusage.Location = New System.Drawing.Point(120, 70)
        Me.MainMemoryGCusage.MaxLength = 35
        Me.MainMemoryGCusage.Name = "MainMemoryGCusage"
        Me.MainMemoryGCusage.ReadOnly = True
        Me.MainMemoryGCusage.Size = New System.Drawing.Size(110, 20)
        Me.MainMemoryGCusage.TabIndex = 31
        Me.MainMemoryGCusage.TabStop = False
        Me.MainMemoryGCusage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 74)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(99, 13)
        Me.Label8.TabIndex = 30
        Me.Label8.Text = "GC.Memory Usage:"
        '
        'MainMemoryLimit
        '
        Me.MainMemoryLimit.Location = New System.Drawing.Point(195, 92)
        Me.MainMemoryLimit.MaxLength = 35
        Me.MainMemoryLimit.Name = "MainMemoryLimit"
        Me.MainMemoryLimit.ReadOnly = True
        Me.MainMemoryLimit.Size = New System.Drawing.Size(35, 20)
        Me.MainMemoryLimit.TabIndex = 29
        Me.MainMemoryLimit.TabStop = False
        Me.MainMemoryLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(162, 96)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(31, 13)
        Me.Label7.TabIndex = 28
        Me.Label7.Text = "Limit:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(111, 15)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "Memory Monitor"
        '
        'MainMemoryUsage
        '
        Me.MainMemoryUsage.Location = New System.Drawing.Point(120, 92)
        Me.MainMemoryUsage.MaxLength = 35
        Me.MainMemoryUsage.Name = "MainMemoryUsage"
        Me.MainMemoryUsage.ReadOnly = True
        Me.MainMemoryUsage.Size = New System.Drawing.Size(35, 20)
        Me.MainMemoryUsage.TabIndex = 26
        Me.MainMemoryUsage.TabStop = False
        Me.MainMemoryUsage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 96)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(81, 13)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "Memory Usage:"
        '
        'MainTotalMemory
        '
        Me.MainTotalMemory.Location = New System.Drawing.Point(120, 27)
        Me.MainTotalMemory.MaxLength = 35
        Me.MainTotalMemory.Name = "MainTotalMemory"
        Me.MainTotalMemory.ReadOnly = True
        Me.MainTotalMemory.Size = New System.Drawing.Size(110, 20)
        Me.MainTotalMemory.TabIndex = 22
        Me.MainTotalMemory.TabStop = False
        Me.MainTotalMemory.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 31)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(111, 13)
        Me.Label4.TabIndex = 21
        Me.Label4.Text = "Total System Memory:"
        '
        'MainMemoryAvail
        '
        Me.MainMemoryAvail.Location = New System.Drawing.Point(120, 49)
        Me.MainMemoryAvail.MaxLength = 35
        Me.MainMemoryAvail.Name = "MainMemoryAvail"
        Me.MainMemoryAvail.ReadOnly = True
        Me.MainMemoryAvail.Size = New System.Drawing.Size(110, 20)
        Me.MainMemoryAvail.TabIndex = 24
        Me.MainMemoryAvail.TabStop = False
        Me.MainMemoryAvail.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 53)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(93, 13)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "Memory Available:"
        '
        'm_CmdBilling
        '
        Me.m_CmdBilling.Location = New System.Drawing.Point(18, 29)
        Me.m_CmdBilling.Name = "m_CmdBilling"
        Me.m_CmdBilling.Size = New System.Drawing.Size(75, 23)
        Me.m_CmdBilling.TabIndex = 0
        Me.m_CmdBilling.Text = "Billing"
        Me.m_CmdBilling.UseVisualStyleBackColor = True
        '
        'm_CmdSrvAcct
        '
        Me.m_CmdSrvAcct.Location = New System.Drawing.Point(18, 56)
        Me.m_CmdSrvAcct.Name = "m_CmdSrvAcct"
        Me.m_CmdSrvAcct.Size = New System.Drawing.Size(75, 23)
        Me.m_CmdSrvAcct.TabIndex = 1
        Me.m_CmdSrvAcct.Text = "Service"
        Me.m_CmdSrvAcct.UseVisualStyleBackColor = True
        '
        'MainInfo
        '
        Me.MainInfo.AcceptsReturn = True
        Me.MainInfo.BackColor = System.Drawing.Color.GhostWhite
        Me.MainInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainInfo.ForeColor = System.Drawing.Color.Navy
        Me.MainInfo.Location = New System.Drawing.Point(353, 0)
        Me.MainInfo.MaxLength = 5000
        Me.MainInfo.Multiline = True
        Me.MainInfo.Name = "MainInfo"
        Me.MainInfo.ReadOnly = True
        Me.MainInfo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.MainInfo.Size = New System.Drawing.Size(350, 51)
        Me.MainInfo.TabIndex = 2
        Me.MainInfo.TabStop = False
        '
        'CmdUpdBilling
        '
        Me.CmdUpdBilling.Location = New System.Drawing.Point(109, 29)
        Me.CmdUpdBilling.Name = "CmdUpdBilling"
        Me.CmdUpdBilling.Size = New System.Drawing.Size(125, 23)
        Me.CmdUpdBilling.TabIndex = 29
        Me.CmdUpdBilling.Text = "Update Billing"
        Me.CmdUpdBilling.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 95)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(225, 20)
        Me.Label1.TabIndex = 30
        Me.Label1.Text = "Riverside Pest Control"
        '
        'm_CmdBillingExt
        '
        Me.m_CmdBillingExt.Location = New System.Drawing.Point(18, 122)
        Me.m_CmdBillingExt.Name = "m_CmdBillingExt"
        Me.m_CmdBillingExt.Size = New System.Drawing.Size(75, 23)
        Me.m_CmdBillingExt.TabIndex = 31
        Me.m_CmdBillingExt.Text = "Billing"
        Me.m_CmdBillingExt.UseVisualStyleBackColor = True
        '
        'm_CmdServiceExt
        '
        Me.m_CmdServiceExt.Location = New System.Drawing.Point(109, 122)
        Me.m_CmdServiceExt.Name = "m_CmdServiceExt"
        Me.m_CmdServiceExt.Size = New System.Drawing.Size(75, 23)
        Me.m_CmdServiceExt.TabIndex = 32
        Me.m_CmdServiceExt.Text = "Service"
        Me.m_CmdServiceExt.UseVisualStyleBackColor = True
        '
        'm_CmdInvtUpdTALDAREN
        '
        Me.m_CmdInvtUpdTALDAREN.Location = New System.Drawing.Point(287, 191)
        Me.m_CmdInvtUpdTALDAREN.Name = "m_CmdInvtUpdTALDAREN"
        Me.m_CmdInvtUpdTALDAREN.Size = New System.Drawing.Size(75, 23)
        Me.m_CmdInvtUpdTALDAREN.TabIndex = 34
        Me.m_CmdInvtUpdTALDAREN.Text = "Inventory"
        Me.m_CmdInvtUpdTALDAREN.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 164)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(161, 20)
        Me.Label2.TabIndex = 33
        Me.Label2.Text = "EvmeRel 2015 Utility"
        '
        'm_CmdImportData
        '
        Me.m_CmdImportData.Location = New System.Drawing.Point(18, 191)
        Me.m_CmdImportData.Name = "m_CmdImportData"
        Me.m_CmdImportData.Size = New System.Drawing.Size(75, 23)
        Me.m_CmdImportData.TabIndex = 35
        Me.m_CmdImportData.Text = "Import Data"
        Me.m_CmdImportData.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(287, 216)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(76, 15)
        Me.Label9.TabIndex = 36
        Me.Label9.Text = "Custom Only"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(27, 215)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(55, 15)
        Me.Label10.TabIndex = 37
        Me.Label10.Text = "Inventory"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(11, 6)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(156, 20)
        Me.Label11.TabIndex = 38
        Me.Label11.Text = "WelreRio 2012 Utility"
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(8, 84)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(250, 5)
        Me.Label12.TabIndex = 39
        '
        'Label13
        '
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(8, 157)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(250, 5)
        Me.Label13.TabIndex = 40
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(206, 216)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(76, 15)
        Me.Label14.TabIndex = 42
        Me.Label14.Text = "Custom Only"
        '
        'm_CmdSalesCall
        '
        Me.m_CmdSalesCall.Location = New System.Drawing.Point(206, 191)
        Me.m_CmdSalesCall.Name = "m_CmdSalesCall"
        Me.m_CmdSalesCall.Size = New System.Drawing.Size(75, 23)
        Me.m_CmdSalesCall.TabIndex = 41
        Me.m_CmdSalesCall.Text = "Sales Call"
        Me.m_CmdSalesCall.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(110, 215)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(66, 15)
        Me.Label15.TabIndex = 44
        Me.Label15.Text = "Customers"
        '
        'm_CmdImportDataCust
        '
        Me.m_CmdImportDataCust.Location = New System.Drawing.Point(106, 191)
        Me.m_CmdImportDataCust.Name = "m_CmdImportDataCust"
        Me.m_CmdImportDataCust.Size = New System.Drawing.Size(75, 23)
        Me.m_CmdImportDataCust.TabIndex = 43
        Me.m_CmdImportDataCust.Text = "Import Data"
        Me.m_CmdImportDataCust.UseVisualStyleBackColor = True
        '
        'MainMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(704, 261)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.m_CmdImportDataCust)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.m_CmdSalesCall)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.m_CmdImportData)
        Me.Controls.Add(Me.m_CmdInvtUpdTALDAREN)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.m_CmdServiceExt)
        Me.Controls.Add(Me.m_CmdBillingExt)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CmdUpdBilling)
        Me.Controls.Add(MainMemoryPanel)
        Me.Controls.Add(Me.MainInfo)
        Me.Controls.Add(Me.m_CmdSrvAcct)
        Me.Controls.Add(Me.m_CmdBilling)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(720, 300)
        Me.MinimumSize = New System.Drawing.Size(720, 300)
        Me.Name = "MainMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AppendTools"
        MainMemoryPanel.ResumeLayout(False)
        MainMemoryPanel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents m_CmdBilling As Button
    Friend WithEvents m_CmdSrvAcct As Button
    Friend WithEvents MainInfo As TextBox
    Friend WithEvents MainMemoryGCusage As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents MainMemoryLimit As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents MainMemoryUsage As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents MainTotalMemory As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents MainMemoryAvail As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents CmdUpdBilling As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents m_CmdBillingExt As Button
    Friend WithEvents m_CmdServiceExt As Button
    Friend WithEvents m_CmdInvtUpdTALDAREN As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents m_CmdImportData As Button
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents m_CmdSalesCall As Button
    Friend WithEvents Label15 As Label
    Friend WithEvents m_CmdImportDataCust As Button
End Class

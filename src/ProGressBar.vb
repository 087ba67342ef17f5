''' <summary>
''' The one progress window that p_ProGressBar shows and steps (v_WorkProGressBar). Cancel sets
''' v_CancelLoadDataSet for the loader; closing it only hides it, so it can be shown again.
''' </summary>
Public Class ProGressBar
    Inherits System.Windows.Forms.Form

    Friend WithEvents m_ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents m_CmdCancel As System.Windows.Forms.Button

    Public Sub New()
        Me.m_ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.m_CmdCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        Me.m_ProgressBar.Location = New System.Drawing.Point(12, 12)
        Me.m_ProgressBar.Size = New System.Drawing.Size(360, 23)
        Me.m_CmdCancel.Location = New System.Drawing.Point(297, 45)
        Me.m_CmdCancel.Size = New System.Drawing.Size(75, 23)
        Me.m_CmdCancel.Text = "Cancel"
        Me.ClientSize = New System.Drawing.Size(384, 80)
        Me.Controls.Add(Me.m_ProgressBar)
        Me.Controls.Add(Me.m_CmdCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TopMost = True
        Me.ResumeLayout(False)
    End Sub

    Private Sub m_CmdCancel_Click(sender As Object, e As EventArgs) Handles m_CmdCancel.Click
        v_CancelLoadDataSet = True
    End Sub

    ' Under Mono a modal screen disables every window already created, hidden ones too, so the
    ' window is enabled again each time it is shown, for Cancel to be clicked.
    Private Sub ProGressBar_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then Me.Enabled = True
    End Sub

    Private Sub ProGressBar_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Me.Hide()
        End If
    End Sub

End Class

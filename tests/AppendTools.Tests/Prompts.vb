Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Answers the program's modal message boxes for a test, as a user would, and keeps their texts
''' and titles.
''' </summary>
Friend Module Prompts

    Public ReadOnly Shown As New List(Of String)
    Public ReadOnly Captions As New List(Of String)
    Private ReadOnly Pending As New Queue(Of DialogResult)
    Private WithEvents Clicker As System.Windows.Forms.Timer

    ' Queue the answers to the next message boxes, in order; boxes beyond them get Yes/OK.
    Public Sub AnswerNext(ParamArray answers() As DialogResult)
        Shown.Clear()
        Captions.Clear()
        Pending.Clear()
        For Each a In answers
            Pending.Enqueue(a)
        Next
        If Clicker IsNot Nothing Then Clicker.Dispose()
        Clicker = New System.Windows.Forms.Timer With {.Interval = 20}
        Clicker.Start()
    End Sub

    Private Sub Clicker_Tick(sender As Object, e As EventArgs) Handles Clicker.Tick
        For Each f As Form In Application.OpenForms
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                Shown.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                Captions.Add(f.Text)
                Dim a = If(Pending.Count > 0, Pending.Dequeue(), DialogResult.None)
                If a = DialogResult.None Then a = If(f.Controls.OfType(Of Button).Any(Function(b) b.DialogResult = DialogResult.Yes), DialogResult.Yes, DialogResult.OK)
                f.DialogResult = a
                Exit For
            End If
        Next
    End Sub

End Module

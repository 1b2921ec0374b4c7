''' <summary>
''' Answers the modal dialogs that the program opens while a test waits in one of its calls: a timer
''' on the test's thread finds each new dialog, keeps a message box's text and runs the next reply.
''' A dialog with no reply left is closed.
''' </summary>
Public Module Dialogs
    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly Replies As New Queue(Of Action(Of Form))
    Private ReadOnly Answered As New HashSet(Of Form)
    Private WithEvents Timer As New Timer With {.Interval = 100}

    Public Sub Answer(ParamArray Replies() As Action(Of Form))
        Messages.Clear()
        Dialogs.Replies.Clear()
        For Each Reply In Replies
            Dialogs.Replies.Enqueue(Reply)
        Next
        Timer.Start()
    End Sub

    Public ReadOnly Accept As Action(Of Form) = Sub(Dialog) Dialog.AcceptButton.PerformClick()

    Public ReadOnly Cancel As Action(Of Form) = Sub(Dialog) Dialog.CancelButton.PerformClick()

    ''' <summary>
    ''' Types a file name into a file dialog and accepts it.
    ''' </summary>
    Public Function SaveAs(ByVal FileName As String) As Action(Of Form)
        Return Sub(Dialog)
                   AllControls(Dialog).OfType(Of ComboBox)().First(Function(Box) Box.DropDownStyle = ComboBoxStyle.DropDown).Text = FileName
                   Dialog.AcceptButton.PerformClick()
               End Sub
    End Function

    Private Function AllControls(ByVal Parent As Control) As IEnumerable(Of Control)
        Return Parent.Controls.Cast(Of Control)().SelectMany(Function(Child) {Child}.Concat(AllControls(Child)))
    End Function

    Private Sub Timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer.Tick
        Dim Dialog As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(Open) Open.Modal AndAlso Open.Visible AndAlso Not Answered.Contains(Open))
        If Dialog Is Nothing Then Return
        Answered.Add(Dialog)
        ' Mono's message box keeps its text in this field of its own form.
        Dim Text = Dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        If Text IsNot Nothing Then Messages.Add(CStr(Text.GetValue(Dialog)))
        If Replies.Count > 0 Then Replies.Dequeue()(Dialog) Else Dialog.Close()
    End Sub
End Module

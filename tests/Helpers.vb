<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Answers each modal dialog that a job opens (InputBox, MsgBox, MessageBox, OpenFileDialog) while it
' lives: types the answer into the dialog's text or file name box, clicks OK or Open, and keeps the
' message that a message box showed.
Friend NotInheritable Class DialogAnswerer
    Implements IDisposable

    Private ReadOnly Answer As String
    Private ReadOnly Ticker As New Timer With {.Interval = 100}
    Public ReadOnly Messages As New List(Of String)

    Public Sub New(Optional answer As String = "")
        Me.Answer = answer
        AddHandler Ticker.Tick, AddressOf AnswerDialogs
        Ticker.Start()
    End Sub

    Private Sub AnswerDialogs(sender As Object, e As EventArgs)
        For Each dialog In Application.OpenForms.Cast(Of Form)().Where(Function(form) Not TypeOf form Is Form1).ToList()
            ' Mono's message box draws its text itself and keeps it in this field.
            Dim message = dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            If message IsNot Nothing Then Messages.Add(CStr(message.GetValue(dialog)))
            For Each box In dialog.Controls.OfType(Of TextBox)()
                box.Text = Answer
            Next
            For Each box In dialog.Controls.OfType(Of ComboBox)().Where(Function(combo) combo.DropDownStyle = ComboBoxStyle.DropDown)
                box.Text = Answer
            Next
            dialog.Controls.OfType(Of Button)().First(Function(button) button.Text = "OK" OrElse button.Text = "Open").PerformClick()
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Ticker.Dispose()
    End Sub

End Class

Friend Module Windows

    ' Form1 as Sub Main creates it, shown, with the given tab picked as a user would pick it.
    Function ShownAt(tab As Integer) As Form1
        Dim window As New Form1()
        window.Show()
        window.TabControl1.SelectedIndex = tab
        Return window
    End Function

End Module

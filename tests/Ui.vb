Imports System.Reflection

''' <summary>
''' Drives the forms as a user would, on the test thread: answers the modal message boxes and file
''' dialogs that the code opens (they never hang a test), keeps what each message box said, and
''' pumps the message loop while waiting for an outcome.
''' </summary>
Friend Module Ui

    ''' <summary>
    ''' Each entry answers one dialog: a DialogResult, a path to type into a file dialog, or what a
    ''' user does in one of GalleRen's own dialogs (an Action(Of Form)).
    ''' </summary>
    Private ReadOnly answers As New Queue(Of Object)
    ''' <summary>Each message box shown: its caption, a "|" and its text.</summary>
    Public ReadOnly Said As New List(Of String)
    Private ReadOnly answered As New List(Of Form)
    Private WithEvents watcher As New Timer With {.Interval = 50}

    Public Sub Answer(ByVal ParamArray replies() As Object)
        answers.Clear()
        answered.Clear()
        Said.Clear()
        For Each reply As Object In replies
            answers.Enqueue(reply)
        Next
        watcher.Start()
    End Sub

    Private Sub watcher_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles watcher.Tick
        For Each form As Form In Application.OpenForms
            If form.Modal AndAlso form.Visible AndAlso Not answered.Contains(form) Then
                answered.Add(form)
                Dim reply As Object = If(answers.Count > 0, answers.Dequeue(), DialogResult.Cancel)
                If TypeOf reply Is Action(Of Form) Then
                    ' Later, outside this tick, so that a dialog the action opens is answered too.
                    form.BeginInvoke(CType(reply, Action(Of Form)), form)
                ElseIf TypeOf reply Is String Then
                    Dim controls As Control() = form.Controls.Cast(Of Control)().ToArray()
                    controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = CStr(reply)
                    controls.OfType(Of Button)().First(Function(b) b.Text = "Save" OrElse b.Text = "Open").PerformClick()
                Else
                    Said.Add(Question(form))
                    form.DialogResult = CType(reply, DialogResult)
                End If
                Return
            End If
        Next
    End Sub

    ''' <summary>What a message box asks: its caption, a "|" and its text.</summary>
    Public Function Question(ByVal form As Form) As String
        Dim text As FieldInfo = form.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        Return form.Text & "|" & If(text Is Nothing, "", CStr(text.GetValue(form)))
    End Function

    ''' <summary>Pumps the message loop until the condition holds, failing after the timeout.</summary>
    Public Sub WaitUntil(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 20)
        Dim deadline As Date = Date.Now.AddSeconds(seconds)
        Do Until condition()
            If Date.Now > deadline Then Assert.Fail("Timed out waiting")
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

End Module

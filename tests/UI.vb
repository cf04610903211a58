Imports System.Collections.Concurrent
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs test code on one thread, as the program runs its forms on one UI thread: the default form
''' instances (My.Forms) belong to the thread that first asks for them.
''' </summary>
Module UI

    Private ReadOnly Work As New BlockingCollection(Of Action)

    Private ReadOnly Worker As Thread = StartWorker()

    Private Function StartWorker() As Thread
        Dim t As New Thread(Sub()
                                AddHandler Application.Idle, AddressOf ReplyWhenShown
                                For Each item In Work.GetConsumingEnumerable()
                                    item()
                                Next
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    Sub Run(ByVal body As Action)
        Dim failure As Exception = Nothing
        Replies.Clear()
        Using done As New ManualResetEventSlim()
            Work.Add(Sub()
                         Try
                             body()
                         Catch ex As Exception
                             failure = ex
                         Finally
                             done.Set()
                         End Try
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>When the dialog is next shown, fill types into it and then its OK button (or
    ''' Cancel button) is clicked, as a person would. Returns the handler, to remove it when the
    ''' dialog must not be shown.</summary>
    Function Answer(ByVal form As Form, ByVal fill As Action, Optional ByVal ok As Boolean = True) As EventHandler
        Dim shown As EventHandler = Nothing
        shown = Sub(sender, e)
                    If Not form.Visible Then Return
                    RemoveHandler Application.Idle, shown
                    fill()
                    If ok Then form.AcceptButton.PerformClick() Else form.CancelButton.PerformClick()
                End Sub
        AddHandler Application.Idle, shown
        Return shown
    End Function

    ''' <summary>Shows the episode window and clicks one of its buttons or menu items.</summary>
    Sub Press(ByVal main As Form, ByVal button As Object)
        main.Show()
        button.PerformClick()
    End Sub

    ''' <summary>Clicks the episode window's button, then types into the dialog it opens and
    ''' clicks OK.</summary>
    Sub Ok(ByVal main As Form, ByVal button As Object, ByVal dialog As Form, ByVal fill As Action)
        Answer(dialog, fill)
        Press(main, button)
    End Sub

    ''' <summary>Clicks the episode window's button, then OK in the dialog it opens before
    ''' anything is chosen; a dialog still open after that is cancelled.</summary>
    Sub OkUnchosen(ByVal main As Form, ByVal button As Object, ByVal dialog As Form)
        Answer(dialog, Sub() dialog.AcceptButton.PerformClick(), False)
        Press(main, button)
    End Sub

    Private ReadOnly Replies As New Queue(Of String)

    Private Answered As Form

    ''' <summary>Answers the next prompts and file dialogs, one reply each in order, as a person
    ''' would: a full path is typed into a file dialog's name box before its Save or Open button
    ''' is pressed; any other reply is the text of the button to press.</summary>
    Sub Reply(ByVal ParamArray answers As String())
        For Each given As String In answers
            Replies.Enqueue(given)
        Next
    End Sub

    Private Sub ReplyWhenShown(ByVal sender As Object, ByVal e As EventArgs)
        Dim box = Application.OpenForms.Cast(Of Form)().LastOrDefault()
        If box Is Nothing OrElse box Is Answered OrElse Not box.Visible OrElse box.GetType().Assembly IsNot GetType(Form).Assembly Then Return
        ' A file dialog's window is shown again for the dialog's next use.
        Answered = box
        AddHandler box.VisibleChanged, Sub() Answered = Nothing
        Dim reply = If(Replies.Count = 0, "", Replies.Dequeue())
        ' One that the test does not expect is cancelled, so that the test fails instead of waiting.
        Dim button = If(box.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text = reply), box.CancelButton)
        If IO.Path.IsPathRooted(reply) Then
            box.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = reply
            button = box.AcceptButton
        End If
        button.PerformClick()
    End Sub

    ''' <summary>Runs the body in a new, empty working folder, which it is given and which is
    ''' removed afterwards. The save dialogs start in the user's desktop folder, which must be
    ''' there too.</summary>
    Sub InTempFolder(ByVal body As Action(Of String))
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(folder)
        Dim before = Environment.CurrentDirectory
        Environment.CurrentDirectory = folder
        IO.Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.Desktop))
        Try
            body(folder)
        Finally
            Environment.CurrentDirectory = before
            IO.Directory.Delete(folder, True)
        End Try
    End Sub

End Module

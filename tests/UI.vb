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

    ''' <summary>Confirms the save dialog with this file name, as the user's OK in it would:
    ''' the dialog raises FileOk. The name is relative to a new, empty working folder, which the
    ''' body is given and which is removed afterwards.</summary>
    Sub SaveInTempFolder(ByVal dialog As FileDialog, ByVal name As String, ByVal body As Action(Of String))
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(folder)
        Dim before = Environment.CurrentDirectory
        Environment.CurrentDirectory = folder
        Try
            dialog.FileName = name
            GetType(FileDialog).GetMethod("OnFileOk", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(dialog, {New ComponentModel.CancelEventArgs()})
            body(folder)
        Finally
            Environment.CurrentDirectory = before
            IO.Directory.Delete(folder, True)
        End Try
    End Sub

End Module

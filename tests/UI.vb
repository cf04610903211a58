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

    ''' <summary>Shows the main form and clicks one of its buttons; when the dialog it opens is
    ''' shown, fill types into it and then clicks the button it names.</summary>
    Sub Click(ByVal main As Form, ByVal button As Object, ByVal dialog As Form, ByVal fill As Func(Of Button))
        Dim shown As EventHandler = Nothing
        shown = Sub(sender, e)
                    RemoveHandler dialog.Shown, shown
                    fill().PerformClick()
                End Sub
        AddHandler dialog.Shown, shown
        main.Show()
        button.PerformClick()
    End Sub

End Module

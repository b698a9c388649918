Imports System.Collections.Concurrent
Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program's forms live on one thread, as in the program; every test runs its steps there.
''' </summary>
Module UI
    ''' <summary>
    ''' Steps wait here, and the worker runs them one at a time in the order added.
    ''' </summary>
    Private ReadOnly work As New BlockingCollection(Of Action)
    ''' <summary>
    ''' Started once when the module is first used, so every test shares this thread and its forms.
    ''' </summary>
    Private ReadOnly worker As Thread = StartWorker()

    Private Function StartWorker() As Thread
        Dim t As New Thread(Sub()
                                For Each step_ As Action In work.GetConsumingEnumerable()
                                    step_()
                                Next
                            End Sub)
        t.IsBackground = True
        ' Windows Forms needs a single-threaded apartment, which must be set before Start.
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    Public Sub Run(action As Action)
        Dim failure As Exception = Nothing
        Using done As New ManualResetEventSlim
            work.Add(Sub()
                         Try
                             action()
                         Catch ex As Exception
                             failure = ex
                         Finally
                             done.Set()
                         End Try
                     End Sub)
            ' Blocks the test until the step finishes, whether it passed or failed.
            done.Wait()
        End Using
        ' A failure inside the step is rethrown on the test's thread with its original stack
        ' trace.
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub
End Module

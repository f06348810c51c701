Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Runtime.ExceptionServices

' The forms' default instances (My.Forms) belong to the thread that made them, so every test runs
' its body on this one UI thread, one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module UiThread
    Private ReadOnly Work As New BlockingCollection(Of Action)
    Private ReadOnly Worker As Thread = StartWorker()

    Private Function StartWorker() As Thread
        Dim Worker As New Thread(Sub()
                                     For Each Body In Work.GetConsumingEnumerable()
                                         Body()
                                     Next
                                 End Sub) With {.IsBackground = True}
        Worker.SetApartmentState(ApartmentState.STA)
        Worker.Start()
        Return Worker
    End Function

    Public Sub Run(Body As Action)
        Dim Failure As ExceptionDispatchInfo = Nothing
        Dim Done As New ManualResetEventSlim
        Work.Add(Sub()
                     Try
                         Body()
                     Catch ex As Exception
                         Failure = ExceptionDispatchInfo.Capture(ex)
                     End Try
                     Done.Set()
                 End Sub)
        Done.Wait()
        If Failure IsNot Nothing Then Failure.Throw()
    End Sub

    ''' <summary>
    ''' Runs the UI thread's messages until Condition holds or Seconds have passed; returns whether it held.
    ''' </summary>
    Public Function WaitUntil(Condition As Func(Of Boolean), Optional Seconds As Double = 5) As Boolean
        Dim Watch = Stopwatch.StartNew()
        Do
            Application.DoEvents()
            If Condition() Then Return True
            Thread.Sleep(20)
        Loop While Watch.Elapsed.TotalSeconds < Seconds
        Return False
    End Function

    ''' <summary>
    ''' Calls one of the control's own event methods, as a click or press of the mouse does.
    ''' </summary>
    Public Sub Simulate(Target As Control, Method As String, Args As EventArgs)
        GetType(Control).GetMethod(Method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Target, {Args})
    End Sub
End Module

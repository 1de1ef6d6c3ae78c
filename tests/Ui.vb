Imports System.Runtime.ExceptionServices
Imports System.Threading

''' <summary>
''' Runs test code on one UI thread with a message loop, as the program's forms need: the default
''' form instances (Form1, ViewSource, ...) belong to the thread that first uses them.
''' </summary>
Public Module Ui
    Private Anchor As Form

    Private Sub Start()
        ' The tests never reach past this machine: every address but loopback goes to a closed
        ' port (the program opens its command line, here the runner's, in its first tab).
        Net.WebRequest.DefaultWebProxy = New Net.WebProxy("http://127.0.0.1:9/", False, {"127\.0\.0\.1"})
        Dim ready As New ManualResetEvent(False)
        Dim thread As New Thread(Sub()
                                     Anchor = New Form With {.ShowInTaskbar = False}
                                     Dim unused = Anchor.Handle
                                     ready.Set()
                                     Application.Run()
                                 End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.IsBackground = True
        thread.Start()
        ready.WaitOne()
    End Sub

    ''' <summary>Runs the action on the UI thread and rethrows what it throws.</summary>
    Public Sub Run(action As Action)
        If Anchor Is Nothing Then Start()
        Dim failure As Exception = Nothing
        Anchor.Invoke(Sub()
                          Try
                              action()
                          Catch ex As Exception
                              failure = ex
                          End Try
                      End Sub)
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>On the UI thread: pumps messages until the condition holds or the time is up.</summary>
    Public Function WaitFor(condition As Func(Of Boolean), Optional seconds As Integer = 20) As Boolean
        Dim deadline As Date = Date.Now.AddSeconds(seconds)
        Do Until condition() OrElse Date.Now > deadline
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
        Return condition()
    End Function

    ''' <summary>Closes the next message box or dialog that opens, answering it with the result given.</summary>
    Public Sub Answer(result As DialogResult, Optional typed As String = Nothing)
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each open As Form In Application.OpenForms
                                       If open.Modal Then
                                           timer.Stop()
                                           If typed IsNot Nothing Then
                                               For Each box In open.Controls.OfType(Of TextBox)()
                                                   box.Text = typed
                                               Next
                                           End If
                                           open.DialogResult = result
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
    End Sub
End Module

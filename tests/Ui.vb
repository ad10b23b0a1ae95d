Imports System.Reflection
Imports ShowPublic_IP

''' <summary>
''' The tests' one UI thread: a message loop of its own, on which every form is created, shown and
''' driven, as the program's own thread would.
''' </summary>
Friend Module Ui

    Private ReadOnly context As SynchronizationContext = StartLoop()

    Private Function StartLoop() As SynchronizationContext
        Dim found As SynchronizationContext = Nothing
        Dim ready As New ManualResetEvent(False)
        Dim loopThread As New Thread(Sub()
                                         found = New WindowsFormsSynchronizationContext()
                                         ready.Set()
                                         Application.Run()
                                     End Sub)
        loopThread.IsBackground = True
        loopThread.SetApartmentState(ApartmentState.STA)
        loopThread.Start()
        ready.WaitOne()
        Return found
    End Function

    ''' <summary>Runs work on the UI thread; what it throws is thrown here.</summary>
    Public Function OnUi(Of T)(work As Func(Of T)) As T
        Dim result As T
        Dim thrown As Exception = Nothing
        context.Send(Sub()
                         Try
                             result = work()
                         Catch ex As Exception
                             thrown = ex
                         End Try
                     End Sub, Nothing)
        If thrown IsNot Nothing Then Throw thrown
        Return result
    End Function

    Public Sub OnUi(work As Action)
        OnUi(Function()
                 work()
                 Return True
             End Function)
    End Sub

    ''' <summary>Waits up to 20 seconds for the condition, checked on the UI thread.</summary>
    Public Sub WaitFor(condition As Func(Of Boolean))
        Dim deadline = DateTime.Now.AddSeconds(20)
        While Not OnUi(condition)
            Assert.True(DateTime.Now < deadline, "timed out")
            Thread.Sleep(100)
        End While
    End Sub

    ''' <summary>
    ''' Shows a new Form1 and waits until its update check has answered and, unless the stand-in
    ''' is to fail it, its lookup has hidden the spinners.
    ''' </summary>
    Public Function OpenForm(Optional lookupFails As Boolean = False) As Form1
        Dim form = OnUi(Function()
                            Dim shown As New Form1()
                            shown.Show()
                            Return shown
                        End Function)
        WaitFor(Function() form.lbcekupdate.Text <> "Check for Updates ..." AndAlso (lookupFails OrElse Not form.PictureBox1.Visible))
        Return form
    End Function

    ''' <summary>Raises a control's event through its protected On... method, as a click would.</summary>
    Public Sub Raise(control As Control, method As String, args As EventArgs)
        OnUi(Sub() control.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {args.GetType()}, Nothing).Invoke(control, {args}))
    End Sub

    Public Sub Click(link As LinkLabel)
        Raise(link, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(link.Links(0)))
    End Sub
End Module

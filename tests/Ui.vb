Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the tests' steps on one STA thread with a message loop, as the program's own UI thread: the
''' forms' default instances belong to the thread that makes them.
''' </summary>
Friend Module Ui
    Private ReadOnly Host As Control = StartHost()

    Private Function StartHost() As Control
        Dim made As New ManualResetEvent(False)
        Dim host As Control = Nothing
        Dim thread As New Thread(Sub()
                                     host = New Control()
                                     Dim handle As IntPtr = host.Handle
                                     made.Set()
                                     Application.Run()
                                 End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.IsBackground = True
        thread.Start()
        made.WaitOne()
        ' Ends the loop before the test run unloads, so that no window is left to the finalizers.
        AddHandler AppDomain.CurrentDomain.DomainUnload, Sub()
                                                             Run(Sub()
                                                                     For Each form As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                                                         form.Dispose()
                                                                     Next
                                                                     host.Dispose()
                                                                     Application.ExitThread()
                                                                 End Sub)
                                                             thread.Join()
                                                         End Sub
        Return host
    End Function

    Public Sub Run(ByVal steps As Action)
        Dim failure As ExceptionDispatchInfo = Nothing
        Host.Invoke(New MethodInvoker(Sub()
                                          Try
                                              steps()
                                          Catch ex As Exception
                                              failure = ExceptionDispatchInfo.Capture(ex)
                                          End Try
                                      End Sub))
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>The program's main window as the program makes it, new for each test, and no Form2.</summary>
    Public Function NewForm1() As Form1
        My.MyProject.Forms.Form2 = Nothing
        My.MyProject.Forms.Form1 = Nothing
        My.MyProject.Forms.Form1.Show()
        Return My.MyProject.Forms.Form1
    End Function

    ''' <summary>
    ''' Does what opens a modal box and answers the box from a timer: a message box is closed, an
    ''' input box gets the reply and OK. Returns the box's caption and text, or Nothing if none opened.
    ''' </summary>
    Public Function Answer(ByVal opens As Action, Optional ByVal reply As String = Nothing) As String()
        Dim seen As String() = Nothing
        Using timer As New System.Windows.Forms.Timer()
            timer.Interval = 50
            AddHandler timer.Tick, Sub()
                                       For Each box As Form In Application.OpenForms
                                           If Not box.Modal Then Continue For
                                           timer.Stop()
                                           Dim text As FieldInfo = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                           If text IsNot Nothing Then
                                               seen = {box.Text, CStr(text.GetValue(box))}
                                               box.Close()
                                           Else
                                               seen = {box.Text, box.Controls.OfType(Of Label)().First().Text}
                                               box.Controls.OfType(Of TextBox)().First().Text = reply
                                               box.AcceptButton.PerformClick()
                                           End If
                                           Exit For
                                       Next
                                   End Sub
            timer.Start()
            opens()
        End Using
        Return seen
    End Function
End Module

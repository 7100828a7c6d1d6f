Imports System.Reflection
Imports System.Runtime.ExceptionServices

''' <summary>
''' Test helpers. One thread with a message loop holds every form of the tests, as the program's
''' own thread does, and timers on it answer the dialogs and message boxes that the forms open.
''' </summary>
Friend Module Ui
    Private ReadOnly pump As Control = StartPump()

    Private Function StartPump() As Control
        Dim made As Control = Nothing
        Dim ready As New Threading.ManualResetEvent(False)
        Dim loopThread As New Threading.Thread(Sub()
                                                   made = New Control()
                                                   made.CreateControl()
                                                   ready.Set()
                                                   Application.Run()
                                               End Sub)
        loopThread.IsBackground = True
        loopThread.SetApartmentState(Threading.ApartmentState.STA)
        loopThread.Start()
        ready.WaitOne()
        ' Ends the loop before Mono aborts the thread at exit, as an abort in the middle of a
        ' paint makes a finalizer throw and the run exit with 1.
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub()
                                                            made.BeginInvoke(New MethodInvoker(AddressOf Application.ExitThread))
                                                            loopThread.Join()
                                                        End Sub
        Return made
    End Function

    ''' <summary>
    ''' Runs a test's body on the forms' thread; what it throws fails the test.
    ''' </summary>
    Sub Run(ByVal body As Action)
        Dim failure As ExceptionDispatchInfo = Nothing
        pump.Invoke(New MethodInvoker(Sub()
                                          Try
                                              body()
                                          Catch ex As Exception
                                              failure = ExceptionDispatchInfo.Capture(ex)
                                          End Try
                                      End Sub))
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>
    ''' Pumps messages until the condition holds or the time is up, and returns the condition.
    ''' </summary>
    Function WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Double = 20) As Boolean
        Dim ends As Date = Date.Now.AddSeconds(seconds)
        Do Until condition() OrElse Date.Now > ends
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return condition()
    End Function

    ''' <summary>
    ''' Starts a timer that waits for a window of the runtime's own (a file, colour or font dialog,
    ''' or a message box) with a button of this text, types fileName into its file name box when
    ''' one is given, and clicks the button. The timer stops once it has answered.
    ''' </summary>
    Function Answer(ByVal buttonText As String, Optional ByVal fileName As String = Nothing) As Windows.Forms.Timer
        Dim poll As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler poll.Tick, Sub()
                                  For Each shown As Form In Application.OpenForms
                                      If Not shown.Visible OrElse shown.GetType().Assembly IsNot GetType(Form).Assembly Then Continue For
                                      Dim button As Button = Find(Of Button)(shown).FirstOrDefault(Function(b) b.Visible AndAlso b.Text.Replace("&", "") = buttonText)
                                      If button Is Nothing Then Continue For
                                      poll.Stop()
                                      If fileName IsNot Nothing Then
                                          Find(Of ComboBox)(shown).First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = fileName
                                      End If
                                      button.PerformClick()
                                      Return
                                  Next
                              End Sub
        poll.Start()
        Return poll
    End Function

    Private Iterator Function Find(Of T As Control)(ByVal parent As Control) As IEnumerable(Of T)
        For Each child As Control In parent.Controls
            If TypeOf child Is T Then Yield DirectCast(child, T)
            For Each inner As T In Find(Of T)(child)
                Yield inner
            Next
        Next
    End Function

    ''' <summary>
    ''' Raises a control's Click as a mouse click does, or a link label's LinkClicked.
    ''' </summary>
    Sub Click(ByVal target As Control)
        Dim link As LinkLabel = TryCast(target, LinkLabel)
        If link IsNot Nothing Then
            Invoke(link, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(link.Links(0)))
        Else
            Invoke(target, "OnClick", EventArgs.Empty)
        End If
    End Sub

    ''' <summary>
    ''' Calls a method that the form keeps to itself, such as ProcessDialogKey.
    ''' </summary>
    Sub Invoke(ByVal target As Object, ByVal name As String, ByVal ParamArray args() As Object)
        Dim found As MethodInfo = target.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Try
            found.Invoke(target, args)
        Catch ex As TargetInvocationException
            ExceptionDispatchInfo.Capture(ex.InnerException).Throw()
        End Try
    End Sub

    ''' <summary>
    ''' Clicks into the control and presses keys with xdotool ("a b c ctrl+s"), as a user does.
    ''' This runs on the test's thread, so the forms' own message loop takes the keys as it takes a
    ''' user's. It waits until done holds, then a moment more for the loop to finish with the keys.
    ''' </summary>
    Sub Press(ByVal target As Control, ByVal keys As String, ByVal done As Func(Of Boolean))
        Dim centre As Point
        Run(Sub() centre = target.PointToScreen(New Point(target.Width \ 2, target.Height \ 2)))
        Process.Start("xdotool", String.Format("mousemove {0} {1} click 1 key {2}", centre.X, centre.Y, keys)).WaitForExit()
        WaitFor(done)
        Threading.Thread.Sleep(500)
    End Sub

    ''' <summary>
    ''' Shows a new Form1, with a new ad and Customize window, as the program starts it and, once
    ''' the ad offers its skip prompt, clicks it. The ad's countdown runs fast here; the start tests
    ''' keep its real pace.
    ''' </summary>
    Function OpenEditor() As Form1
        Program.MyProject.Forms.Form1 = Nothing
        Program.MyProject.Forms.Ads = Nothing
        Program.MyProject.Forms.Form3 = Nothing
        Program.MyProject.Forms.Ads.Waiter.Interval = 1
        SkipAd()
        Program.MyProject.Forms.Form1.Show()
        Return Program.MyProject.Forms.Form1
    End Function

    ''' <summary>
    ''' Clicks the ad's prompt as soon as it takes clicks.
    ''' </summary>
    Sub SkipAd()
        Dim poll As New Windows.Forms.Timer With {.Interval = 20}
        AddHandler poll.Tick, Sub()
                                  If Program.MyProject.Forms.Ads.adlab.Enabled Then
                                      poll.Stop()
                                      Click(Program.MyProject.Forms.Ads.adlab)
                                  End If
                              End Sub
        poll.Start()
    End Sub

    ''' <summary>
    ''' A new empty folder for the files of one test.
    ''' </summary>
    Function NewFolder() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "mfwebeditor-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Return folder
    End Function
End Module

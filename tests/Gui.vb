''' <summary>
''' What the tests share: the GPS receiver stand-in, waiting on the form's own Timer, and
''' answering a modal dialog as a user would.
''' </summary>
Module Gui
    Private Receiver As Process

    ''' <summary>
    ''' Writes the sentences to gps&lt;Port&gt;.txt and starts stubs/gps-receiver on that file as
    ''' COM&lt;Port&gt; in the working directory. Rewriting the file changes what it sends next.
    ''' </summary>
    Sub StartReceiver(ByVal Port As Integer, ByVal ParamArray Sentences() As String)
        File.WriteAllLines("gps" & Port & ".txt", Sentences)
        ' A receiver that was killed leaves its link behind.
        File.Delete("COM" & Port)
        ' The tests run in tests/bin/Debug/net48.
        Dim mStart As New ProcessStartInfo(Path.GetFullPath("../../../../stubs/gps-receiver"), Port & " gps" & Port & ".txt")
        mStart.UseShellExecute = False
        Receiver = Process.Start(mStart)
        Assert.True(WaitFor(Function() File.Exists("COM" & Port)))
    End Sub

    Sub StopReceiver()
        If Receiver IsNot Nothing AndAlso Not Receiver.HasExited Then Receiver.Kill()
    End Sub

    ''' <summary>
    ''' Pumps the events, the form's Timer among them, until the condition holds or 30 seconds
    ''' pass.
    ''' </summary>
    Function WaitFor(ByVal Condition As Func(Of Boolean)) As Boolean
        Dim mUntil As Date = Now.AddSeconds(30)
        Do Until Condition()
            If Now > mUntil Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return True
    End Function

    ''' <summary>
    ''' Starts a Timer that hands the next modal dialog to Answer. Start it before the click that
    ''' opens the dialog: it ticks inside the dialog's own message loop.
    ''' </summary>
    Sub AnswerDialog(ByVal Answer As Action(Of Form))
        Dim mTimer As New Timer()
        mTimer.Interval = 200
        AddHandler mTimer.Tick, Sub()
                                    For Each mForm As Form In Application.OpenForms
                                        If mForm.Modal Then
                                            mTimer.Stop()
                                            Answer(mForm)
                                            Exit For
                                        End If
                                    Next
                                End Sub
        mTimer.Start()
    End Sub

    ''' <summary>
    ''' Reads a private field of Mono's dialogs, whose controls and text are not public.
    ''' </summary>
    Function Field(ByVal Owner As Object, ByVal Name As String) As Object
        Dim mType As Type = Owner.GetType()
        Const mFlags As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        Do While mType.GetField(Name, mFlags) Is Nothing
            mType = mType.BaseType
        Loop
        Return mType.GetField(Name, mFlags).GetValue(Owner)
    End Function
End Module

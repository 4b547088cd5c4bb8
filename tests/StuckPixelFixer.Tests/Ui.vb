Imports Stuck_Pixel_Fixer.My

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's own forms as a user would. Each test runs on a thread of its own, so it
''' gets the program's default instances new.
''' </summary>
Module Ui

    ReadOnly Property Forms As MyProject.MyForms
        Get
            Return MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Runs body on a new thread, then disposes the forms it opened.
    ''' </summary>
    Sub Run(body As Action)
        Dim failure As Exception = Nothing
        Dim thread As New Threading.Thread(Sub()
                                               Try
                                                   body()
                                               Catch ex As Exception
                                                   failure = ex
                                               End Try
                                               For Each form As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                                   form.Dispose()
                                               Next
                                               Application.DoEvents()
                                           End Sub)
        thread.IsBackground = True
        thread.SetApartmentState(Threading.ApartmentState.STA)
        thread.Start()
        Assert.True(thread.Join(30000), "The forms did not finish within 30 seconds.")
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>
    ''' Once a form titled title is shown, acts on it; this answers a modal dialog from inside its loop.
    ''' </summary>
    Sub WhenShown(title As String, act As Action(Of Form))
        Dim timer As New Timer With {.Interval = 20}
        AddHandler timer.Tick, Sub()
                                   Dim shown = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Visible AndAlso f.Text = title)
                                   If shown Is Nothing Then Return
                                   timer.Stop()
                                   act(shown)
                               End Sub
        timer.Start()
    End Sub

    Sub Answer(reply As DialogResult)
        WhenShown("Question...", Sub(question) question.DialogResult = reply)
    End Sub

    ''' <summary>
    ''' Lets the program's timers tick for the given time.
    ''' </summary>
    Sub Wait(milliseconds As Integer)
        Dim clock = Stopwatch.StartNew()
        Do While clock.ElapsedMilliseconds < milliseconds
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
    End Sub

    ''' <summary>
    ''' Start in the main window, then OK in "Monitor Type?" with black and white or the preselected colour.
    ''' </summary>
    Sub ChooseMonitor(blackAndWhite As Boolean)
        Forms.frmMain.Show()
        WhenShown("Monitor Type?", Sub()
                                       If blackAndWhite Then Forms.frmMonitorType.radioBW.Checked = True
                                       Forms.frmMonitorType.cmdOk.PerformClick()
                                   End Sub)
        Forms.frmMain.cmdStart.PerformClick()
    End Sub

    ''' <summary>
    ''' Chooses the monitor, then ticks the warning and presses Start Repairing.
    ''' </summary>
    Sub StartRepair(blackAndWhite As Boolean)
        ChooseMonitor(blackAndWhite)
        If blackAndWhite Then
            Forms.frmReadMeBW.CheckBox1.Checked = True
            Forms.frmReadMeBW.cmdStart.PerformClick()
        Else
            Forms.frmReadMeColour.CheckBox1.Checked = True
            Forms.frmReadMeColour.cmdStart.PerformClick()
        End If
    End Sub
End Module

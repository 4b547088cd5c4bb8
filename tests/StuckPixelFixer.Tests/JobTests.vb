''' <summary>
''' One test for each job in shared/PROJECT.md but the homepage link, then the rules the jobs rest on.
''' </summary>
Public Class JobTests

    ' 1. Start
    <Fact>
    Sub MainWindowShowsItsDescription()
        Run(Sub()
                Forms.frmMain.Show()
                Assert.Equal(3, Forms.frmMain.lbl1.Text.Split(ControlChars.Lf).Length)
                Assert.Equal("Start", Forms.frmMain.cmdStart.Text)
            End Sub)
    End Sub

    ' 3. Choose the monitor
    <Theory, InlineData(True), InlineData(False)>
    Sub OkShowsTheRepairWindowAndWarningOfTheChosenType(blackAndWhite As Boolean)
        ' ChooseMonitor presses Start and answers "Monitor Type?" from a timer inside the dialog's
        ' modal loop, so the choice is already made when it returns. Each assertion ANDs the
        ' repair window with its warning, so for either choice the other type's pair must not both
        ' be showing.
        Run(Sub()
                ChooseMonitor(blackAndWhite)
                Assert.False(Forms.frmMonitorType.Visible)
                Assert.False(Forms.frmMain.Visible)
                Assert.Equal(blackAndWhite, Forms.frmRepairingBW.Visible AndAlso Forms.frmReadMeBW.Visible)
                Assert.Equal(Not blackAndWhite, Forms.frmRepairingColour.Visible AndAlso Forms.frmReadMeColour.Visible)
                ' The Start caption turns into "Stop!" as soon as a monitor is chosen, before
                ' repairing begins.
                Assert.Equal("Stop!", Forms.frmMain.cmdStart.Text)
            End Sub)
    End Sub

    ' 4. The warning
    <Fact>
    Sub StartRepairingIsEnabledOnlyWhileTheWarningIsTicked()
        Run(Sub()
                ChooseMonitor(True)
                Dim warning = Forms.frmReadMeBW
                Assert.Contains("black and white", warning.TextBox1.Text)
                ' Ticking the box, then unticking it, then ticking it again checks that the button
                ' follows every change of the box, not just the first.
                Assert.False(warning.cmdStart.Enabled)
                warning.CheckBox1.Checked = True
                Assert.True(warning.cmdStart.Enabled)
                warning.CheckBox1.Checked = False
                Assert.False(warning.cmdStart.Enabled)
                warning.CheckBox1.Checked = True
                warning.cmdStart.PerformClick()
                Assert.True(Forms.frmMain.Visible)
                Assert.False(warning.Visible)
                Assert.True(Forms.frmRepairingBW.Timer1.Enabled)
            End Sub)
    End Sub

    ' 5. Flashing
    <Fact>
    Sub BlackAndWhiteAlternateEachTick()
        ' ColoursFlashed keeps the first four BackColor changes, so black and white must alternate
        ' starting from White.
        Assert.Equal({Color.White, Color.Black, Color.White, Color.Black}, ColoursFlashed(True))
    End Sub

    <Fact>
    Sub ColourCycleStartsFromBlackWithGreen()
        ' Green, Red, Blue and then Green again shows a cycle of three colours.
        Assert.Equal({Color.Green, Color.Red, Color.Blue, Color.Green}, ColoursFlashed(False))
    End Sub

    Private Function ColoursFlashed(blackAndWhite As Boolean) As Color()
        Dim seen As New List(Of Color)
        Run(Sub()
                ' CType gives both branches of If the common type Form, since the two repair
                ' windows are different classes.
                Dim repair As Form = If(blackAndWhite, CType(Forms.frmRepairingBW, Form), Forms.frmRepairingColour)
                ' The handler is added before StartRepair, so the very first colour change is
                ' recorded.
                AddHandler repair.BackColorChanged, Sub() seen.Add(repair.BackColor)
                StartRepair(blackAndWhite)
                ' Wait pumps messages for 600 ms so the repair timer can tick at least four times.
                Wait(600)
            End Sub)
        ' Run has joined its thread by now, so the list is complete. Take(4) on fewer changes
        ' gives a shorter array, and the Equal then fails.
        Return seen.Take(4).ToArray()
    End Function

    ' 6. Cancel from the warning
    <Fact>
    Sub ClosingTheWarningCancelsTheRun()
        Run(Sub()
                ChooseMonitor(False)
                Forms.frmReadMeColour.Close()
                Assert.True(Forms.frmMain.Visible)
                Assert.False(Forms.frmRepairingColour.Visible)
                Assert.Equal("Start", Forms.frmMain.cmdStart.Text)
            End Sub)
    End Sub

    ' 7. Stop from the main window
    <Fact>
    Sub YesToStopInTheMainWindowEndsTheRepair()
        Run(Sub()
                StartRepair(False)
                ' Letting the timer tick first means the stop must really reset the colour back to
                ' Black.
                Wait(200)
                ' Answer must arm its timer before the click, because the click blocks in the
                ' modal question until that timer sets DialogResult.
                Answer(DialogResult.Yes)
                Forms.frmMain.cmdStart.PerformClick()
                Dim repair = Forms.frmRepairingColour
                Assert.False(repair.Visible)
                Assert.False(repair.Timer1.Enabled)
                Assert.Equal(Color.Black, repair.BackColor)
                Assert.Equal("Start", Forms.frmMain.cmdStart.Text)
            End Sub)
    End Sub

    ' 7 and 8: "No" at either stop question
    <Fact>
    Sub NoToStopKeepsTheRepairRunning()
        Run(Sub()
                StartRepair(True)
                Dim repair = Forms.frmRepairingBW
                ' Each timer stops after answering once, so the second question, asked when the
                ' repair window is closed, needs its own Answer.
                Answer(DialogResult.No)
                Forms.frmMain.cmdStart.PerformClick()
                Answer(DialogResult.No)
                repair.Close()
                Assert.True(repair.Visible)
                Assert.True(repair.Timer1.Enabled)
                Assert.Equal("Stop!", Forms.frmMain.cmdStart.Text)
            End Sub)
    End Sub

    ' 8. Stop by closing the repair window
    <Fact>
    Sub YesToClosingTheFlashingWindowStopsTheRepair()
        Run(Sub()
                StartRepair(True)
                Wait(200)
                Dim repair = Forms.frmRepairingBW
                Answer(DialogResult.Yes)
                repair.Close()
                ' With Yes, the repair window is disposed; its timer and colour are still read
                ' from the disposed object.
                Assert.True(repair.IsDisposed)
                Assert.False(repair.Timer1.Enabled)
                Assert.Equal(Color.Black, repair.BackColor)
                Assert.Equal("Start", Forms.frmMain.cmdStart.Text)
            End Sub)
    End Sub

    <Theory, InlineData(True), InlineData(False)>
    Sub WhileNotFlashingTheRepairWindowRefusesTheUserButNotAnExit(blackAndWhite As Boolean)
        Run(Sub()
                ' Only the monitor is chosen, so the repair window is shown but not flashing.
                ChooseMonitor(blackAndWhite)
                Dim repair As Form = If(blackAndWhite, CType(Forms.frmRepairingBW, Form), Forms.frmRepairingColour)
                repair.Close()
                Assert.True(repair.Visible)
                ' The main window ends the process when it closes, so only the repair window is left.
                Forms.frmMain.Dispose()
                Forms.frmMonitorType.Dispose()
                If blackAndWhite Then Forms.frmReadMeBW.Dispose() Else Forms.frmReadMeColour.Dispose()
                Dim exiting As New ComponentModel.CancelEventArgs
                ' Application.Exit asks the remaining window to close; the repair window must
                ' neither cancel the exit nor survive it.
                Application.Exit(exiting)
                Assert.False(exiting.Cancel)
                Assert.True(repair.IsDisposed)
            End Sub)
    End Sub

    ' 9. Quit: End ends the process that runs it, so this runs the built program.
    <Fact>
    Sub ClosingTheMainWindowEndsTheProgram()
        ' The path is quoted so a directory with spaces still reaches mono as one argument.
        Using program = Start("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "StuckPixelFixer.exe") & """")
            Try
                Dim clock = Stopwatch.StartNew()
                ' Each pass runs a new wmctrl listing of the open windows, polling every 200 ms
                ' for up to 30 seconds. It fails at once if the program exits first.
                Do Until Start("wmctrl", "-l").StandardOutput.ReadToEnd().Contains("Stuck Pixel Fixer v1.0")
                    Assert.False(program.HasExited, "The program stopped before its main window opened.")
                    Assert.True(clock.ElapsedMilliseconds < 30000, "The main window did not open.")
                    Threading.Thread.Sleep(200)
                Loop
                ' wmctrl -c closes the window by its title, as the window manager would for a
                ' user.
                Start("wmctrl", "-c ""Stuck Pixel Fixer v1.0""").WaitForExit()
                Assert.True(program.WaitForExit(10000), "The program still runs after its main window was closed.")
            Finally
                ' Kills the program if it is still running, so a failed test leaves no process
                ' behind.
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub

    Private Function Start(file As String, arguments As String) As Process
        ' Redirecting output requires UseShellExecute False; callers read StandardOutput to the
        ' end.
        Return Process.Start(New ProcessStartInfo(file, arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True})
    End Function
End Class

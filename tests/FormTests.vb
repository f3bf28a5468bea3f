Imports System.IO
Imports System.Windows.Forms
Imports Xunit

' Start, exit, comm setup, on-screen editing, the clock, the debug log and the menus' dialogs.
Public Class FormTests
    ''' <summary>
    ''' LKPARAMS.DAT beside the test assembly holds the saved comm port as one quoted number; each
    ''' test that writes it deletes it when done, so a later start finds no file.
    ''' </summary>
    Private Shared ReadOnly Params As String = Path.Combine(Path.GetDirectoryName(GetType(Form1).Assembly.Location), "LKPARAMS.DAT")

    ' Raises an event of a control through its protected On<event> method, as the user's input does.
    Private Shared Sub Raise(target As Control, onEvent As String, args As EventArgs)
        target.GetType().GetMethod(onEvent, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(target, {args})
    End Sub

    ' Ends the scroll of a bar at value, as the user's mouse does.
    Private Shared Sub EndScroll(bar As ScrollBar, value As Integer)
        ' Value is set before the EndScroll event, so the bar and the event's arguments agree on
        ' the final value, whichever one the handler reads.
        bar.Value = value
        Raise(bar, "OnScroll", New ScrollEventArgs(ScrollEventType.EndScroll, value))
    End Sub

    <Fact>
    Public Sub StartReadsTheCommPortAndCloseWritesIt()
        ' A quoted 3 is what the form reads at start, and Close must write the port back the same
        ' way, as the check with 5 shows; text that is no port number gives port 1.
        File.WriteAllText(Params, """3""" & vbCrLf)
        Try
            Gui.Run(Sub()
                        My.Forms.Form1.Show()
                        Assert.Equal(3S, SelectedCommPort)
                        SelectedCommPort = 5
                        My.Forms.Form1.Close()
                    End Sub)
            Assert.Equal("""5""", File.ReadAllText(Params).Trim())
            File.WriteAllText(Params, "not a port")
            Gui.Run(Sub()
                        My.Forms.Form1.Show()
                        Assert.Equal(1S, SelectedCommPort)
                    End Sub)
        Finally
            File.Delete(Params)
        End Try
    End Sub

    <Fact>
    Public Sub ExitSavesTheCommPortAndEnds()
        Dim exe As String = GetType(FormTests).Assembly.Location
        ' The test assembly's entry point shows Form1, sets port 4 and clicks Exit; were the
        ' process not ended there, it would sleep ten seconds and exit with 3, failing the
        ' eight-second wait or the exit code check.
        Dim job = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
        Try
            Assert.True(job.WaitForExit(8000))
            Assert.Equal(0, job.ExitCode)
            Assert.Equal("""4""", File.ReadAllText(Params).Trim())
        Finally
            ' A process still running after a failed wait is killed, so it cannot hold the params
            ' file past the test.
            If Not job.HasExited Then job.Kill()
            File.Delete(Params)
        End Try
    End Sub

    ' Opens Setup > Comm... as the user does; once the dialog shows, answer works it and ends it.
    Private Shared Sub CommSetup(answer As Action(Of FormPort))
        ' PerformClick on mnuComm does not return until the dialog ends, so answer runs from a
        ' timer tick inside that dialog's message loop.
        Dim failure As Exception = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim port = My.Forms.FormPort
                                   If Not port.Visible Then Return
                                   ' Stopping first keeps the tick from firing again while answer
                                   ' opens its own message boxes through Gui.Answer.
                                   timer.Stop()
                                   Try
                                       answer(port)
                                   Catch ex As Exception
                                       failure = ex
                                       ' A failing assert inside the dialog must still end it, or
                                       ' PerformClick would never return; Abort closes it, and the
                                       ' failure is thrown again below on the test's own path.
                                       port.DialogResult = DialogResult.Abort
                                   End Try
                               End Sub
        timer.Start()
        My.Forms.Form1.mnuComm.PerformClick()
        timer.Dispose()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
        Assert.True(My.Forms.Form1.Enabled)
    End Sub

    <Fact>
    Public Sub CommSetupPicksThePortAndBaudRateAndShowsThemAgain()
        Gui.Run(Sub()
                    My.Forms.Form1.Show()
                    CommSetup(Sub(port)
                                  Assert.Equal("9600", port.ComboBox1.Text)
                                  port.optComm3.Checked = True
                                  port.ComboBox1.SelectedItem = "19200"
                                  port.cmdOK.PerformClick()
                              End Sub)
                    Assert.Equal(3S, SelectedCommPort)
                    ' Settings joins the chosen rate with no parity, 8 data bits and 1 stop bit.
                    Assert.Equal("19200,n,8,1", My.Forms.Form1.MSComm1.Settings)
                    ' Checking COM1 between openings tests that activation sets the buttons from
                    ' SelectedCommPort rather than keeping what was last checked; Cancel must then
                    ' leave port 3.
                    My.Forms.FormPort.optComm1.Checked = True
                    CommSetup(Sub(port)
                                  ' What a window manager's focus raises; a bare Xvfb has none.
                                  Raise(port, "OnActivated", EventArgs.Empty)
                                  Assert.True(port.optComm3.Checked)
                                  port.optComm5.Checked = True
                                  port.cmdCancel.PerformClick()
                              End Sub)
                    Assert.Equal(3S, SelectedCommPort)
                    CommSetup(Sub(port)
                                  ' Clicking the text box chooses a typed port; with no valid
                                  ' number in it, OK refuses with a message box and keeps the
                                  ' dialog open, so 7 can then be typed and accepted.
                                  Raise(port.TextBox1, "OnClick", EventArgs.Empty)
                                  Assert.Equal({"Invalid comm port number"}, Gui.Answer(Sub() port.cmdOK.PerformClick(), DialogResult.OK))
                                  port.TextBox1.Text = "7"
                                  port.cmdOK.PerformClick()
                              End Sub)
                    Assert.Equal(7S, SelectedCommPort)
                End Sub)
    End Sub

    <Fact>
    Public Sub ScrollBarsAndOptionButtonsSetTheirTextBoxes()
        Gui.Run(Sub()
                    Dim f = My.Forms.Form1
                    f.Show()
                    ' Each scroll end copies the bar's value into its text box, with 0 on the LCD
                    ' delay shown as OFF and position 3 of the baud bar as 57600.
                    EndScroll(f.scrSerial, 77)
                    Assert.Equal("77", f.txtSerial.Text)
                    EndScroll(f.scrLCDDelay, 0)
                    Assert.Equal("OFF", f.txtLCDDelay.Text)
                    EndScroll(f.scrBaud, 3)
                    Assert.Equal("57600", f.txtBaud.Text)
                    f.optPresKPA.Checked = True
                    Assert.Equal("kPa", f.txtPresEngUnits.Text)
                    f.ExhaustOnFailOnRadio.Checked = True
                    Assert.Equal("ON", f.ExhaustOnFailTxt.Text)
                End Sub)
    End Sub

    <Fact>
    Public Sub TimeBaseRerendersEveryTime()
        Gui.Run(Sub()
                    Dim f = My.Forms.Form1
                    f.Show()
                    ' Values set under the slow base are shown again when the base changes:
                    ' compare time 50 reads 5 under the fast base, the fill check delay 9 turns
                    ' into OFF, and the block time bar's minimum becomes 8.
                    f.optTBSlow.Checked = True
                    EndScroll(f.scrCompTime, 50)
                    EndScroll(f.scrFCDelay, 9)
                    Assert.Equal("50", f.txtCompTime.Text)
                    Assert.Equal("9", f.txtFCDelay.Text)
                    f.optTBFast.Checked = True
                    Assert.Equal("0.1 SEC", f.txtTimeBase.Text)
                    Assert.Equal("5", f.txtCompTime.Text)
                    Assert.Equal("OFF", f.txtFCDelay.Text)
                    Assert.Equal(8, f.scrBlkTime.Minimum)
                End Sub)
    End Sub

    <Fact>
    Public Sub FlowSettingsBoundTheComparatorLimits()
        Gui.Run(Sub()
                    Dim f = My.Forms.Form1
                    f.Show()
                    ' One decimal makes the bars hold tenths: 99.9 / 2 = 49.95 is 499.5 tenths,
                    ' held as 500, and 20 / 2 = 10 is 100.
                    f.txtFlowNumDecimals.Text = "1"
                    f.scrCompPos.Value = 900
                    f.scrCompNeg.Value = 900
                    f.txtFlowFactor.Text = "2"
                    f.txtTempFactor.Text = "2"
                    f.txtFlowZero.Text = "300"
                    ' Both spans pass the display's 99.9, so both limits are 99.9 / 2.
                    Assert.Equal(500, f.scrCompPos.Value)
                    Assert.Equal(500, f.scrCompNeg.Value)
                    ' The negative span is (120 - 100) * 2 / 2 = 20, so its limit is 20 / 2.
                    f.txtFlowZero.Text = "120"
                    Assert.Equal(100, f.scrCompNeg.Value)
                    Assert.Equal(500, f.scrCompPos.Value)
                End Sub)
    End Sub

    <Fact>
    Public Sub GrossLimitFollowsTheLeakLimit()
        Gui.Run(Sub()
                    Dim f = My.Forms.Form1
                    f.Show()
                    f.txtFlowNumDecimals.Text = "1"
                    ' The gross limit may not sit below the leak limit: the leak limit 5.5 lifts
                    ' it, its bar shows 55 tenths, and a later 3 is pushed back to 5.5.
                    f.txtGrossLimit.Text = "2"
                    f.txtLeakLimit.Text = "5.5"
                    Assert.Equal("5.5", f.txtGrossLimit.Text)
                    Assert.Equal(55, f.scrGrossLimit.Value)
                    f.txtGrossLimit.Text = "3"
                    Assert.Equal("5.5", f.txtGrossLimit.Text)
                End Sub)
    End Sub

    <Theory>
    <InlineData("123456", "123456")>
    <InlineData("1234567", "")>
    <InlineData("12a", "")>
    Public Sub CustomerCodeTakesAtMostSixDigits(typed As String, kept As String)
        Gui.Run(Sub()
                    ' The form is never shown; the check runs on the text change alone, and text
                    ' of more than six characters or with a non-digit is cleared.
                    My.Forms.Form1.txtCustCode.Text = typed
                    Assert.Equal(kept, My.Forms.Form1.txtCustCode.Text)
                End Sub)
    End Sub

    <Fact>
    Public Sub DecimalCountsRescaleTheLimitsAndLockThePartTab()
        Gui.Run(Sub()
                    Dim f = My.Forms.Form1
                    f.Show()
                    f.SSTab1.TabPages(1).Enabled = True
                    ' The decimal bars step by ten per decimal, so 20 is two flow decimals and 10
                    ' one pressure decimal; the top readings follow as 9.99 and 99.9, and the leak
                    ' bar at 125 reads 1.25.
                    EndScroll(f.scrFlowNumDecimals, 20)
                    Assert.Equal("2", f.txtFlowNumDecimals.Text)
                    Assert.Equal(2S, NumFlowDP)
                    Assert.Equal(9.99!, MaxFlowRdg)
                    Assert.False(f.SSTab1.TabPages(1).Enabled)
                    EndScroll(f.scrPresNumDecimals, 10)
                    Assert.Equal(99.9!, MaxPresRdg)
                    EndScroll(f.scrLeakLimit, 125)
                    Assert.Equal("1.25", f.txtLeakLimit.Text)
                End Sub)
    End Sub

    <Fact>
    Public Sub ClockButtonSetsThePCTimeThatTheDownloadReadsBack()
        Gui.Run(Sub()
                    Dim f = My.Forms.Form1
                    f.Show()
                    ' The button puts the PC time on the form and into system values 19 to 23,
                    ' which hold year, month, day, hour and minute as text.
                    f.cmdTime.PerformClick()
                    Dim now As Date = Date.Now
                    Assert.Equal(now.ToString("MMM dd,yyyy HH:mm"), f.txtTime.Text)
                    Assert.Equal({now.ToString("yyyy"), now.ToString("MM"), now.ToString("dd"), now.ToString("HH"), now.ToString("mm")},
                                 {GetSysValue(19), GetSysValue(20), GetSysValue(21), GetSysValue(22), GetSysValue(23)})
                End Sub)
    End Sub

    <Fact>
    Public Sub DebugBoxShowsAndHidesTheFrames()
        Gui.Run(Sub()
                    Dim f = My.Forms.Form1
                    f.Show()
                    f.debugChk.Checked = True
                    Assert.True(f.debugTxt.Visible AndAlso f.debug2Txt.Visible)
                    f.debugChk.Checked = False
                    Assert.False(f.debugTxt.Visible OrElse f.debug2Txt.Visible)
                End Sub)
    End Sub

    <Fact>
    Public Sub SetupMenuAndToolbarOpenTheirDialogs()
        Gui.Run(Sub()
                    Dim f = My.Forms.Form1
                    f.Show()
                    ' One Answer covers all three clicks because each opens one modal dialog in
                    ' turn; OK ends each, and the titles come back in click order.
                    Dim shown = Gui.Answer(Sub()
                                               f.mnuAbout.PerformClick()
                                               f.mode.PerformClick()
                                               f.mnuComm.PerformClick()
                                           End Sub, DialogResult.OK)
                    Assert.Equal({"About", "CT1000 Mode and Part Numbers", "Select Comm Port"}, shown)
                    Assert.Equal("calmeBex", My.Forms.frmAbout.lblTitle.Text)
                End Sub)
    End Sub
End Class

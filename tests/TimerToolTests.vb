' One test a job of the Automatic Shutdown window, driven through the default instances main and
' timertool and My.Settings, as the program joins them.
Public Class TimerToolTests

    ''' <summary>
    ''' Writes the remaining time straight into the countdown fields, bypassing the start click, so
    ''' that a single tick can be raised from any chosen time.
    ''' </summary>
    Private Shared Sub SetCountdown(ByVal hours As Integer, ByVal minutes As Integer, ByVal seconds As Integer)
        timertool.hrcount.Value = hours
        timertool.mincount.Value = minutes
        timertool.seccount.Value = seconds
    End Sub

    <Fact>
    Public Sub TheStartMakesMainTheMainFormAndItsButtonShowsTheTimerWindow()
        ' UI.Run gives this test its own STA thread, so main, timertool and My.Application are
        ' fresh instances here.
        UI.Run(
            Sub()
                ' The theme is set before the program starts, and the timer window's back colour
                ' is expected to come from it.
                My.Settings.theme = Color.Navy
                Dim isMain As Boolean, shown As Boolean, action As String = Nothing, back As Color
                ' My.Application.Run blocks until the main form closes, so the checks run from
                ' this timer inside its message loop.
                Dim poll As New Timer With {.Interval = 100}
                AddHandler poll.Tick,
                    Sub()
                        ' Until the startup form exists, the tick returns, and the check is polled
                        ' again 100 ms later.
                        If Application.OpenForms.Count = 0 Then Return
                        poll.Stop()
                        Dim first As Form = Application.OpenForms(0)
                        isMain = first Is main
                        main.timerbutt.PerformClick()
                        shown = timertool.Visible
                        action = timertool.timelist.Text
                        back = timertool.BackColor
                        ' Without this Close, Run never returns, the thread outlives the 60 second
                        ' join in UI.Run, and the test fails.
                        first.Close() ' the program ends when its main form closes
                    End Sub
                poll.Start()
                My.Application.Run(New String() {})
                poll.Dispose()
                Assert.True(isMain)
                Assert.True(shown)
                ' "Close The Program" is the action the timer window offers before the user picks
                ' one.
                Assert.Equal("Close The Program", action)
                Assert.Equal(Color.Navy.ToArgb(), back.ToArgb())
            End Sub)
    End Sub

    <Fact>
    Public Sub ChoosingATimeRollsMinutesIntoHoursAndCapsHoursAt99()
        UI.Run(
            Sub()
                timertool.hrbox.Value = 1
                timertool.minbox.Value = 59
                ' One step up from 1:59 rolls over to 2:00 and does not stop at 59 minutes.
                timertool.minbox.UpButton()
                Assert.Equal(2D, timertool.hrbox.Value)
                Assert.Equal(0D, timertool.minbox.Value)

                timertool.hrbox.Value = 99
                ' At 99 hours a step up leaves the value at 99.
                timertool.hrbox.UpButton()
                Assert.Equal(99D, timertool.hrbox.Value)
            End Sub)
    End Sub

    <Fact>
    Public Sub StartCopiesTheChosenTimeCoversTheInputsRunsTheCounterAndHides()
        UI.Run(
            Sub()
                timertool.Show()
                timertool.hrbox.Value = 2
                timertool.minbox.Value = 15
                ' The label lies over the button, so the label's click is what starts the
                ' countdown.
                UI.Raise(timertool.startlab, "OnClick")
                Assert.Equal(2D, timertool.hrcount.Value)
                Assert.Equal(15D, timertool.mincount.Value)
                ' When layer2 sits where Layer1 is, it covers the input controls.
                Assert.Equal(timertool.Layer1.Location, timertool.layer2.Location)
                Assert.True(timertool.counter.Enabled)
                Assert.False(timertool.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub EachTickTakesOneSecondBorrowingMinutesAndHours()
        UI.Run(
            Sub()
                ' 0:03:12 ticks to 00:03:11, with each field padded to two digits and the fields
                ' joined by " : ".
                SetCountdown(0, 3, 12)
                UI.Raise(timertool.counter, "OnTick")
                Assert.Equal("00 : 03 : 11", timertool.timelab.Text)

                ' 0:10:00 has no seconds left, so a minute is borrowed: 00:09:59.
                SetCountdown(0, 10, 0)
                UI.Raise(timertool.counter, "OnTick")
                Assert.Equal("00 : 09 : 59", timertool.timelab.Text)

                ' 12:00:00 borrows an hour and then a minute: 11:59:59.
                SetCountdown(12, 0, 0)
                UI.Raise(timertool.counter, "OnTick")
                Assert.Equal("11 : 59 : 59", timertool.timelab.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub WarningsNameTheActionAndShowOnceEachAt10And5And1MinutesLeft()
        UI.Run(
            Sub()
                My.Settings.Reset() ' the settings of a new install, where lang is "default"
                timertool.Show()
                timertool.timelist.Text = "Restart"
                Dim warnings = UI.MessagesOf(
                    Sub()
                        For Each countdown In {1, 2} ' a second countdown warns anew
                            UI.Raise(timertool.startlab, "OnClick")
                            ' The real timer is stopped so that only the ticks raised below change
                            ' the time.
                            timertool.counter.Stop() ' the ticks are raised here
                            ' Each value is used twice: a tick from 0:m:01 reaches exactly m
                            ' minutes, and the repeat proves the warning is not shown a second
                            ' time.
                            For Each minutes In New Integer() {10, 10, 5, 5, 1, 1}
                                SetCountdown(0, minutes, 1)
                                UI.Raise(timertool.counter, "OnTick")
                            Next
                        Next
                    End Sub)
                Dim once As String() = {
                    "There is 10 minutes left before Restart",
                    "There is 5 minutes left before Restart",
                    "You have only 1 minute to prepare to Restart"}
                ' Six texts in all, three for each countdown, so pressing start again clears which
                ' warnings have already been shown.
                Assert.Equal(once.Concat(once), warnings)
            End Sub)
    End Sub

    <Fact>
    Public Sub NoWarningsShowForAnotherLanguage()
        UI.Run(
            Sub()
                ' The same ticks that warn in the default language open no message box when lang
                ' is "th".
                My.Settings.lang = "th"
                Dim warnings = UI.MessagesOf(
                    Sub()
                        For Each minutes In New Integer() {10, 5, 1}
                            SetCountdown(0, minutes, 1)
                            UI.Raise(timertool.counter, "OnTick")
                        Next
                    End Sub)
                Assert.Empty(warnings)
            End Sub)
    End Sub

    <Fact>
    Public Sub TimeUpWithCloseTheProgramStopsTheCounterAndClosesMain()
        UI.Run(
            Sub()
                ' The reference is kept because, once the form is disposed, reading the default
                ' instance main would create a new form.
                Dim program As main = main
                program.Show()
                timertool.Show()
                ' A tick at 0:00:00 is time up, and the window's initial action is "Close The
                ' Program".
                SetCountdown(0, 0, 0)
                timertool.counter.Start()
                UI.Raise(timertool.counter, "OnTick")
                Assert.False(timertool.counter.Enabled)
                Assert.True(program.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Public Sub TimeUpWithShutdownLogOffOrRestartCallsWindowsShutdownCommand()
        ' stubs/shutdown stands in for Windows' shutdown command and logs its arguments.
        Dim stubs As String = AppDomain.CurrentDomain.BaseDirectory
        ' This walks up parent directories from the test's base directory until one holds
        ' stubs/shutdown.
        Do Until IO.File.Exists(IO.Path.Combine(stubs, "stubs", "shutdown"))
            stubs = IO.Path.GetDirectoryName(stubs.TrimEnd(IO.Path.DirectorySeparatorChar))
        Loop
        ' The stub folder goes first on PATH, so "shutdown" resolves to the stub and not to
        ' Windows' command.
        Environment.SetEnvironmentVariable("PATH", IO.Path.Combine(stubs, "stubs") & IO.Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
        Dim log As String = IO.Path.GetTempFileName()
        ' The stub process inherits this variable and appends each argument it gets to this file.
        Environment.SetEnvironmentVariable("SHUTDOWN_LOG", log)
        UI.Run(
            Sub()
                timertool.Show()
                For Each action In New String() {"Shutdown", "Log Off", "Restart"}
                    timertool.timelist.Text = action
                    SetCountdown(0, 0, 0)
                    UI.Raise(timertool.counter, "OnTick")
                Next
            End Sub)
        ' The commands run as separate processes and may finish after the ticks return, so the
        ' test waits up to 10 s for three lines.
        Dim deadline As Date = Now.AddSeconds(10)
        Do While IO.File.ReadAllLines(log).Length < 3 AndAlso Now < deadline
            System.Threading.Thread.Sleep(100)
        Loop
        ' The lines are sorted because the processes may write in any order; -l, -r and -s are log
        ' off, restart and shutdown.
        Assert.Equal(New String() {"-l", "-r", "-s"}, IO.File.ReadAllLines(log).OrderBy(Function(line) line).ToArray())
        IO.File.Delete(log)
    End Sub

    <Fact>
    Public Sub StopEndsTheCountdownAndUncoversTheInputs()
        UI.Run(
            Sub()
                timertool.Show()
                UI.Raise(timertool.startlab, "OnClick")
                ' A nonzero second shows that stop resets the counter fields to zero.
                timertool.seccount.Value = 30
                UI.Raise(timertool.stoplab, "OnClick")
                Assert.False(timertool.counter.Enabled)
                Assert.Equal(0D, timertool.hrcount.Value + timertool.mincount.Value + timertool.seccount.Value)
                ' On stop, layer2 moves away from Layer1 and uncovers the inputs again.
                Assert.NotEqual(timertool.Layer1.Location, timertool.layer2.Location)
            End Sub)
    End Sub

    <Fact>
    Public Sub ClosingTheTimerWindowOnlyHidesItAndTheCountdownGoesOn()
        UI.Run(
            Sub()
                timertool.Show()
                timertool.counter.Start()
                ' The form stays undisposed, so its counter keeps ticking while it is hidden.
                timertool.Close()
                Assert.False(timertool.IsDisposed)
                Assert.False(timertool.Visible)
                Assert.True(timertool.counter.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub StartAndStopShowTheClickImageWhileTheMouseIsOverThem()
        UI.Run(
            Sub()
                ' The images are compared by size, so the check relies on buttBG and buttBG_click
                ' having different sizes.
                Dim normal As Size = My.Resources.buttBG.Size, click As Size = My.Resources.buttBG_click.Size
                For Each pair In {Tuple.Create(timertool.startlab, timertool.startbutt), Tuple.Create(timertool.stoplab, timertool.stopbutt)}
                    ' Hovering over the label swaps the background image of the button beneath it,
                    ' and leaving swaps it back.
                    UI.Raise(pair.Item1, "OnMouseHover")
                    Assert.Equal(click, pair.Item2.BackgroundImage.Size)
                    UI.Raise(pair.Item1, "OnMouseLeave")
                    Assert.Equal(normal, pair.Item2.BackgroundImage.Size)
                Next
            End Sub)
    End Sub
End Class

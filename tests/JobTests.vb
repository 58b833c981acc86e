Imports System.Windows.Forms
Imports Microsoft.VisualBasic.Devices
Imports Xunit
Imports Program = Dortarel.My.MyProject

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' One test a job of shared/JOBS.md, through the program's own default forms, timers and buttons.
''' Needs a display: run under xvfb-run where there is none.
''' </summary>
Public Class JobTests
    Implements IDisposable

    ''' <summary>Runs the message loop, so that the forms' own timers tick.</summary>
    Private Shared Sub Pump(milliseconds As Integer)
        ' Each pass handles pending messages and then sleeps 10 ms, so Pump(400) gives roughly
        ' forty passes in which form timers can fire.
        Dim watch = Stopwatch.StartNew()
        While watch.ElapsedMilliseconds < milliseconds
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>Shows the main window as the splash does and lets its timers tick.</summary>
    Private Shared Function ShowMain() As Dortarel.Dortarel_Main
        ' This is the default instance reached through My.Forms, the same object the program's own
        ' code uses; once Dispose has closed it, the next access creates a fresh one.
        Dim main = Program.Forms.Dortarel_Main
        main.Show()
        Pump(400)
        Return main
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList takes a copy first, because closing a form removes it from OpenForms while the
        ' loop is still running over it.
        For Each form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Close()
        Next
    End Sub

    <Fact>
    Public Sub StartFillsTheSplashStepByStepThenMainRunsUntilQuit()
        ' Both default instances are taken before Run, so the handlers below watch the very forms
        ' the startup uses.
        Dim splash = Program.Forms.Dortarel_SplashScreen
        Dim main = Program.Forms.Dortarel_Main
        Dim watch = Stopwatch.StartNew()
        Dim steps As New Dictionary(Of Integer, String)
        Dim completedAfter As TimeSpan
        AddHandler splash.Processing.TextChanged,
            Sub()
                ' The text is keyed by the bar value at that moment, so a second text at the same
                ' value replaces the first; completedAfter ends up holding the time of the last
                ' change.
                steps(splash.LoadingBar.Value) = splash.Processing.Text
                completedAfter = watch.Elapsed
            End Sub
        Dim mainAlone As Boolean
        Dim shutDown As Boolean
        AddHandler Program.Application.Shutdown, Sub() shutDown = True
        ' The timer runs on the same message loop as Run: it quits through the main window once
        ' the splash is gone, or after 30 s it forces an exit so the test cannot hang, leaving
        ' mainAlone False.
        Dim poll As New Timer With {.Interval = 100}
        AddHandler poll.Tick,
            Sub()
                If splash.IsDisposed AndAlso main.Visible Then
                    poll.Stop()
                    mainAlone = True
                    main.QuitButton.PerformClick()
                ElseIf watch.Elapsed.TotalSeconds > 30 Then
                    poll.Stop()
                    Application.Exit()
                End If
            End Sub
        poll.Start()

        ' Run blocks until the application has shut down, so the assertions below see the finished
        ' state.
        Program.Application.Run(New String() {})

        Assert.Equal(New Dictionary(Of Integer, String) From {
            {25, "Detecting OS..."}, {50, "Detecting RAM..."}, {60, "Detecting Monitor..."},
            {75, "Processing..."}, {100, "Loading Complete"}}, steps)
        ' Requires the final step to land between 9 and 15 s after start.
        Assert.InRange(completedAfter.TotalSeconds, 9, 15)
        Assert.True(mainAlone, "the main window shows and the splash closes")
        Assert.True(main.IsDisposed, "Quit closes the main window")
        Assert.True(shutDown, "the program ends through its shutdown, where My.Settings is saved")
    End Sub

    <Fact>
    Public Sub GeneralTabShowsSystemFactsAndTotalRamInMegabytes()
        Dim info As New ComputerInfo()
        Dim main = ShowMain()

        Assert.Equal(info.OSFullName, main.OSName.Text)
        Assert.Equal(info.OSVersion, main.OSVersion.Text)
        Assert.Equal(info.OSPlatform, main.OSPlatform.Text)
        Assert.Equal(Environment.SystemDirectory, main.SystemDirectory.Text)
        Assert.Equal(Environment.UserName, main.Username.Text)
        Assert.Equal(Environment.MachineName, main.PCName.Text)
        Assert.EndsWith(" MB", main.RAMMemory.Text)
        ' Bytes are divided by 1024 twice and compared to 2 decimal places; for example,
        ' 8589934592 bytes gives 8192 MB.
        Assert.Equal(info.TotalPhysicalMemory / 1024 / 1024, Double.Parse(main.RAMMemory.Text.Replace(" MB", "")), 2)
    End Sub

    <Fact>
    Public Sub SystemTypeIsSetOnCheckBitTick()
        Dim main = ShowMain()

        Assert.Equal(If(Environment.Is64BitOperatingSystem, "64 Bit", "32 Bit"), main.OSType.Text)
    End Sub

    <Fact>
    Public Sub RamUsageShowsTheUsedShareOfMemory()
        Dim info As New ComputerInfo()
        ' Gives the used share as a percentage; for example, 8 GB total with 2 GB available gives
        ' 75.
        Dim used = (info.TotalPhysicalMemory - info.AvailablePhysicalMemory) / info.TotalPhysicalMemory * 100
        Dim main = ShowMain()

        ' The ±2 margin allows for memory use changing between this reading and the form's own
        ' reading.
        Assert.InRange(main.RamBar.Value, used - 2, used + 2)
        Assert.Equal(main.RamBar.Value.ToString(), main.RamNumber.Text)
    End Sub

    <Fact>
    Public Sub MonitorTabShowsResolutionMaximisedSizeAndCount()
        Dim main = ShowMain()

        Assert.Equal(SystemInformation.PrimaryMonitorSize.Width.ToString(), main.MonitorWidth.Text)
        Assert.Equal(SystemInformation.PrimaryMonitorSize.Height.ToString(), main.MonitorHeight.Text)
        Assert.Equal(SystemInformation.PrimaryMonitorMaximizedWindowSize.Width.ToString(), main.MaxMonitorWidth.Text)
        Assert.Equal(SystemInformation.PrimaryMonitorMaximizedWindowSize.Height.ToString(), main.MaxMonitorHeight.Text)
        Assert.Equal(SystemInformation.MonitorCount.ToString(), main.MonitorCount.Text)
    End Sub

    <Fact>
    Public Sub WhatsNewOpensTheV11ListAndOkClosesIt()
        Dim main = ShowMain()

        ' PerformClick raises Click synchronously, and the form must already be visible on return,
        ' so the button shows it without blocking.
        main.WhatsNewButton.PerformClick()
        Dim whatsNew = Program.Forms.Dortarel_WhatsNew
        Assert.True(whatsNew.Visible)
        Assert.StartsWith("New Update in v1.1 :", whatsNew.TextBox1.Text)
        whatsNew.OKButton.PerformClick()
        Assert.True(whatsNew.IsDisposed)
    End Sub

    <Fact>
    Public Sub AboutOpensTheAboutWindowAndOkClosesIt()
        Dim main = ShowMain()

        main.AboutButton.PerformClick()
        Dim about = Program.Forms.Dortarel_About
        Assert.True(about.Visible)
        Assert.Equal("Version : 1.1", about.Label2.Text)
        about.OKButton.PerformClick()
        Assert.True(about.IsDisposed)
    End Sub
End Class

''' <summary>
''' Windows Forms window showing machine details: the load handler fills the OS, user, machine and
''' total-memory labels once, while three timers refresh the bitness label, the memory-usage bar and
''' the primary-monitor figures on each tick. Nothing here starts or stops the timers. Buttons open
''' two other forms or close this one.
''' </summary>
Public Class Dortarel_Main

    Private Sub Dortarel_Main_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        OSName.Text = My.Computer.Info.OSFullName
        OSVersion.Text = My.Computer.Info.OSVersion
        OSPlatform.Text = My.Computer.Info.OSPlatform
        SystemDirectory.Text = Environment.SystemDirectory
        Username.Text = Environment.UserName
        PCName.Text = Environment.MachineName
        ' Bytes are divided by 1024 twice to give megabytes, rounded to two places; for example,
        ' 8589934592 bytes gives 8192 MB.
        RAMMemory.Text = Math.Round((My.Computer.Info.TotalPhysicalMemory / 1024) / 1024, 2) & " MB"

    End Sub

    Public Sub CheckStats()

        ' This reports the operating system's bitness, not the process's, so every tick writes the
        ' same text.
        If Environment.Is64BitOperatingSystem = True Then
            OSType.Text = "64 Bit"
        Else
            OSType.Text = "32 Bit"
        End If

    End Sub

    Private Sub CheckBit_Tick(sender As System.Object, e As System.EventArgs) Handles CheckBit.Tick

        CheckStats()
    End Sub

    ''' <summary>
    ''' For example, with 16 GB total and 4 GB available, (16 − 4) / 16 × 100 = 75. The result
    ''' becomes the bar's integer Value, and the label shows that whole number.
    ''' </summary>
    Private Sub ProgressLoader_Tick(sender As System.Object, e As System.EventArgs) Handles ProgressLoader.Tick
        'My.Computer.Info.TotalPhysicalMemory - My.Computer.Info.AvailablePhysicalMemory = The Usage
        'My.Computer.Info.TotalPhysicalMemory = Total Memory
        'Usage / Total * 100 

        RamBar.Value = ((My.Computer.Info.TotalPhysicalMemory - My.Computer.Info.AvailablePhysicalMemory) / My.Computer.Info.TotalPhysicalMemory) * 100
        RamNumber.Text = RamBar.Value
    End Sub

    Private Sub AboutButton_Click(sender As System.Object, e As System.EventArgs) Handles AboutButton.Click

        ' Show is non-modal and uses the form's default instance, so repeated clicks reuse one
        ' window.
        Dortarel_About.Show()

    End Sub
    
    Private Sub QuitButton_Click(sender As System.Object, e As System.EventArgs) Handles QuitButton.Click

        Me.Close()

    End Sub

    Private Sub ScreenLoader_Tick(sender As System.Object, e As System.EventArgs) Handles ScreenLoader.Tick
        ' These are re-read on each tick, so a resolution change or an added monitor appears
        ' without reopening the form.
        MonitorWidth.Text = Windows.Forms.SystemInformation.PrimaryMonitorSize.Width.ToString
        MonitorHeight.Text = Windows.Forms.SystemInformation.PrimaryMonitorSize.Height.ToString
        MaxMonitorWidth.Text = Windows.Forms.SystemInformation.PrimaryMonitorMaximizedWindowSize.Width.ToString
        MaxMonitorHeight.Text = Windows.Forms.SystemInformation.PrimaryMonitorMaximizedWindowSize.Height.ToString
        MonitorCount.Text = Windows.Forms.SystemInformation.MonitorCount.ToString
    End Sub

    Private Sub WhatsNewButton_Click(sender As System.Object, e As System.EventArgs) Handles WhatsNewButton.Click
        Dortarel_WhatsNew.Show()
    End Sub

End Class

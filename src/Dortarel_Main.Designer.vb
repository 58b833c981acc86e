<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dortarel_Main
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dortarel_Main))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SystemDirectory = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.OSPlatform = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.OSVersion = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.OSType = New System.Windows.Forms.Label()
        Me.OSName = New System.Windows.Forms.Label()
        Me.SystemType = New System.Windows.Forms.Label()
        Me.OS = New System.Windows.Forms.Label()
        Me.Username = New System.Windows.Forms.Label()
        Me.UsernameLabel = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RamNumber = New System.Windows.Forms.Label()
        Me.RAMMemory = New System.Windows.Forms.Label()
        Me.Percentage = New System.Windows.Forms.Label()
        Me.RamBar = New System.Windows.Forms.ProgressBar()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CheckBit = New System.Windows.Forms.Timer(Me.components)
        Me.ProgressLoader = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PCName = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.AboutButton = New System.Windows.Forms.Button()
        Me.QuitButton = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.MonitorCount = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.MaxMonitorHeight = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.MaxMonitorWidth = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.MonitorHeight = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.MonitorWidth = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ScreenLoader = New System.Windows.Forms.Timer(Me.components)
        Me.WhatsNewButton = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.SystemDirectory)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.OSPlatform)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.OSVersion)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.OSType)
        Me.GroupBox1.Controls.Add(Me.OSName)
        Me.GroupBox1.Controls.Add(Me.SystemType)
        Me.GroupBox1.Controls.Add(Me.OS)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(286, 117)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "System"
        '
        'SystemDirectory
        '
        Me.SystemDirectory.AutoSize = True
        Me.SystemDirectory.Location = New System.Drawing.Point(146, 95)
        Me.SystemDirectory.Name = "SystemDirectory"
        Me.SystemDirectory.Size = New System.Drawing.Size(10, 13)
        Me.SystemDirectory.TabIndex = 12
        Me.SystemDirectory.Text = "-"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 94)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(92, 13)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "System Directory :"
        '
        'OSPlatform
        '
        Me.OSPlatform.AutoSize = True
        Me.OSPlatform.Location = New System.Drawing.Point(146, 56)
        Me.OSPlatform.Name = "OSPlatform"
        Me.OSPlatform.Size = New System.Drawing.Size(10, 13)
        Me.OSPlatform.TabIndex = 10
        Me.OSPlatform.Text = "-"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(137, 13)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Operating System Platform :"
        '
        'OSVersion
        '
        Me.OSVersion.AutoSize = True
        Me.OSVersion.Location = New System.Drawing.Point(146, 36)
        Me.OSVersion.Name = "OSVersion"
        Me.OSVersion.Size = New System.Drawing.Size(10, 13)
        Me.OSVersion.TabIndex = 8
        Me.OSVersion.Text = "-"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(134, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Operating System Version :"
        '
        'OSType
        '
        Me.OSType.AutoSize = True
        Me.OSType.Location = New System.Drawing.Point(146, 75)
        Me.OSType.Name = "OSType"
        Me.OSType.Size = New System.Drawing.Size(10, 13)
        Me.OSType.TabIndex = 5
        Me.OSType.Text = "-"
        '
        'OSName
        '
        Me.OSName.AutoSize = True
        Me.OSName.Location = New System.Drawing.Point(146, 16)
        Me.OSName.Name = "OSName"
        Me.OSName.Size = New System.Drawing.Size(10, 13)
        Me.OSName.TabIndex = 4
        Me.OSName.Text = "-"
        '
        'SystemType
        '
        Me.SystemType.AutoSize = True
        Me.SystemType.Location = New System.Drawing.Point(6, 75)
        Me.SystemType.Name = "SystemType"
        Me.SystemType.Size = New System.Drawing.Size(74, 13)
        Me.SystemType.TabIndex = 2
        Me.SystemType.Text = "System Type :"
        '
        'OS
        '
        Me.OS.AutoSize = True
        Me.OS.Location = New System.Drawing.Point(6, 16)
        Me.OS.Name = "OS"
        Me.OS.Size = New System.Drawing.Size(96, 13)
        Me.OS.TabIndex = 1
        Me.OS.Text = "Operating System :"
        '
        'Username
        '
        Me.Username.AutoSize = True
        Me.Username.Location = New System.Drawing.Point(99, 18)
        Me.Username.Name = "Username"
        Me.Username.Size = New System.Drawing.Size(10, 13)
        Me.Username.TabIndex = 6
        Me.Username.Text = "-"
        '
        'UsernameLabel
        '
        Me.UsernameLabel.AutoSize = True
        Me.UsernameLabel.Location = New System.Drawing.Point(4, 16)
        Me.UsernameLabel.Name = "UsernameLabel"
        Me.UsernameLabel.Size = New System.Drawing.Size(61, 13)
        Me.UsernameLabel.TabIndex = 3
        Me.UsernameLabel.Text = "Username :"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RamNumber)
        Me.GroupBox3.Controls.Add(Me.RAMMemory)
        Me.GroupBox3.Controls.Add(Me.Percentage)
        Me.GroupBox3.Controls.Add(Me.RamBar)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Location = New System.Drawing.Point(295, 0)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(276, 61)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Memory"
        '
        'RamNumber
        '
        Me.RamNumber.AutoSize = True
        Me.RamNumber.Location = New System.Drawing.Point(226, 39)
        Me.RamNumber.Name = "RamNumber"
        Me.RamNumber.Size = New System.Drawing.Size(10, 13)
        Me.RamNumber.TabIndex = 8
        Me.RamNumber.Text = "-"
        '
        'RAMMemory
        '
        Me.RAMMemory.AutoSize = True
        Me.RAMMemory.Location = New System.Drawing.Point(57, 22)
        Me.RAMMemory.Name = "RAMMemory"
        Me.RAMMemory.Size = New System.Drawing.Size(10, 13)
        Me.RAMMemory.TabIndex = 7
        Me.RAMMemory.Text = "-"
        '
        'Percentage
        '
        Me.Percentage.AutoSize = True
        Me.Percentage.Location = New System.Drawing.Point(242, 39)
        Me.Percentage.Name = "Percentage"
        Me.Percentage.Size = New System.Drawing.Size(15, 13)
        Me.Percentage.TabIndex = 3
        Me.Percentage.Text = "%"
        '
        'RamBar
        '
        Me.RamBar.Location = New System.Drawing.Point(87, 39)
        Me.RamBar.Name = "RamBar"
        Me.RamBar.Size = New System.Drawing.Size(133, 13)
        Me.RamBar.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 38)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(75, 13)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Avaible RAM :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(7, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(37, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "RAM :"
        '
        'CheckBit
        '
        Me.CheckBit.Enabled = True
        '
        'ProgressLoader
        '
        Me.ProgressLoader.Enabled = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PCName)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.UsernameLabel)
        Me.GroupBox2.Controls.Add(Me.Username)
        Me.GroupBox2.Location = New System.Drawing.Point(295, 64)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(276, 53)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Computer"
        '
        'PCName
        '
        Me.PCName.AutoSize = True
        Me.PCName.Location = New System.Drawing.Point(99, 36)
        Me.PCName.Name = "PCName"
        Me.PCName.Size = New System.Drawing.Size(10, 13)
        Me.PCName.TabIndex = 8
        Me.PCName.Text = "-"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(5, 36)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(89, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Computer Name :"
        '
        'AboutButton
        '
        Me.AboutButton.Location = New System.Drawing.Point(161, 157)
        Me.AboutButton.Name = "AboutButton"
        Me.AboutButton.Size = New System.Drawing.Size(133, 33)
        Me.AboutButton.TabIndex = 5
        Me.AboutButton.Text = "About"
        Me.AboutButton.UseVisualStyleBackColor = True
        '
        'QuitButton
        '
        Me.QuitButton.Location = New System.Drawing.Point(297, 157)
        Me.QuitButton.Name = "QuitButton"
        Me.QuitButton.Size = New System.Drawing.Size(300, 33)
        Me.QuitButton.TabIndex = 6
        Me.QuitButton.Text = "Quit"
        Me.QuitButton.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(5, 5)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(592, 146)
        Me.TabControl1.TabIndex = 11
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(584, 120)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "General"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(584, 120)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Monitor"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.MonitorCount)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.MaxMonitorHeight)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.MaxMonitorWidth)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.MonitorHeight)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.MonitorWidth)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Location = New System.Drawing.Point(7, 0)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(564, 114)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Screen"
        '
        'MonitorCount
        '
        Me.MonitorCount.AutoSize = True
        Me.MonitorCount.Location = New System.Drawing.Point(91, 61)
        Me.MonitorCount.Name = "MonitorCount"
        Me.MonitorCount.Size = New System.Drawing.Size(10, 13)
        Me.MonitorCount.TabIndex = 9
        Me.MonitorCount.Text = "-"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 61)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(79, 13)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "Monitor Count :"
        '
        'MaxMonitorHeight
        '
        Me.MaxMonitorHeight.AutoSize = True
        Me.MaxMonitorHeight.Location = New System.Drawing.Point(168, 38)
        Me.MaxMonitorHeight.Name = "MaxMonitorHeight"
        Me.MaxMonitorHeight.Size = New System.Drawing.Size(13, 13)
        Me.MaxMonitorHeight.TabIndex = 7
        Me.MaxMonitorHeight.Text = "0"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(159, 38)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(12, 13)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "x"
        '
        'MaxMonitorWidth
        '
        Me.MaxMonitorWidth.AutoSize = True
        Me.MaxMonitorWidth.Location = New System.Drawing.Point(127, 38)
        Me.MaxMonitorWidth.Name = "MaxMonitorWidth"
        Me.MaxMonitorWidth.Size = New System.Drawing.Size(13, 13)
        Me.MaxMonitorWidth.TabIndex = 5
        Me.MaxMonitorWidth.Text = "0"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 38)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(124, 13)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Max Monitor Resolution :"
        '
        'MonitorHeight
        '
        Me.MonitorHeight.AutoSize = True
        Me.MonitorHeight.Location = New System.Drawing.Point(151, 16)
        Me.MonitorHeight.Name = "MonitorHeight"
        Me.MonitorHeight.Size = New System.Drawing.Size(13, 13)
        Me.MonitorHeight.TabIndex = 3
        Me.MonitorHeight.Text = "0"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(142, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(12, 13)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "x"
        '
        'MonitorWidth
        '
        Me.MonitorWidth.AutoSize = True
        Me.MonitorWidth.Location = New System.Drawing.Point(113, 16)
        Me.MonitorWidth.Name = "MonitorWidth"
        Me.MonitorWidth.Size = New System.Drawing.Size(13, 13)
        Me.MonitorWidth.TabIndex = 1
        Me.MonitorWidth.Text = "0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(101, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Monitor Resolution :"
        '
        'ScreenLoader
        '
        Me.ScreenLoader.Enabled = True
        '
        'WhatsNewButton
        '
        Me.WhatsNewButton.Location = New System.Drawing.Point(5, 157)
        Me.WhatsNewButton.Name = "WhatsNewButton"
        Me.WhatsNewButton.Size = New System.Drawing.Size(151, 33)
        Me.WhatsNewButton.TabIndex = 12
        Me.WhatsNewButton.Text = "What's New?"
        Me.WhatsNewButton.UseVisualStyleBackColor = True
        '
        'Dortarel_Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(609, 202)
        Me.Controls.Add(Me.WhatsNewButton)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.QuitButton)
        Me.Controls.Add(Me.AboutButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Dortarel_Main"
        Me.Text = "Dortarel"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents SystemType As System.Windows.Forms.Label
    Friend WithEvents OS As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents OSName As System.Windows.Forms.Label
    Friend WithEvents UsernameLabel As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Username As System.Windows.Forms.Label
    Friend WithEvents OSType As System.Windows.Forms.Label
    Friend WithEvents CheckBit As System.Windows.Forms.Timer
    Friend WithEvents RAMMemory As System.Windows.Forms.Label
    Friend WithEvents Percentage As System.Windows.Forms.Label
    Friend WithEvents RamBar As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressLoader As System.Windows.Forms.Timer
    Friend WithEvents RamNumber As System.Windows.Forms.Label
    Friend WithEvents OSVersion As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents OSPlatform As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PCName As System.Windows.Forms.Label
    Friend WithEvents AboutButton As System.Windows.Forms.Button
    Friend WithEvents QuitButton As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents MonitorHeight As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents MonitorWidth As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ScreenLoader As System.Windows.Forms.Timer
    Friend WithEvents MaxMonitorHeight As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents MaxMonitorWidth As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents MonitorCount As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents SystemDirectory As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents WhatsNewButton As System.Windows.Forms.Button

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMain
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
    Me.CheckBalloonTips = New System.Windows.Forms.CheckBox()
    Me.ToolTipBalloon = New System.Windows.Forms.ToolTip(Me.components)
    Me.ButtonAbout = New System.Windows.Forms.Button()
    Me.ButtonExit = New System.Windows.Forms.Button()
    Me.OptionServerTypeHLDS = New System.Windows.Forms.RadioButton()
    Me.OptionServerTypeSRCDS = New System.Windows.Forms.RadioButton()
    Me.TextBandwidth = New System.Windows.Forms.TextBox()
    Me.LinkBandwidth = New System.Windows.Forms.LinkLabel()
    Me.ComboBoxHardwareCPU = New System.Windows.Forms.ComboBox()
    Me.ComboBoxHardwareRAM = New System.Windows.Forms.ComboBox()
    Me.ComboBoxConfigPlayers = New System.Windows.Forms.ComboBox()
    Me.ButtonCopyAll = New System.Windows.Forms.Button()
    Me.ButtonCalculate = New System.Windows.Forms.Button()
    Me.LabelHello = New System.Windows.Forms.Label()
    Me.LabelDreksGuidelines = New System.Windows.Forms.Label()
    Me.LinkLabelDreksGuidelines = New System.Windows.Forms.LinkLabel()
    Me.GroupBoxServerType = New System.Windows.Forms.GroupBox()
    Me.GroupBoxBandwidth = New System.Windows.Forms.GroupBox()
    Me.LabelBandwidthKBPS = New System.Windows.Forms.Label()
    Me.LabelBandwidth = New System.Windows.Forms.Label()
    Me.GroupBoxHardware = New System.Windows.Forms.GroupBox()
    Me.LabelHardwareMB = New System.Windows.Forms.Label()
    Me.LabelConfigPlayers = New System.Windows.Forms.Label()
    Me.LabelHardwareSlotRecommend = New System.Windows.Forms.Label()
    Me.LabelHardwareMHz = New System.Windows.Forms.Label()
    Me.LabelHardwareRAM = New System.Windows.Forms.Label()
    Me.LabelHardwareCPU = New System.Windows.Forms.Label()
    Me.GroupBoxRecommended = New System.Windows.Forms.GroupBox()
    Me.TextRecommendedMaxRate = New System.Windows.Forms.TextBox()
    Me.TextRecommendedMaxUpdateRate = New System.Windows.Forms.TextBox()
    Me.TextRecommendedMinUpdateRate = New System.Windows.Forms.TextBox()
    Me.LabelRecommendedMaxUpdateRate = New System.Windows.Forms.Label()
    Me.LabelRecommendedMinUpdateRate = New System.Windows.Forms.Label()
    Me.TextRecommendedMinRate = New System.Windows.Forms.TextBox()
    Me.LabelRecommendedMaxRate = New System.Windows.Forms.Label()
    Me.LabelRecommendedMinRate = New System.Windows.Forms.Label()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.GroupBoxServerType.SuspendLayout()
    Me.GroupBoxBandwidth.SuspendLayout()
    Me.GroupBoxHardware.SuspendLayout()
    Me.GroupBoxRecommended.SuspendLayout()
    Me.SuspendLayout()
    '
    'CheckBalloonTips
    '
    Me.CheckBalloonTips.AutoSize = True
    Me.CheckBalloonTips.Location = New System.Drawing.Point(12, 275)
    Me.CheckBalloonTips.Name = "CheckBalloonTips"
    Me.CheckBalloonTips.Size = New System.Drawing.Size(209, 17)
    Me.CheckBalloonTips.TabIndex = 9
    Me.CheckBalloonTips.Text = "Enable &balloon tips to help me use this."
    Me.ToolTipBalloon.SetToolTip(Me.CheckBalloonTips, "Choose whether you want balloon tips (like this one) to show" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when you hover over the majority of op" & _
        "tions." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "They provide you bits of helpful information o" & _
        "n what they do.")
    Me.CheckBalloonTips.UseVisualStyleBackColor = True
    '
    'ToolTipBalloon
    '
    Me.ToolTipBalloon.AutoPopDelay = 5000
    Me.ToolTipBalloon.InitialDelay = 500
    Me.ToolTipBalloon.IsBalloon = True
    Me.ToolTipBalloon.ReshowDelay = 0
    Me.ToolTipBalloon.ShowAlways = True
    Me.ToolTipBalloon.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
    Me.ToolTipBalloon.ToolTipTitle = "Information"
    '
    'ButtonAbout
    '
    Me.ButtonAbout.Location = New System.Drawing.Point(346, 271)
    Me.ButtonAbout.Name = "ButtonAbout"
    Me.ButtonAbout.Size = New System.Drawing.Size(75, 23)
    Me.ButtonAbout.TabIndex = 10
    Me.ButtonAbout.Text = "&About"
    Me.ToolTipBalloon.SetToolTip(Me.ButtonAbout, "Find out who made this program and check for updates.")
    Me.ButtonAbout.UseVisualStyleBackColor = True
    '
    'ButtonExit
    '
    Me.ButtonExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.ButtonExit.Location = New System.Drawing.Point(427, 271)
    Me.ButtonExit.Name = "ButtonExit"
    Me.ButtonExit.Size = New System.Drawing.Size(75, 23)
    Me.ButtonExit.TabIndex = 11
    Me.ButtonExit.Text = "&Exit"
    Me.ToolTipBalloon.SetToolTip(Me.ButtonExit, "Exit this calculator.")
    Me.ButtonExit.UseVisualStyleBackColor = True
    '
    'OptionServerTypeHLDS
    '
    Me.OptionServerTypeHLDS.AutoSize = True
    Me.OptionServerTypeHLDS.Checked = True
    Me.OptionServerTypeHLDS.Location = New System.Drawing.Point(6, 14)
    Me.OptionServerTypeHLDS.Name = "OptionServerTypeHLDS"
    Me.OptionServerTypeHLDS.Size = New System.Drawing.Size(146, 17)
    Me.OptionServerTypeHLDS.TabIndex = 0
    Me.OptionServerTypeHLDS.TabStop = True
    Me.OptionServerTypeHLDS.Text = "HLDS: Half-Life 1 engine."
    Me.ToolTipBalloon.SetToolTip(Me.OptionServerTypeHLDS, "Use HLDS: Half-Life 1 engine." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This include" & _
        "s games such as Half-Life Deathmatch, Counter-Strike, Team Fortress Classic," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Day of Defeat, Natural Selection, and Sv" & _
        "en Co-op.")
    Me.OptionServerTypeHLDS.UseVisualStyleBackColor = True
    '
    'OptionServerTypeSRCDS
    '
    Me.OptionServerTypeSRCDS.AutoSize = True
    Me.OptionServerTypeSRCDS.Location = New System.Drawing.Point(6, 37)
    Me.OptionServerTypeSRCDS.Name = "OptionServerTypeSRCDS"
    Me.OptionServerTypeSRCDS.Size = New System.Drawing.Size(140, 17)
    Me.OptionServerTypeSRCDS.TabIndex = 1
    Me.OptionServerTypeSRCDS.Text = "SRCDS: Source engine."
    Me.ToolTipBalloon.SetToolTip(Me.OptionServerTypeSRCDS, "Use SRCDS: Source engine." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This includes ga" & _
        "mes such as Half-Life 2 Deathmatch, Counter Strike: Source," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and Day of Defeat: Source.")
    Me.OptionServerTypeSRCDS.UseVisualStyleBackColor = True
    '
    'TextBandwidth
    '
    Me.TextBandwidth.Location = New System.Drawing.Point(6, 36)
    Me.TextBandwidth.Name = "TextBandwidth"
    Me.TextBandwidth.Size = New System.Drawing.Size(64, 20)
    Me.TextBandwidth.TabIndex = 1
    Me.ToolTipBalloon.SetToolTip(Me.TextBandwidth, resources.GetString("TextBandwidth.ToolTip"))
    '
    'LinkBandwidth
    '
    Me.LinkBandwidth.AutoSize = True
    Me.LinkBandwidth.Location = New System.Drawing.Point(212, 39)
    Me.LinkBandwidth.Name = "LinkBandwidth"
    Me.LinkBandwidth.Size = New System.Drawing.Size(62, 13)
    Me.LinkBandwidth.TabIndex = 3
    Me.LinkBandwidth.TabStop = True
    Me.LinkBandwidth.Text = "Speed Test"
    Me.ToolTipBalloon.SetToolTip(Me.LinkBandwidth, "Take a speed test at www.speedtest.net to determine your available bandwidth." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You should take around" & _
        " 3 to 5 tests on an idle connection for best results.")
    '
    'ComboBoxHardwareCPU
    '
    Me.ComboBoxHardwareCPU.FormattingEnabled = True
    Me.ComboBoxHardwareCPU.Items.AddRange(New Object() {"800", "900", "1000", "1100", "1200", "1300", "1400", "1500", "1600", "1700", "1800", "1900", "2000", "2100", "2200", "2300", "2400", "2500", "2600", "2700", "2800", "2900", "3000", "3100", "3200", "3300", "3400", "3500", "3600"})
    Me.ComboBoxHardwareCPU.Location = New System.Drawing.Point(41, 19)
    Me.ComboBoxHardwareCPU.Name = "ComboBoxHardwareCPU"
    Me.ComboBoxHardwareCPU.Size = New System.Drawing.Size(79, 21)
    Me.ComboBoxHardwareCPU.TabIndex = 1
    Me.ToolTipBalloon.SetToolTip(Me.ComboBoxHardwareCPU, "Enter the server's CPU clock cycle speed in megahertz (MHz)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Multiple c" & _
        "ores will not effect this. Enter the speed as if you only have 1 processor/core.")
    '
    'ComboBoxHardwareRAM
    '
    Me.ComboBoxHardwareRAM.FormattingEnabled = True
    Me.ComboBoxHardwareRAM.Items.AddRange(New Object() {"128", "256", "384", "512", "768", "1024", "1536", "2048", "3072", "4096", "8192"})
    Me.ComboBoxHardwareRAM.Location = New System.Drawing.Point(41, 46)
    Me.ComboBoxHardwareRAM.Name = "ComboBoxHardwareRAM"
    Me.ComboBoxHardwareRAM.Size = New System.Drawing.Size(79, 21)
    Me.ComboBoxHardwareRAM.TabIndex = 4
    Me.ToolTipBalloon.SetToolTip(Me.ComboBoxHardwareRAM, "Enter the server's total primary memory (aka RAM) in megabytes (MB)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If yo" & _
        "u have onboard graphics, remove that from the total." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 GB = 1024 MB." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2 GB = 20" & _
        "48 MB." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Etc.")
    '
    'ComboBoxConfigPlayers
    '
    Me.ComboBoxConfigPlayers.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.ComboBoxConfigPlayers.FormattingEnabled = True
    Me.ComboBoxConfigPlayers.Items.AddRange(New Object() {"2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32"})
    Me.ComboBoxConfigPlayers.Location = New System.Drawing.Point(63, 73)
    Me.ComboBoxConfigPlayers.Name = "ComboBoxConfigPlayers"
    Me.ComboBoxConfigPlayers.Size = New System.Drawing.Size(57, 21)
    Me.ComboBoxConfigPlayers.TabIndex = 7
    Me.ToolTipBalloon.SetToolTip(Me.ComboBoxConfigPlayers, "Enter the total number of slots your server will hold." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Do not subtract" & _
        " hidden/reserved slots!")
    '
    'ButtonCopyAll
    '
    Me.ButtonCopyAll.Location = New System.Drawing.Point(234, 17)
    Me.ButtonCopyAll.Name = "ButtonCopyAll"
    Me.ButtonCopyAll.Size = New System.Drawing.Size(75, 23)
    Me.ButtonCopyAll.TabIndex = 1
    Me.ButtonCopyAll.Text = "Copy All"
    Me.ToolTipBalloon.SetToolTip(Me.ButtonCopyAll, "Copy the results in 4 lines to be pasted in your server configuration.")
    Me.ButtonCopyAll.UseVisualStyleBackColor = True
    '
    'ButtonCalculate
    '
    Me.ButtonCalculate.Location = New System.Drawing.Point(6, 17)
    Me.ButtonCalculate.Name = "ButtonCalculate"
    Me.ButtonCalculate.Size = New System.Drawing.Size(75, 23)
    Me.ButtonCalculate.TabIndex = 0
    Me.ButtonCalculate.Text = "&Calculate"
    Me.ToolTipBalloon.SetToolTip(Me.ButtonCalculate, "Attempt to calculate rate configuration based on what you've" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "entered agains't Kestrel's guidelines.")
    Me.ButtonCalculate.UseVisualStyleBackColor = True
    '
    'LabelHello
    '
    Me.LabelHello.AutoSize = True
    Me.LabelHello.Location = New System.Drawing.Point(12, 9)
    Me.LabelHello.Name = "LabelHello"
    Me.LabelHello.Size = New System.Drawing.Size(497, 26)
    Me.LabelHello.TabIndex = 1
    Me.LabelHello.Text = "Welcome to this server rate calculator for Valve's Half-Life and Source engine se" & _
        "rvers." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This handy little chappy will tell you various network variables for your" & _
        " server based on Kestrel's guidelines."
    '
    'LabelDreksGuidelines
    '
    Me.LabelDreksGuidelines.AutoSize = True
    Me.LabelDreksGuidelines.Location = New System.Drawing.Point(12, 44)
    Me.LabelDreksGuidelines.Name = "LabelDreksGuidelines"
    Me.LabelDreksGuidelines.Size = New System.Drawing.Size(177, 13)
    Me.LabelDreksGuidelines.TabIndex = 2
    Me.LabelDreksGuidelines.Text = "You can find Kestrel's guidelines here:"
    '
    'LinkLabelDreksGuidelines
    '
    Me.LinkLabelDreksGuidelines.AutoSize = True
    Me.LinkLabelDreksGuidelines.Location = New System.Drawing.Point(195, 44)
    Me.LinkLabelDreksGuidelines.Name = "LinkLabelDreksGuidelines"
    Me.LinkLabelDreksGuidelines.Size = New System.Drawing.Size(208, 13)
    Me.LinkLabelDreksGuidelines.TabIndex = 3
    Me.LinkLabelDreksGuidelines.TabStop = True
    Me.LinkLabelDreksGuidelines.Text = "Steam Forums: Running a Lag Free Server"
    '
    'GroupBoxServerType
    '
    Me.GroupBoxServerType.Controls.Add(Me.OptionServerTypeSRCDS)
    Me.GroupBoxServerType.Controls.Add(Me.OptionServerTypeHLDS)
    Me.GroupBoxServerType.Location = New System.Drawing.Point(12, 69)
    Me.GroupBoxServerType.Name = "GroupBoxServerType"
    Me.GroupBoxServerType.Size = New System.Drawing.Size(166, 60)
    Me.GroupBoxServerType.TabIndex = 4
    Me.GroupBoxServerType.TabStop = False
    Me.GroupBoxServerType.Text = "Application"
    '
    'GroupBoxBandwidth
    '
    Me.GroupBoxBandwidth.Controls.Add(Me.LinkBandwidth)
    Me.GroupBoxBandwidth.Controls.Add(Me.LabelBandwidthKBPS)
    Me.GroupBoxBandwidth.Controls.Add(Me.TextBandwidth)
    Me.GroupBoxBandwidth.Controls.Add(Me.LabelBandwidth)
    Me.GroupBoxBandwidth.Location = New System.Drawing.Point(184, 69)
    Me.GroupBoxBandwidth.Name = "GroupBoxBandwidth"
    Me.GroupBoxBandwidth.Size = New System.Drawing.Size(318, 60)
    Me.GroupBoxBandwidth.TabIndex = 5
    Me.GroupBoxBandwidth.TabStop = False
    Me.GroupBoxBandwidth.Text = "Bandwidth"
    '
    'LabelBandwidthKBPS
    '
    Me.LabelBandwidthKBPS.AutoSize = True
    Me.LabelBandwidthKBPS.Location = New System.Drawing.Point(76, 39)
    Me.LabelBandwidthKBPS.Name = "LabelBandwidthKBPS"
    Me.LabelBandwidthKBPS.Size = New System.Drawing.Size(130, 13)
    Me.LabelBandwidthKBPS.TabIndex = 2
    Me.LabelBandwidthKBPS.Text = "kilobits per second (kbps)."
    '
    'LabelBandwidth
    '
    Me.LabelBandwidth.AutoSize = True
    Me.LabelBandwidth.Location = New System.Drawing.Point(6, 16)
    Me.LabelBandwidth.Name = "LabelBandwidth"
    Me.LabelBandwidth.Size = New System.Drawing.Size(286, 13)
    Me.LabelBandwidth.TabIndex = 0
    Me.LabelBandwidth.Text = "Enter your download or upload speed, whichever is smaller:"
    '
    'GroupBoxHardware
    '
    Me.GroupBoxHardware.Controls.Add(Me.ComboBoxConfigPlayers)
    Me.GroupBoxHardware.Controls.Add(Me.LabelHardwareMB)
    Me.GroupBoxHardware.Controls.Add(Me.LabelConfigPlayers)
    Me.GroupBoxHardware.Controls.Add(Me.LabelHardwareSlotRecommend)
    Me.GroupBoxHardware.Controls.Add(Me.LabelHardwareMHz)
    Me.GroupBoxHardware.Controls.Add(Me.ComboBoxHardwareRAM)
    Me.GroupBoxHardware.Controls.Add(Me.LabelHardwareRAM)
    Me.GroupBoxHardware.Controls.Add(Me.ComboBoxHardwareCPU)
    Me.GroupBoxHardware.Controls.Add(Me.LabelHardwareCPU)
    Me.GroupBoxHardware.Location = New System.Drawing.Point(12, 135)
    Me.GroupBoxHardware.Name = "GroupBoxHardware"
    Me.GroupBoxHardware.Size = New System.Drawing.Size(166, 130)
    Me.GroupBoxHardware.TabIndex = 6
    Me.GroupBoxHardware.TabStop = False
    Me.GroupBoxHardware.Text = "Hardware"
    '
    'LabelHardwareMB
    '
    Me.LabelHardwareMB.AutoSize = True
    Me.LabelHardwareMB.Location = New System.Drawing.Point(126, 49)
    Me.LabelHardwareMB.Name = "LabelHardwareMB"
    Me.LabelHardwareMB.Size = New System.Drawing.Size(23, 13)
    Me.LabelHardwareMB.TabIndex = 5
    Me.LabelHardwareMB.Text = "MB"
    '
    'LabelConfigPlayers
    '
    Me.LabelConfigPlayers.AutoSize = True
    Me.LabelConfigPlayers.Location = New System.Drawing.Point(6, 76)
    Me.LabelConfigPlayers.Name = "LabelConfigPlayers"
    Me.LabelConfigPlayers.Size = New System.Drawing.Size(44, 13)
    Me.LabelConfigPlayers.TabIndex = 6
    Me.LabelConfigPlayers.Text = "Players:"
    '
    'LabelHardwareSlotRecommend
    '
    Me.LabelHardwareSlotRecommend.AutoSize = True
    Me.LabelHardwareSlotRecommend.Location = New System.Drawing.Point(6, 103)
    Me.LabelHardwareSlotRecommend.Name = "LabelHardwareSlotRecommend"
    Me.LabelHardwareSlotRecommend.Size = New System.Drawing.Size(150, 13)
    Me.LabelHardwareSlotRecommend.TabIndex = 8
    Me.LabelHardwareSlotRecommend.Text = "0 player(s) max recommended."
    '
    'LabelHardwareMHz
    '
    Me.LabelHardwareMHz.AutoSize = True
    Me.LabelHardwareMHz.Location = New System.Drawing.Point(126, 22)
    Me.LabelHardwareMHz.Name = "LabelHardwareMHz"
    Me.LabelHardwareMHz.Size = New System.Drawing.Size(29, 13)
    Me.LabelHardwareMHz.TabIndex = 2
    Me.LabelHardwareMHz.Text = "MHz"
    '
    'LabelHardwareRAM
    '
    Me.LabelHardwareRAM.AutoSize = True
    Me.LabelHardwareRAM.Location = New System.Drawing.Point(6, 49)
    Me.LabelHardwareRAM.Name = "LabelHardwareRAM"
    Me.LabelHardwareRAM.Size = New System.Drawing.Size(34, 13)
    Me.LabelHardwareRAM.TabIndex = 3
    Me.LabelHardwareRAM.Text = "RAM:"
    '
    'LabelHardwareCPU
    '
    Me.LabelHardwareCPU.AutoSize = True
    Me.LabelHardwareCPU.Location = New System.Drawing.Point(6, 22)
    Me.LabelHardwareCPU.Name = "LabelHardwareCPU"
    Me.LabelHardwareCPU.Size = New System.Drawing.Size(32, 13)
    Me.LabelHardwareCPU.TabIndex = 0
    Me.LabelHardwareCPU.Text = "CPU:"
    '
    'GroupBoxRecommended
    '
    Me.GroupBoxRecommended.Controls.Add(Me.ButtonCalculate)
    Me.GroupBoxRecommended.Controls.Add(Me.ButtonCopyAll)
    Me.GroupBoxRecommended.Controls.Add(Me.TextRecommendedMaxRate)
    Me.GroupBoxRecommended.Controls.Add(Me.TextRecommendedMaxUpdateRate)
    Me.GroupBoxRecommended.Controls.Add(Me.TextRecommendedMinUpdateRate)
    Me.GroupBoxRecommended.Controls.Add(Me.LabelRecommendedMaxUpdateRate)
    Me.GroupBoxRecommended.Controls.Add(Me.LabelRecommendedMinUpdateRate)
    Me.GroupBoxRecommended.Controls.Add(Me.TextRecommendedMinRate)
    Me.GroupBoxRecommended.Controls.Add(Me.LabelRecommendedMaxRate)
    Me.GroupBoxRecommended.Controls.Add(Me.LabelRecommendedMinRate)
    Me.GroupBoxRecommended.Controls.Add(Me.Label1)
    Me.GroupBoxRecommended.Location = New System.Drawing.Point(184, 135)
    Me.GroupBoxRecommended.Name = "GroupBoxRecommended"
    Me.GroupBoxRecommended.Size = New System.Drawing.Size(318, 130)
    Me.GroupBoxRecommended.TabIndex = 8
    Me.GroupBoxRecommended.TabStop = False
    Me.GroupBoxRecommended.Text = "Recommended Rates"
    '
    'TextRecommendedMaxRate
    '
    Me.TextRecommendedMaxRate.BackColor = System.Drawing.SystemColors.ButtonFace
    Me.TextRecommendedMaxRate.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.TextRecommendedMaxRate.Location = New System.Drawing.Point(79, 103)
    Me.TextRecommendedMaxRate.Name = "TextRecommendedMaxRate"
    Me.TextRecommendedMaxRate.Size = New System.Drawing.Size(66, 13)
    Me.TextRecommendedMaxRate.TabIndex = 6
    Me.TextRecommendedMaxRate.Text = "0"
    '
    'TextRecommendedMaxUpdateRate
    '
    Me.TextRecommendedMaxUpdateRate.BackColor = System.Drawing.SystemColors.ButtonFace
    Me.TextRecommendedMaxUpdateRate.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.TextRecommendedMaxUpdateRate.Location = New System.Drawing.Point(264, 103)
    Me.TextRecommendedMaxUpdateRate.Name = "TextRecommendedMaxUpdateRate"
    Me.TextRecommendedMaxUpdateRate.Size = New System.Drawing.Size(45, 13)
    Me.TextRecommendedMaxUpdateRate.TabIndex = 10
    Me.TextRecommendedMaxUpdateRate.Text = "0"
    '
    'TextRecommendedMinUpdateRate
    '
    Me.TextRecommendedMinUpdateRate.BackColor = System.Drawing.SystemColors.ButtonFace
    Me.TextRecommendedMinUpdateRate.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.TextRecommendedMinUpdateRate.Location = New System.Drawing.Point(264, 76)
    Me.TextRecommendedMinUpdateRate.Name = "TextRecommendedMinUpdateRate"
    Me.TextRecommendedMinUpdateRate.Size = New System.Drawing.Size(45, 13)
    Me.TextRecommendedMinUpdateRate.TabIndex = 8
    Me.TextRecommendedMinUpdateRate.Text = "0"
    '
    'LabelRecommendedMaxUpdateRate
    '
    Me.LabelRecommendedMaxUpdateRate.AutoSize = True
    Me.LabelRecommendedMaxUpdateRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelRecommendedMaxUpdateRate.Location = New System.Drawing.Point(150, 103)
    Me.LabelRecommendedMaxUpdateRate.Name = "LabelRecommendedMaxUpdateRate"
    Me.LabelRecommendedMaxUpdateRate.Size = New System.Drawing.Size(110, 13)
    Me.LabelRecommendedMaxUpdateRate.TabIndex = 9
    Me.LabelRecommendedMaxUpdateRate.Text = "sv_maxupdaterate"
    '
    'LabelRecommendedMinUpdateRate
    '
    Me.LabelRecommendedMinUpdateRate.AutoSize = True
    Me.LabelRecommendedMinUpdateRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelRecommendedMinUpdateRate.Location = New System.Drawing.Point(150, 76)
    Me.LabelRecommendedMinUpdateRate.Name = "LabelRecommendedMinUpdateRate"
    Me.LabelRecommendedMinUpdateRate.Size = New System.Drawing.Size(107, 13)
    Me.LabelRecommendedMinUpdateRate.TabIndex = 7
    Me.LabelRecommendedMinUpdateRate.Text = "sv_minupdaterate"
    '
    'TextRecommendedMinRate
    '
    Me.TextRecommendedMinRate.BackColor = System.Drawing.SystemColors.ButtonFace
    Me.TextRecommendedMinRate.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.TextRecommendedMinRate.Location = New System.Drawing.Point(80, 76)
    Me.TextRecommendedMinRate.Name = "TextRecommendedMinRate"
    Me.TextRecommendedMinRate.Size = New System.Drawing.Size(66, 13)
    Me.TextRecommendedMinRate.TabIndex = 4
    Me.TextRecommendedMinRate.Text = "0"
    '
    'LabelRecommendedMaxRate
    '
    Me.LabelRecommendedMaxRate.AutoSize = True
    Me.LabelRecommendedMaxRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelRecommendedMaxRate.Location = New System.Drawing.Point(6, 103)
    Me.LabelRecommendedMaxRate.Name = "LabelRecommendedMaxRate"
    Me.LabelRecommendedMaxRate.Size = New System.Drawing.Size(71, 13)
    Me.LabelRecommendedMaxRate.TabIndex = 5
    Me.LabelRecommendedMaxRate.Text = "sv_maxrate"
    '
    'LabelRecommendedMinRate
    '
    Me.LabelRecommendedMinRate.AutoSize = True
    Me.LabelRecommendedMinRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelRecommendedMinRate.Location = New System.Drawing.Point(6, 76)
    Me.LabelRecommendedMinRate.Name = "LabelRecommendedMinRate"
    Me.LabelRecommendedMinRate.Size = New System.Drawing.Size(68, 13)
    Me.LabelRecommendedMinRate.TabIndex = 3
    Me.LabelRecommendedMinRate.Text = "sv_minrate"
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.Location = New System.Drawing.Point(6, 49)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(306, 13)
    Me.Label1.TabIndex = 2
    Me.Label1.Text = "Based on Kestrel's guidelines, these are the rates you should use:"
    '
    'FormMain
    '
    Me.AcceptButton = Me.ButtonCalculate
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.CancelButton = Me.ButtonExit
    Me.ClientSize = New System.Drawing.Size(514, 302)
    Me.Controls.Add(Me.GroupBoxRecommended)
    Me.Controls.Add(Me.GroupBoxHardware)
    Me.Controls.Add(Me.GroupBoxBandwidth)
    Me.Controls.Add(Me.GroupBoxServerType)
    Me.Controls.Add(Me.LinkLabelDreksGuidelines)
    Me.Controls.Add(Me.LabelDreksGuidelines)
    Me.Controls.Add(Me.LabelHello)
    Me.Controls.Add(Me.ButtonExit)
    Me.Controls.Add(Me.ButtonAbout)
    Me.Controls.Add(Me.CheckBalloonTips)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.MaximizeBox = False
    Me.Name = "FormMain"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Title"
    Me.GroupBoxServerType.ResumeLayout(False)
    Me.GroupBoxServerType.PerformLayout()
    Me.GroupBoxBandwidth.ResumeLayout(False)
    Me.GroupBoxBandwidth.PerformLayout()
    Me.GroupBoxHardware.ResumeLayout(False)
    Me.GroupBoxHardware.PerformLayout()
    Me.GroupBoxRecommended.ResumeLayout(False)
    Me.GroupBoxRecommended.PerformLayout()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents CheckBalloonTips As System.Windows.Forms.CheckBox
  Friend WithEvents ToolTipBalloon As System.Windows.Forms.ToolTip
  Friend WithEvents ButtonAbout As System.Windows.Forms.Button
  Friend WithEvents ButtonExit As System.Windows.Forms.Button
  Friend WithEvents LabelHello As System.Windows.Forms.Label
  Friend WithEvents LabelDreksGuidelines As System.Windows.Forms.Label
  Friend WithEvents LinkLabelDreksGuidelines As System.Windows.Forms.LinkLabel
  Friend WithEvents GroupBoxServerType As System.Windows.Forms.GroupBox
  Friend WithEvents OptionServerTypeSRCDS As System.Windows.Forms.RadioButton
  Friend WithEvents OptionServerTypeHLDS As System.Windows.Forms.RadioButton
  Friend WithEvents GroupBoxBandwidth As System.Windows.Forms.GroupBox
  Friend WithEvents LabelBandwidth As System.Windows.Forms.Label
  Friend WithEvents LabelBandwidthKBPS As System.Windows.Forms.Label
  Friend WithEvents TextBandwidth As System.Windows.Forms.TextBox
  Friend WithEvents LinkBandwidth As System.Windows.Forms.LinkLabel
  Friend WithEvents GroupBoxHardware As System.Windows.Forms.GroupBox
  Friend WithEvents LabelHardwareSlotRecommend As System.Windows.Forms.Label
  Friend WithEvents ComboBoxHardwareRAM As System.Windows.Forms.ComboBox
  Friend WithEvents LabelHardwareRAM As System.Windows.Forms.Label
  Friend WithEvents ComboBoxHardwareCPU As System.Windows.Forms.ComboBox
  Friend WithEvents LabelHardwareCPU As System.Windows.Forms.Label
  Friend WithEvents LabelHardwareMB As System.Windows.Forms.Label
  Friend WithEvents LabelHardwareMHz As System.Windows.Forms.Label
  Friend WithEvents ComboBoxConfigPlayers As System.Windows.Forms.ComboBox
  Friend WithEvents LabelConfigPlayers As System.Windows.Forms.Label
  Friend WithEvents GroupBoxRecommended As System.Windows.Forms.GroupBox
  Friend WithEvents TextRecommendedMinRate As System.Windows.Forms.TextBox
  Friend WithEvents LabelRecommendedMaxRate As System.Windows.Forms.Label
  Friend WithEvents LabelRecommendedMinRate As System.Windows.Forms.Label
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents TextRecommendedMaxRate As System.Windows.Forms.TextBox
  Friend WithEvents TextRecommendedMaxUpdateRate As System.Windows.Forms.TextBox
  Friend WithEvents TextRecommendedMinUpdateRate As System.Windows.Forms.TextBox
  Friend WithEvents LabelRecommendedMaxUpdateRate As System.Windows.Forms.Label
  Friend WithEvents LabelRecommendedMinUpdateRate As System.Windows.Forms.Label
  Friend WithEvents ButtonCopyAll As System.Windows.Forms.Button
  Friend WithEvents ButtonCalculate As System.Windows.Forms.Button

End Class

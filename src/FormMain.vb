Public Class FormMain
    ''' <summary>
    ''' Restores the balloon tip choice from the registry. CheckBalloonTips_CheckedChanged stores it
    ''' as "1" or "0".
    ''' </summary>
    Private Sub FormMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set Title
        Me.Text = My.Application.Info.Title
        ' Set Controls
        If CBool(GetSetting(My.Application.Info.Title, "Interface", "BalloonHelp", "1")) Then
            ' When this differs from the designer default, setting Checked raises CheckedChanged,
            ' which saves the same value back.
            CheckBalloonTips.Checked = True
            ToolTipBalloon.Active = True
        Else
            CheckBalloonTips.Checked = False
            ToolTipBalloon.Active = False
        End If
    End Sub

    Private Sub ButtonAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAbout.Click
        FormAbout.ShowDialog()
    End Sub

    ''' <summary>
    ''' End stops the process at once, without running FormClosing handlers.
    ''' </summary>
    Private Sub ButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExit.Click
        End
    End Sub

    Private Sub CheckBalloonTips_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBalloonTips.CheckedChanged
        If CheckBalloonTips.Checked = True Then
            ' Assigning the value it already holds does not raise CheckedChanged again, so this
            ' cannot recurse.
            CheckBalloonTips.Checked = True
            ToolTipBalloon.Active = True
            SaveSetting(My.Application.Info.Title, "Interface", "BalloonHelp", "1")
        Else
            CheckBalloonTips.Checked = False
            ToolTipBalloon.Active = False
            SaveSetting(My.Application.Info.Title, "Interface", "BalloonHelp", "0")
        End If
    End Sub

    Private Sub LinkLabelDreksGuidelines_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelDreksGuidelines.LinkClicked
        ' Open the server guidelines thread in the user's default web browser.
        OpenAddress("http://forums.steampowered.com/forums/showthread.php?t=98416")
    End Sub

    Private Sub LinkBandwidth_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkBandwidth.LinkClicked
        OpenAddress("http://www.speedtest.net/")
    End Sub

    ' Recommended slots
    ' Will return the value of recommended players depending
    ' on the CPU speed (MHz) and RAM (MB) provided.
    Function CalculateRecommendedPlayers(ByVal CPU As Integer, ByVal RAM As Integer) As Integer
        ' Tiers are checked from lowest to highest, and each match overwrites the last, so the
        ' highest tier that both CPU and RAM meet wins. Keep new tiers in ascending order. Below
        ' 800 MHz or 256 MB the result stays 0. Example: 2000 MHz with 512 MB gives 24, because
        ' the 28 tier needs 768 MB.
        Dim RecommendedPlayers As Integer = 0

        ' 8
        If CPU >= 800 And RAM >= 256 Then RecommendedPlayers = 8
        ' 12
        If CPU >= 1000 And RAM >= 384 Then RecommendedPlayers = 12
        ' 16
        If CPU >= 1200 And RAM >= 384 Then RecommendedPlayers = 16
        ' 18
        If CPU >= 1400 And RAM >= 512 Then RecommendedPlayers = 18
        ' 20
        If CPU >= 1600 And RAM >= 512 Then RecommendedPlayers = 20
        ' 22
        If CPU >= 1700 And RAM >= 512 Then RecommendedPlayers = 22
        ' 24
        If CPU >= 1800 And RAM >= 512 Then RecommendedPlayers = 24
        ' 28
        If CPU >= 2000 And RAM >= 768 Then RecommendedPlayers = 28
        ' 32
        If CPU >= 2200 And RAM >= 768 Then RecommendedPlayers = 32

        ' Return recommended players
        Return RecommendedPlayers
    End Function

    ''' <summary>
    ''' Both handlers read both combos, so a change to either updates the label. Text that does not
    ''' parse counts as 0, which gives 0 players.
    ''' </summary>
    Private Sub ComboBoxHardwareCPU_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxHardwareCPU.SelectedValueChanged
        ' Get values for Hardware CPU and RAM from their respective textboxes.
        Dim HardwareCPU As Integer : Int32.TryParse(ComboBoxHardwareCPU.Text, HardwareCPU)
        Dim HardwareRAM As Integer : Int32.TryParse(ComboBoxHardwareRAM.Text, HardwareRAM)
        ' Recommended player count
        Dim RecommendedCount As Integer = CalculateRecommendedPlayers(HardwareCPU, HardwareRAM)
        ' Set the suggested recommended player count.
        LabelHardwareSlotRecommend.Text = RecommendedCount & " player(s) max recommended."
    End Sub

    Private Sub ComboBoxHardwareRAM_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxHardwareRAM.SelectedValueChanged
        ' Get values for Hardware CPU and RAM from their respective textboxes.
        Dim HardwareCPU As Integer : Int32.TryParse(ComboBoxHardwareCPU.Text, HardwareCPU)
        Dim HardwareRAM As Integer : Int32.TryParse(ComboBoxHardwareRAM.Text, HardwareRAM)
        ' Recommended player count
        Dim RecommendedCount As Integer = CalculateRecommendedPlayers(HardwareCPU, HardwareRAM)
        ' Set the suggested recommended player count.
        LabelHardwareSlotRecommend.Text = RecommendedCount & " player(s) max recommended."
    End Sub

    Private Sub ButtonCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCalculate.Click
        ' Calculate the recommended rates!

        ' Get values for Bandwidth and Players.
        Dim Bandwidth As Integer : Int32.TryParse(TextBandwidth.Text, Bandwidth)
        Dim Players As Integer : Int32.TryParse(ComboBoxConfigPlayers.Text, Players)

        ' TryParse leaves 0 when the text is not a whole number, so empty or non-numeric input
        ' also fails this check.
        If Bandwidth < 1 Then
            MsgBox("Bandwidth must be a whole positive number.", MsgBoxError, "Error")
            TextBandwidth.Focus()
            Exit Sub
        End If

        ' An empty selection parses to 0 and is rejected here, which also keeps the max rate from
        ' dividing by zero.
        If Players < 2 Or Players > 32 Then
            MsgBox("Players must be a whole number between 2 and 32.", MsgBoxError, "Error")
            ComboBoxConfigPlayers.Focus()
            Exit Sub
        End If

        ' Set Recommended Min Rate
        ' Taken from the guidelines thread: http://forums.steampowered.com/forums/showthread.php?t=98416
        TextRecommendedMinRate.Text = "0"

        ' Recommended Max Rate
        ' (Bandwidth * 1000) / 8 / players
        Dim MaxRate As Double = Bandwidth * 125 / Players
        ' SRCDS routines a little larger. *1.5
        If OptionServerTypeSRCDS.Checked = True Then MaxRate *= 1.5
        ' Example: 1000 kbps and 16 players give 1000 * 125 / 16 = 7812.5, and SRCDS makes it
        ' 11718.75. The Double is shown unrounded. The max update rate below is this divided by
        ' 300, about 26.04 for the HLDS case.
        TextRecommendedMaxRate.Text = MaxRate.ToString()

        ' Minimum Update Rate
        ' Taken from the guidelines thread: http://forums.steampowered.com/forums/showthread.php?t=98416
        TextRecommendedMinUpdateRate.Text = "13"

        ' Maximum Update Rate
        ' HLDS 300 FPS * 125 = 37500 MaxRate
        ' SRCDS 300 FPS * 187.5 = 56250 MaxRate
        TextRecommendedMaxUpdateRate.Text = (MaxRate / 300).ToString()
    End Sub

    Private Sub ButtonCopyAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCopyAll.Click
        ' The text boxes are read as they stand, so copying before Calculate gives their starting
        ' "0" values.
        Dim RecommendedText As String = "sv_minrate " & TextRecommendedMinRate.Text & vbNewLine & "sv_maxrate " & TextRecommendedMaxRate.Text & vbNewLine & "sv_minupdaterate " & TextRecommendedMinUpdateRate.Text & vbNewLine & "sv_maxupdaterate " & TextRecommendedMaxUpdateRate.Text & vbNewLine
        Clipboard.SetText(RecommendedText)
    End Sub

    Public MsgBoxWarning As MsgBoxStyle = MsgBoxStyle.Exclamation
    Public MsgBoxError As MsgBoxStyle = MsgBoxStyle.Critical
End Class

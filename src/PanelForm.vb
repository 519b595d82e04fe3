''' <summary>
''' Runs a control panel window whose switches and knobs send short "letter:value" lines through
''' Form1's serial port. It also hands control back to Form1 when the user switches views or
''' minimizes to the tray. Knob handlers show the knob position as a percentage of 254 in the shared
''' PanelTip tooltip, but they send the raw value. Write failures are dropped silently, except for
''' the all-outputs menu commands, which show an error box. A timer started from ExpandLabel
''' animates the window height, and closing this form ends the whole application.
''' </summary>
Public Class PanelForm

    Private Sub KnobDew1_MouseHover(sender As Object, e As EventArgs) Handles KnobDew1.MouseHover
        ' Value/254*100 is a Double, and Convert.ToInt16 rounds it to the nearest whole number.
        ' For example, 127 shows "50%", 100 (39.37) shows "39%" and 254 shows "100%".
        PanelTip.SetToolTip(KnobDew1, Convert.ToInt16((KnobDew1.Value / 254 * 100)) & "%")
    End Sub

    Private Sub KnobDew1_ValueChanged(sender As Object, e As EventArgs) Handles KnobDew1.ValueChanged
        ' The tooltip is refreshed here so it stays current while the knob moves. The device
        ' receives "L:" plus the raw Value, not the percentage. If the port is not open, WriteLine
        ' throws, and the empty Catch leaves the knob at its new position without sending
        ' anything.
        PanelTip.SetToolTip(KnobDew1, Convert.ToInt16((KnobDew1.Value / 254 * 100)) & "%")
        Try
            Form1.SerialPort1.WriteLine("L:" & KnobDew1.Value)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Enables all four switches and the three knobs together. This method only enables them, so
    ''' any disabling happens outside this class.
    ''' </summary>
    Public Sub enable_panel_buttons()
        SwitchButton1.Enabled = True
        SwitchButton2.Enabled = True
        SwitchButton3.Enabled = True
        SwitchButton4.Enabled = True
        KnobDew1.Enabled = True
        KnobDew2.Enabled = True
        KnobFlat1.Enabled = True

    End Sub

    Private Sub KnobDew2_MouseHover(sender As Object, e As EventArgs) Handles KnobDew2.MouseHover
        PanelTip.SetToolTip(KnobDew2, Convert.ToInt16((KnobDew2.Value / 254 * 100)) & "%")
    End Sub

    Private Sub KnobDew2_ValueChanged(sender As Object, e As EventArgs) Handles KnobDew2.ValueChanged
        ' Same pattern as KnobDew1, with the prefix "M:".
        PanelTip.SetToolTip(KnobDew2, Convert.ToInt16((KnobDew2.Value / 254 * 100)) & "%")
        Try
            Form1.SerialPort1.WriteLine("M:" & KnobDew2.Value)
        Catch
        End Try
    End Sub

    Private Sub KnobFlat1_MouseHover(sender As Object, e As EventArgs) Handles KnobFlat1.MouseHover
        PanelTip.SetToolTip(KnobFlat1, Convert.ToInt16((KnobFlat1.Value / 254 * 100)) & "%")
    End Sub

    Private Sub KnobFlat1_ValueChanged(sender As Object, e As EventArgs) Handles KnobFlat1.ValueChanged
        ' Same pattern as KnobDew1, with the prefix "N:".
        PanelTip.SetToolTip(KnobFlat1, Convert.ToInt16((KnobFlat1.Value / 254 * 100)) & "%")
        Try
            Form1.SerialPort1.WriteLine("N:" & KnobFlat1.Value)
        Catch
        End Try
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    ''' <summary>
    ''' Sends the opposite of what Value reads when Click fires: True sends "W:0" and False sends
    ''' "W:1". Whether Value has already flipped by then depends on the switch control, so moving
    ''' this code to another event can invert what the device gets.
    ''' </summary>
    Private Sub SwitchButton1_Click(sender As Object, e As EventArgs) Handles SwitchButton1.Click
        Try
            If SwitchButton1.Value = True Then
                Form1.SerialPort1.WriteLine("W:" & "0")
            Else
                Form1.SerialPort1.WriteLine("W:" & "1")
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same inverted mapping as SwitchButton1, with the prefix "X:".
    ''' </summary>
    Private Sub SwitchButton2_Click(sender As Object, e As EventArgs) Handles SwitchButton2.Click
        Try
            If SwitchButton2.Value = True Then
                Form1.SerialPort1.WriteLine("X:" & "0")
            Else
                Form1.SerialPort1.WriteLine("X:" & "1")
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same inverted mapping, with the prefix "Y:".
    ''' </summary>
    Private Sub SwitchButton3_Click(sender As Object, e As EventArgs) Handles SwitchButton3.Click
        Try
            If SwitchButton3.Value = True Then
                Form1.SerialPort1.WriteLine("Y:" & "0")
            Else
                Form1.SerialPort1.WriteLine("Y:" & "1")
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same inverted mapping, with the prefix "Z:".
    ''' </summary>
    Private Sub SwitchButton4_Click(sender As Object, e As EventArgs) Handles SwitchButton4.Click
        Try
            If SwitchButton4.Value = True Then
                Form1.SerialPort1.WriteLine("Z:" & "0")
            Else
                Form1.SerialPort1.WriteLine("Z:" & "1")
            End If
        Catch
        End Try

    End Sub

    Private Sub PanelForm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Application.Exit closes every open form, so closing the panel ends the program even
        ' while Form1 is hidden.
        Application.Exit()
    End Sub

    Private Sub PanelForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Each switch's tooltip comes from a saved VB setting, keys output1 to output4. If any
            ' line in this Try throws, all later lines are skipped, including the chart setup
            ' below.
            PanelTip.SetToolTip(SwitchButton1, GetSetting("Pegasus", "IntelliPowerBox", "output1", ""))
            PanelTip.SetToolTip(SwitchButton2, GetSetting("Pegasus", "IntelliPowerBox", "output2", ""))
            PanelTip.SetToolTip(SwitchButton3, GetSetting("Pegasus", "IntelliPowerBox", "output3", ""))
            PanelTip.SetToolTip(SwitchButton4, GetSetting("Pegasus", "IntelliPowerBox", "output4", ""))

            ' Turns on drag selection along the X axis of each chart's first chart area.
            ' ChartAreas(0) assumes at least one area exists.
            ChartCurrent.ChartAreas(0).CursorX.IsUserSelectionEnabled = True
            ChartRH.ChartAreas(0).CursorX.IsUserSelectionEnabled = True
            ChartTemp.ChartAreas(0).CursorX.IsUserSelectionEnabled = True
            ChartVolt.ChartAreas(0).CursorX.IsUserSelectionEnabled = True


        Catch
        End Try

    End Sub

    Private Sub ConnectToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Form1.connect_to_powerbox()
    End Sub

    Private Sub SettingsToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Form2.Show()
    End Sub

    ''' <summary>
    ''' Copies the three knob values into Form1's trackbars before showing it, so both views match.
    ''' This step has no Try, so a knob value outside a trackbar's Minimum to Maximum range throws
    ''' here.
    ''' </summary>
    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        Form1.formName = "legacy"
        Form1.TrackBar1.Value = KnobDew1.Value
        Form1.TrackBar2.Value = KnobDew2.Value
        Form1.TrackBar3.Value = KnobFlat1.Value
        Me.Hide()
        Form1.Show()
    End Sub

    Private Sub SettingsToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles SettingsToolStripMenuItem.Click
        Form2.Show()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If ExpandLabel.Text = "Expand" Then
            ' The label text is the only direction state, read once per tick. Each tick moves the
            ' height 4 px, between 234 and 382. Renaming "Expand" or "Shrink" in one place stops
            ' the animation.
            If Me.Height < 382 Then
                ' From 234, steps of 4 px reach 382 after 37 ticks. The check runs before the
                ' step, so a starting height off that 4 px grid can overshoot: 380 becomes 384.
                Me.Height = Me.Height + 4
            Else
                Timer1.Enabled = False
                ExpandLabel.Text = "Shrink"
            End If
        ElseIf ExpandLabel.Text = "Shrink" Then
            If Me.Height > 234 Then
                Me.Height = Me.Height - 4
            Else
                Timer1.Enabled = False
                ExpandLabel.Text = "Expand"
            End If
        End If

    End Sub

    Private Sub PanelConnectBtn_Click(sender As Object, e As EventArgs) Handles PanelConnectBtn.Click
        ' Connecting is delegated entirely to Form1.
        Form1.connect_to_powerbox()
    End Sub

    Private Sub PanelForm_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' Minimizing hides the panel instead of leaving it on the taskbar, records "panel" in
        ' Form1.formName and shows Form1's tray icon. Nothing in this class shows the panel again.
        If Me.WindowState = FormWindowState.Minimized Then

            Form1.formName = "panel"
            Me.Hide()
            Form1.NotifyIcon1.Visible = True
            Form1.NotifyIcon1.ShowBalloonTip(1, "Intelli Powerbox", "in Background", ToolTipIcon.Info)
        End If
    End Sub

    Private Sub ExpandLabel_Click(sender As Object, e As EventArgs) Handles ExpandLabel.Click
        ' Only starts the timer. The direction comes from the label text, and Timer1_Tick stops
        ' itself at either height limit.
        Timer1.Enabled = True
    End Sub

    Private Sub ONToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ONToolStripMenuItem.Click
        Try
            ' Only a Yes answer sends "D:1". Unlike the per-knob and per-switch handlers, a failed
            ' write here is reported to the user.
            If MsgBox("Switch ON 1-4 outputs?", vbQuestion + vbYesNo + vbCritical, "Confirmation") = vbYes Then
                Form1.SerialPort1.WriteLine("D:" & "1")
            End If

        Catch
            MsgBox("Failed to switch outputs", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub OFFToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OFFToolStripMenuItem.Click
        Try
            ' Same confirmation flow as the ON item, but sends "D:0".
            If MsgBox("Switch OFF 1-4 outputs?", vbQuestion + vbYesNo + vbCritical, "Confirmation") = vbYes Then
                Form1.SerialPort1.WriteLine("D:" & "0")
            End If
        Catch
            MsgBox("Failed to switch outputs", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub InfoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InfoToolStripMenuItem.Click
        AboutBox1.Show()
    End Sub

    Private Sub gps_label2_Click(sender As Object, e As EventArgs) Handles gps_label2.Click

    End Sub

    Private Sub KnobDew1_Click(sender As Object, e As EventArgs) Handles KnobDew1.Click

    End Sub

    Private Sub KnobDew2_Click(sender As Object, e As EventArgs) Handles KnobDew2.Click

    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        ' Mirrors this checkbox into Form1.CheckBox5 whenever it changes, in both directions.
        If CheckBox1.Checked = True Then
            Form1.CheckBox5.Checked = True
        Else
            Form1.CheckBox5.Checked = False
        End If
    End Sub

End Class

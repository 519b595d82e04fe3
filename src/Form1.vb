' Polls a serial-connected power and environment device on each Timer1 tick, mirrors its readings
' onto this form and onto PanelForm, and turns clicks on checkboxes, trackbars and menu items into
' short text commands written to the same port. Each tick runs three request/reply exchanges in
' order: "A" for power, environment and output status, "G" for position and time, and "B" for
' accumulated battery figures. Each request is a one-letter line answered by one delimited line.
' Only failures of the "A" exchange count toward disconnection, tracked in notCon; after the
' fourth in a row the timer stops and both views are disabled until connect_to_powerbox opens the
' port again. Form1_Load reads the max current, output names, port and theme through GetSetting,
' and formName records which of the two views is current for hiding and restoring.
Imports System.IO.Ports
Imports System.Management
Imports System.Drawing.Drawing2D

Public Class Form1
    ''' <summary>
    ''' Counts consecutive failed "A" exchanges. Every reply whose first field contains "OK" sets it
    ''' back to zero, and a reply without "OK" leaves it unchanged.
    ''' </summary>
    Dim notCon As Integer
    ''' <summary>
    ''' Records which view is current: "simple" after load, and "panel" once ToolStripButton4
    ''' switches to PanelForm. NotifyIcon1_MouseClick reads it to decide which form to restore.
    ''' </summary>
    Public formName As String
    ''' <summary>
    ''' Rebuilt from empty on every successful poll by appending each warning, so it holds only the
    ''' current tick's problems.
    ''' </summary>
    Public notification As String
    ''' <summary>
    ''' Set to 1 the first time the high-humidity prompt is shown. Nothing in this class clears it,
    ''' so within this class the prompt appears at most once.
    ''' </summary>
    Public notappear As Integer
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        Try

            Dim serialdata() As String
            Dim dataString As String

            Dim myNfi As System.Globalization.NumberFormatInfo
            ' The en-US culture makes "." the decimal separator when parsing device numbers, so
            ' "12.6" reads as twelve point six even where the PC's regional setting uses ",".
            Dim usCulture As New System.Globalization.CultureInfo("en-US", False)

            myNfi = usCulture.NumberFormat

            ' Both buffers are discarded before each request, so the line read back answers this
            ' command rather than a leftover reply.
            SerialPort1.DiscardInBuffer()
            SerialPort1.DiscardOutBuffer()
            SerialPort1.WriteLine("A")
            dataString = SerialPort1.ReadLine()

            ' By how they are used below, the reply fields are: 0 status containing "OK", 1
            ' voltage, 2 current, 3 power, 4 humidity, 5 temperature, 6 dew point, and 7 a string
            ' of output flags. A reply with too few fields throws IndexOutOfRangeException, which
            ' lands in the Catch and counts as a failed poll.
            serialdata = dataString.Split(":")

            If serialdata(0).ToString().Contains("OK") Then

                notCon = 0
                ToolStripStatusLabel1.Text = "Connected"
                PanelForm.led_img.Visible = True
                TabControl1.Enabled = True
                ToolStripSplitButton1.Enabled = True
                TempBox.Text = serialdata(5).ToString()
                PanelForm.SStemp.Value = serialdata(5).ToString()
                RHBox.Text = serialdata(4).ToString()
                PanelForm.SSrh.Value = serialdata(4).ToString()

                ' A "nan" humidity marks the environment readings as unusable. The three readouts
                ' are replaced by dashes, overwriting the values just written from fields 4 and 5.
                If serialdata(4).ToString().Contains("nan") Then
                    TempBox.Text = "-"
                    RHBox.Text = "-"
                    DPBox.Text = "-"
                    PanelForm.SSrh.Value = "---"
                    PanelForm.SStemp.Value = "--- "
                    PanelForm.SSdp.Value = "---"
                Else
                    DPBox.Text = serialdata(6).ToString()
                    PanelForm.SSdp.Value = serialdata(6).ToString()
                End If

                VoltageBox.Text = serialdata(1).ToString()
                PanelForm.SSvolage.Value = serialdata(1).ToString()
                batt_voltage.Text = serialdata(1).ToString()

                CurrentBox.Text = serialdata(2).ToString()
                PanelForm.SScurrent.Value = serialdata(2).ToString()

                PowerBox.Text = serialdata(3).ToString()
                PanelForm.SSpower.Value = serialdata(3).ToString()

                'Draw Graph
                Me.Chart1.Series("Series1").Points.AddXY(DateTime.Now.ToString("HH:mm"), serialdata(5).ToString)
                Me.Chart2.Series("Series1").Points.AddXY(DateTime.Now.ToString("HH:mm"), serialdata(4).ToString)
                Me.Chart3.Series("Series1").Points.AddXY(DateTime.Now.ToString("HH:mm"), serialdata(2).ToString)
                Me.Chart4.Series("Series1").Points.AddXY(DateTime.Now.ToString("HH:mm"), serialdata(1).ToString)

                PanelForm.ChartTemp.Series("Series1").Points.AddXY(DateTime.Now.ToString("HH:mm"), serialdata(5).ToString)
                PanelForm.ChartRH.Series("Series1").Points.AddXY(DateTime.Now.ToString("HH:mm"), serialdata(4).ToString)
                PanelForm.ChartCurrent.Series("Series1").Points.AddXY(DateTime.Now.ToString("HH:mm"), serialdata(2).ToString)
                PanelForm.ChartVolt.Series("Series1").Points.AddXY(DateTime.Now.ToString("HH:mm"), serialdata(1).ToString)
                ToolStripStatusLabel2.Text = serialdata(1).ToString() + "V  " + serialdata(2).ToString() + "A"

                Dim statusArray() As Char
                ' Assigning the string to a Char array splits it into one character per output, so
                ' "1010" shows outputs 1 and 3 on and 2 and 4 off. Any character other than "1"
                ' counts as off, and a string shorter than four characters throws into the Catch.
                statusArray = serialdata(7).ToString()

                If statusArray(0) = "1" Then
                    CheckBox1.Checked = True
                    If PanelForm.SwitchButton1.Value = False Then
                        PanelForm.SwitchButton1.Value = True
                    End If
                    CheckBox1.BackColor = Color.LightGreen
                Else
                    CheckBox1.Checked = False
                    If PanelForm.SwitchButton1.Value = True Then
                        PanelForm.SwitchButton1.Value = False
                    End If
                    CheckBox1.BackColor = Color.Transparent
                End If

                If statusArray(1) = "1" Then
                    CheckBox2.Checked = True
                    PanelForm.SwitchButton2.Value = True
                    CheckBox2.BackColor = Color.LightGreen
                Else
                    CheckBox2.Checked = False
                    PanelForm.SwitchButton2.Value = False
                    CheckBox2.BackColor = Color.Transparent
                End If

                If statusArray(2) = "1" Then
                    CheckBox3.Checked = True
                    PanelForm.SwitchButton3.Value = True
                    CheckBox3.BackColor = Color.LightGreen
                Else
                    CheckBox3.Checked = False
                    PanelForm.SwitchButton3.Value = False
                    CheckBox3.BackColor = Color.Transparent
                End If

                If statusArray(3) = "1" Then
                    CheckBox4.Checked = True
                    PanelForm.SwitchButton4.Value = True
                    CheckBox4.BackColor = Color.LightGreen
                Else
                    CheckBox4.Checked = False
                    PanelForm.SwitchButton4.Value = False
                    CheckBox4.BackColor = Color.Transparent
                End If

                ' Setting the TrackBar values here raises their ValueChanged handlers, which send
                ' the new levels to the device as "L:" and "M:" commands.
                ' A "nan" humidity (sensor failure) leaves both heaters where they are.
                If CheckBox5.Checked And Not serialdata(4).ToString().Contains("nan") Then
                    ' CInt rounds to the nearest integer, with halves going to even. So 75.4 gives
                    ' 75 and sets both heaters to 150, while 70.5 gives 70 and sets 100. A reading
                    ' of exactly 90 matches 81 To 90 first and gives 180. Readings under 60 match
                    ' no Case and leave both trackbars as they were.
                    Select Case CInt(Convert.ToDouble(serialdata(4).ToString(), myNfi))
                        Case 60 To 70
                            TrackBar1.Value = 100
                            TrackBar2.Value = 100
                        Case 71 To 80
                            TrackBar1.Value = 150
                            TrackBar2.Value = 150
                        Case 81 To 90
                            TrackBar1.Value = 180
                            TrackBar2.Value = 180
                        Case 90 To 100
                            TrackBar1.Value = 250
                            TrackBar2.Value = 250
                    End Select

                End If

                ' Field 4 is read as a number and compared to 98, unless it reads "nan". The prompt
                ' appears only while auto control is off.
                If Not serialdata(4).ToString().Contains("nan") AndAlso Convert.ToDouble(serialdata(4).ToString(), myNfi) > 98 And CheckBox5.Checked = False And notappear <> 1 Then
                    Form4.Show()
                    notappear = 1
                End If

                'Notifications
                notification = ""

                ' The limits are checked on VoltageBox.Text, set from field 1 above, so 13.4 or
                ' 10.8 turns the box yellow. Each check either sets the warning colour or resets
                ' it, so a cleared condition restores the default colour on the next poll.
                If Convert.ToDouble(VoltageBox.Text, myNfi) > 13 Or Convert.ToDouble(VoltageBox.Text, myNfi) < 11 Then
                    VoltageBox.BackColor = Color.Yellow
                    notification = "Voltage is out of limits."
                Else
                    VoltageBox.ResetBackColor()
                End If

                If Convert.ToDouble(CurrentBox.Text, myNfi) > 15 Then
                    CurrentBox.BackColor = Color.Yellow
                    ' Warnings are concatenated in the order voltage, current, sensor, so several
                    ' problems show together on one line.
                    notification = notification + " Current load is high."
                Else
                    CurrentBox.ResetBackColor()
                End If

                If serialdata(4).ToString().Contains("nan") Then
                    notification = notification + " Environmental sensor failure."
                End If

                If notification = "" Then
                    Notifications.Text = "Status Normal"
                    Notifications.ForeColor = Color.Green
                    WarnIcon.Visible = False
                Else

                    Notifications.Text = notification
                    Notifications.ForeColor = Color.DarkRed
                    WarnIcon.Visible = True
                End If


                ' Power is shown as its absolute value, rounded to whole watts, up to Maximum. Maximum
                ' is the max-current setting times 12 V, so 10 A gives 120 W.
                ProgressBar1.Value = System.Math.Min(ProgressBar1.Maximum, Convert.ToInt32(System.Math.Abs(Convert.ToDecimal(serialdata(3).ToString, myNfi))))
                ' With the default maximum, a power of 36.6 gives the tooltip "36.6/120 Watts ".
                ToolTip1.SetToolTip(Me.ProgressBar1, PowerBox.Text & "/" & ProgressBar1.Maximum & " Watts ")

            End If
        Catch
            ' Any exception in the block above counts here: a closed port, a read or write error,
            ' a short reply or an unparsable number.
            notCon = notCon + 1

            ' The first three failures are tolerated and the fourth shuts polling down. notCon is
            ' not reset here or in connect_to_powerbox, so after a reconnect it stays above 3
            ' until a poll succeeds, and a failing first poll disconnects at once.
            If notCon > 3 Then
                Timer1.Enabled = False
                PanelForm.led_img.Visible = False
                ' ToolStripButton3, which calls connect_to_powerbox, and PanelConnectBtn are
                ' re-enabled so the user can reconnect from either view.
                ToolStripButton3.Enabled = True
                PanelForm.PanelConnectBtn.Enabled = True
                TabControl1.Enabled = False
                ToolStripStatusLabel1.Text = "Not connected"
                ToolStripSplitButton1.Enabled = False
                ToolStripStatusLabel2.Text = "-"

                PanelForm.SwitchButton1.Enabled = False
                PanelForm.SwitchButton2.Enabled = False
                PanelForm.SwitchButton3.Enabled = False
                PanelForm.SwitchButton4.Enabled = False
                PanelForm.KnobDew1.Enabled = False
                PanelForm.KnobDew2.Enabled = False
                PanelForm.KnobFlat1.Enabled = False


                ' Blank strings clear PanelForm's readouts instead of leaving the last readings
                ' shown.
                PanelForm.SScurrent.Value = ""
                PanelForm.SSdp.Value = ""
                PanelForm.SSpower.Value = ""
                PanelForm.SSrh.Value = ""
                PanelForm.SStemp.Value = ""
                PanelForm.SSvolage.Value = ""


                MsgBox("Disconnected from device", MsgBoxStyle.Critical, "Lost connectivity")
            End If

        End Try

        'Read Gpdrmc
        Try
            Dim gpsdata() As String
            Dim gpsString As String
            ' The GPS reply is split on "|": 0 fix flag, 1 time, 2 date, 3 and 4 coordinates, 5
            ' altitude, 6 satellite count. Errors in this exchange are swallowed and never touch
            ' notCon, so a missing or malformed GPS reply does not count toward disconnection.
            SerialPort1.DiscardInBuffer()
            SerialPort1.DiscardOutBuffer()
            SerialPort1.WriteLine("G")
            gpsString = SerialPort1.ReadLine()
            gpsdata = gpsString.Split("|")
            ' The string field is compared with the number 1, so "1" reads as locked and other
            ' numbers as seeking. Non-numeric text throws into the empty Catch, which leaves the
            ' previous GPS display in place.
            If gpsdata(0).ToString() = 1 Then
                TextBox9.BackColor = Color.LightGreen
                TextBox9.Text = "LOCKED"
            Else
                TextBox9.BackColor = Color.Red
                TextBox9.Text = "SEEKING"
            End If

            Dim localZoneRes As TimeZone = TimeZone.CurrentTimeZone
            ' Date and time are joined and parsed with the d, M, H, m and s patterns, which accept
            ' both unpadded and zero-padded parts.
            Dim gpsDate As DateTime = DateTime.ParseExact(gpsdata(2).ToString() + " " + gpsdata(1).ToString(), "d/M/yyyy H:m:s", System.Globalization.DateTimeFormatInfo.InvariantInfo)

            ' ToLocalTime treats the parsed value, whose Kind is Unspecified, as UTC and shifts it
            ' by the local offset. The result is then implicitly converted to text.
            TextBox8.Text = (localZoneRes.ToLocalTime(gpsDate))
            TextBox7.Text = gpsdata(3).ToString() + "  " + gpsdata(4).ToString
            TextBox12.Text = gpsdata(5).ToString()
            TextBox13.Text = gpsdata(6).ToString()

            'Pannel Form
            PanelForm.gps_label1.Text = "Datetime: " + TextBox8.Text
            ' The panel labels are built from the text boxes just filled, so both views show the
            ' same strings.
            PanelForm.gps_label2.Text = "Cords: " + TextBox7.Text
            PanelForm.gps_label3.Text = "Altitude: " + TextBox12.Text + "m Satelites: " + TextBox13.Text
            PanelForm.gps_label4.Text = TextBox9.Text

        Catch ex As Exception

        End Try

        'Read current battery data
        Try
            Dim ampData() As String
            Dim ampString As String
            ' The battery reply is colon-separated: average current, amp-hours and watt-hours.
            ' These are shown unparsed, and errors are swallowed like those of the GPS exchange.
            SerialPort1.DiscardInBuffer()
            SerialPort1.DiscardOutBuffer()
            SerialPort1.WriteLine("B")
            ampString = SerialPort1.ReadLine()
            ampData = ampString.Split(":")
            averageAmps.Text = ampData(0).ToString()
            PanelForm.SSAvgAmp.Value = ampData(0).ToString()
            ampHours.Text = ampData(1).ToString()
            PanelForm.SSApH.Value = ampData(1).ToString()
            wattHours.Text = ampData(2).ToString()
            PanelForm.SSWpH.Value = ampData(2).ToString()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' With the default AutoCheck, Checked has already flipped when Click fires, so True here means
    ''' the user asked for output 1 on. The handler flips Checked back and sends "W:1" or "W:0".
    ''' Only the colour changes immediately; Checked follows the status flags on the next poll.
    ''' </summary>
    Private Sub CheckBox1_Click(sender As Object, e As EventArgs) Handles CheckBox1.Click
        Try

            If CheckBox1.Checked Then
                CheckBox1.Checked = False
                CheckBox1.BackColor = Color.LightGreen
                SerialPort1.WriteLine("W:1")
            Else
                CheckBox1.Checked = True
                CheckBox1.BackColor = Color.Transparent
                SerialPort1.WriteLine("W:0")
            End If
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Same pattern as CheckBox1_Click, for output 2, sending "X:1" or "X:0".
    ''' </summary>
    Private Sub CheckBox2_Click(sender As Object, e As EventArgs) Handles CheckBox2.Click
        Try
            If CheckBox2.Checked Then
                CheckBox2.Checked = False
                CheckBox2.BackColor = Color.LightGreen
                SerialPort1.WriteLine("X:1")
            Else
                CheckBox2.Checked = True
                CheckBox2.BackColor = Color.Transparent
                SerialPort1.WriteLine("X:0")
            End If
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Same pattern as CheckBox1_Click, for output 3, sending "Y:1" or "Y:0".
    ''' </summary>
    Private Sub CheckBox3_Click(sender As Object, e As EventArgs) Handles CheckBox3.Click
        Try
            If CheckBox3.Checked Then
                CheckBox3.Checked = False
                CheckBox3.BackColor = Color.LightGreen
                SerialPort1.WriteLine("Y:1")
            Else
                CheckBox3.Checked = True
                CheckBox3.BackColor = Color.Transparent
                SerialPort1.WriteLine("Y:0")
            End If
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Same pattern as CheckBox1_Click, for output 4, sending "Z:1" or "Z:0".
    ''' </summary>
    Private Sub CheckBox4_Click(sender As Object, e As EventArgs) Handles CheckBox4.Click
        Try
            If CheckBox4.Checked Then
                CheckBox4.Checked = False
                CheckBox4.BackColor = Color.LightGreen
                SerialPort1.WriteLine("Z:1")
            Else
                CheckBox4.Checked = True
                CheckBox4.BackColor = Color.Transparent
                SerialPort1.WriteLine("Z:0")
            End If
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Only user scrolling raises Scroll, so the ComboBox handlers that set TrackBar3 in code write
    ''' their own "N:" command.
    ''' </summary>
    Private Sub TrackBar3_Scroll(sender As Object, e As EventArgs) Handles TrackBar3.Scroll
        Try
            SerialPort1.WriteLine("N:" & TrackBar3.Value)
        Catch
        End Try

        ' The percentage uses 254 as full scale. A value of 127 gives 127/254*100 = 50, shown as
        ' "50%", and ToInt16 rounds any fraction.
        ToolTip1.SetToolTip(Me.TrackBar3, Convert.ToInt16(TrackBar3.Value / 254 * 100) & "%")
    End Sub

    Private Sub TextBox9_TextChanged(sender As Object, e As EventArgs) Handles TextBox9.TextChanged

    End Sub

    ''' <summary>
    ''' "D:0" switches all four outputs in one command. Only the colours change here; Checked states
    ''' follow on the next poll. Port errors after the dialog are swallowed.
    ''' </summary>
    Private Sub GlobalOFFToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GlobalOFFToolStripMenuItem.Click
        Try

            If (MsgBox("Switch OFF 1-4 outputs?", MsgBoxStyle.YesNo + MsgBoxStyle.Exclamation, "Confirmation") = MsgBoxResult.Yes) Then

                SerialPort1.WriteLine("D:0")
                CheckBox1.BackColor = Color.Transparent
                CheckBox2.BackColor = Color.Transparent
                CheckBox3.BackColor = Color.Transparent
                CheckBox4.BackColor = Color.Transparent
            End If
        Catch
        End Try


    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click

        Form2.Show()

    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged

        Try
            ' The TrackBar3 level is stored per pair of combo selections, keyed as the two items
            ' joined by "_". A missing key returns "", which cannot convert to the Integer Value
            ' and throws, so the Catch sets 0 without sending it.
            TrackBar3.Value = GetSetting("Pegasus", "IntelliPowerBox", ComboBox1.SelectedItem + "_" + ComboBox2.SelectedItem, "")
            If SerialPort1.IsOpen Then SerialPort1.WriteLine("N:" & TrackBar3.Value)
        Catch
            TrackBar3.Value = 0
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            ' Saves under the same key the ComboBox handlers read, so reselecting the pair
            ' restores this level.
            SaveSetting("Pegasus", "IntelliPowerBox", ComboBox1.SelectedItem + "_" + ComboBox2.SelectedItem, TrackBar3.Value)

        Catch
            MsgBox("Failed to store setting", MsgBoxStyle.Critical, "Error")
        End Try

    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        AboutBox1.Show()
    End Sub

    ''' <summary>
    ''' ValueChanged fires for every change, including those set in code by the humidity rule,
    ''' Button2 and Button3, so each new level is sent as "M:" followed by the value.
    ''' </summary>
    Private Sub TrackBar2_ValueChanged(sender As Object, e As EventArgs) Handles TrackBar2.ValueChanged
        Try
            SerialPort1.WriteLine("M:" & TrackBar2.Value)
        Catch
        End Try

        ToolTip1.SetToolTip(Me.TrackBar2, Convert.ToInt16(TrackBar2.Value / 254 * 100) & "%")
    End Sub

    ''' <summary>
    ''' Same as TrackBar2_ValueChanged, but sends the level as "L:" followed by the value.
    ''' </summary>
    Private Sub TrackBar1_ValueChanged(sender As Object, e As EventArgs) Handles TrackBar1.ValueChanged
        Try

            SerialPort1.WriteLine("L:" & TrackBar1.Value)
        Catch
        End Try

        ToolTip1.SetToolTip(Me.TrackBar1, Convert.ToInt16(TrackBar1.Value / 254 * 100) & "%")
    End Sub

    Private Sub ProgressBar1_Click(sender As Object, e As EventArgs) Handles ProgressBar1.Click

    End Sub

    Private Sub TrackBar2_Scroll(sender As Object, e As EventArgs) Handles TrackBar2.Scroll

    End Sub

    ''' <summary>
    ''' While PanelForm is visible, activating this form hides it again, so only one view stays on
    ''' screen.
    ''' </summary>
    Private Sub Form1_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If PanelForm.Visible = True Then
            Me.Hide()
        End If
    End Sub


    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        formName = "simple"
        'Chart Graph Cursor Enable
        Chart1.ChartAreas(0).CursorX.IsUserSelectionEnabled = True
        Chart2.ChartAreas(0).CursorX.IsUserSelectionEnabled = True
        Chart3.ChartAreas(0).CursorX.IsUserSelectionEnabled = True
        Chart4.ChartAreas(0).CursorX.IsUserSelectionEnabled = True

        'Load default flatbox combo setting
        ComboBox1.SelectedIndex = 0


        ' Setting ComboBox1.SelectedIndex above raises its handler, which loads TrackBar3 from
        ' settings; the IsOpen guard keeps it from sending anything before connecting. On a first
        ' run maxcurrent is "", which Convert.ToDecimal rejects. Control then jumps to the Catch,
        ' which uses and saves the default 10 A, and output names, port and theme are not loaded
        ' on that run.
        Try
            'Read Max Current Setting
            Form2.NumericUpDown1.Value = Convert.ToDecimal(GetSetting("Pegasus", "IntelliPowerBox", "maxcurrent", ""))
            ' The maximum is max current times 12, so 10 gives 120.
            ProgressBar1.Maximum = Convert.ToInt32((Form2.NumericUpDown1.Value * 12))

            ' Each output name is applied only when one is stored; Form2's text boxes get the same
            ' values so the settings dialog opens with them.
            If GetSetting("Pegasus", "IntelliPowerBox", "output1", "") <> "" Then

                CheckBox1.Text = GetSetting("Pegasus", "IntelliPowerBox", "output1", "")
                Form2.TextBox1.Text = GetSetting("Pegasus", "IntelliPowerBox", "output1", "")
            End If

            If GetSetting("Pegasus", "IntelliPowerBox", "output2", "") <> "" Then

                CheckBox2.Text = GetSetting("Pegasus", "IntelliPowerBox", "output2", "")
                Form2.TextBox2.Text = GetSetting("Pegasus", "IntelliPowerBox", "output2", "")
            End If

            If GetSetting("Pegasus", "IntelliPowerBox", "output3", "") <> "" Then

                CheckBox3.Text = GetSetting("Pegasus", "IntelliPowerBox", "output3", "")
                Form2.TextBox3.Text = GetSetting("Pegasus", "IntelliPowerBox", "output3", "")
            End If

            If GetSetting("Pegasus", "IntelliPowerBox", "output4", "") <> "" Then

                CheckBox4.Text = GetSetting("Pegasus", "IntelliPowerBox", "output4", "")
                Form2.TextBox4.Text = GetSetting("Pegasus", "IntelliPowerBox", "output4", "")
            End If

            Try
                Dim str As String
                Dim i As Integer
                Dim comName As String

                str = GetSetting("Pegasus", "IntelliPowerBox", "serialport", "")
                ' The stored port is a display string with the port name in parentheses, so "USB
                ' Serial Device (COM3)" gives "COM3". Without a ")" after the "(", the length is
                ' negative and Substring throws, leaving ConPort unchanged.
                i = str.IndexOf("(")

                comName = str.Substring(i + 1, str.IndexOf(")", i + 1) - i - 1)
                ConPort.Text = comName
            Catch
            End Try

            Try
                ' A theme of "1" checks ModernButton; any other value, including unset, checks
                ' LegacyButton.
                If GetSetting("Pegasus", "IntelliPowerBox", "theme", "") = "1" Then
                    Form2.ModernButton.Checked = True
                Else
                    Form2.LegacyButton.Checked = True
                End If

            Catch

            End Try

            ' Form2's combo receives the full stored display string, not the extracted port name.
            Form2.ComboBox1.Text = GetSetting("Pegasus", "IntelliPowerBox", "serialport", "")

        Catch

            'Set default value if failed to read
            Form2.NumericUpDown1.Value = 10
            ProgressBar1.Maximum = Convert.ToInt32((Form2.NumericUpDown1.Value * 12))
            SaveSetting("Pegasus", "IntelliPowerBox", "maxcurrent", "10")

        End Try

        Try

            'Load panel form
            If GetSetting("Pegasus", "IntelliPowerBox", "theme", "") = 1 Then
                ' The theme is compared with the number 1. An unset theme ("") cannot convert and
                ' throws into the empty Catch, so this form stays shown.
                Me.Hide()
                PanelForm.Show()
            End If
        Catch

        End Try
    End Sub


    Private Sub Form1_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize
        ' Minimising hides the window and leaves only the tray icon; NotifyIcon1_MouseClick brings
        ' back whichever view formName names.
        If WindowState = FormWindowState.Minimized Then
            Me.Hide()
            NotifyIcon1.Visible = True
            Me.NotifyIcon1.ShowBalloonTip(1, "Intelli Powerbox", "in Background", ToolTipIcon.Info)
        End If

    End Sub

    Private Sub NotifyIcon1_MouseClick(sender As Object, e As MouseEventArgs) Handles NotifyIcon1.MouseClick

        ' "panel" restores PanelForm, and any other value restores this form; the tray icon is
        ' hidden in both cases.
        If formName = "panel" Then
            PanelForm.Visible = True
            PanelForm.WindowState = FormWindowState.Normal
            NotifyIcon1.Visible = False
        Else

            Me.Visible = True
            Me.WindowState = FormWindowState.Normal
            NotifyIcon1.Visible = False
        End If

        ' Under Mono a view shown while it still reads Minimized is minimised again and hidden by its Resize,
        ' and it reads Minimized until the window manager has answered: so it is shown once that answer is in.
        Dim view As Form = If(formName = "panel", PanelForm, Me)
        Do While view.WindowState = FormWindowState.Minimized
            Application.DoEvents()
        Loop
        view.Visible = True

    End Sub

    Private Sub ToolStripButton3_Click(sender As Object, e As EventArgs) Handles ToolStripButton3.Click
        connect_to_powerbox()

    End Sub

    ''' <summary>
    ''' Opens the port named in ConPort.Text and starts polling. Close comes first because
    ''' SerialPort refuses a PortName change while open. Open throws UnauthorizedAccessException
    ''' when another process holds the port, which gets its own message; any other failure closes
    ''' the port again.
    ''' </summary>
    Sub connect_to_powerbox()
        Try

            SerialPort1.Close()
            SerialPort1.PortName = ConPort.Text

            If SerialPort1.IsOpen Then
                MsgBox("Serial port is used by another device", MsgBoxStyle.Critical)

            Else
                SerialPort1.Open()
                ' The timer starts only after Open succeeds, so Timer1_Tick never polls a port
                ' this method failed to open.
                Timer1.Enabled = True
                ToolStripButton3.Enabled = False
                PanelForm.PanelConnectBtn.Enabled = False
                PanelForm.enable_panel_buttons()


            End If

        Catch ex As UnauthorizedAccessException
            MsgBox("Serial port is used by another device", MsgBoxStyle.Critical)
        Catch
            MsgBox("Failed to connect to device", MsgBoxStyle.Critical, "Intelli Powerbox")
            SerialPort1.Close()

        End Try

    End Sub

    Private Sub Label15_Click(sender As Object, e As EventArgs) Handles Label15.Click

    End Sub

    ''' <summary>
    ''' Copies the three trackbar levels to PanelForm's knobs so the panel opens with the current
    ''' settings, then records "panel" for tray restores.
    ''' </summary>
    Private Sub ToolStripButton4_Click(sender As Object, e As EventArgs) Handles ToolStripButton4.Click

        formName = "panel"
        PanelForm.KnobDew1.Value = TrackBar1.Value
        PanelForm.KnobDew2.Value = TrackBar2.Value
        PanelForm.KnobFlat1.Value = TrackBar3.Value
        PanelForm.Show()
        Me.Hide()

    End Sub

    Private Sub TrackBar1_Scroll(sender As Object, e As EventArgs) Handles TrackBar1.Scroll

    End Sub

    Private Sub GlobalONToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GlobalONToolStripMenuItem.Click
        Try

            If (MsgBox("Switch ON 1-4 outputs?", MsgBoxStyle.YesNo + MsgBoxStyle.Exclamation, "Confirmation") = MsgBoxResult.Yes) Then

                ' Mirror of the global off item: "D:1" switches all four outputs on, and Checked
                ' states follow on the next poll.
                SerialPort1.WriteLine("D:1")
                CheckBox1.BackColor = Color.LightGreen
                CheckBox2.BackColor = Color.LightGreen
                CheckBox3.BackColor = Color.LightGreen
                CheckBox4.BackColor = Color.LightGreen
            End If
        Catch
        End Try

    End Sub

    Private Sub Label16_Click(sender As Object, e As EventArgs) Handles Label16.Click

    End Sub

    ''' <summary>
    ''' Maps the voltage text, set from field 1 on each poll, to a charge level by thresholds. For
    ''' example, 12.6 is above 12.5 and gives 80, and 12.1 gives 30. Exactly 11.9 matches no branch,
    ''' and unparsable text throws, so both keep the previous value, which battery_charge still
    ''' shows with "%".
    ''' </summary>
    Private Sub batt_voltage_TextChanged(sender As Object, e As EventArgs) Handles batt_voltage.TextChanged

        Dim myNfi As System.Globalization.NumberFormatInfo
        Dim usCulture As New System.Globalization.CultureInfo("en-US", False)

        myNfi = usCulture.NumberFormat

        Try
            If (Convert.ToDouble(Convert.ToDecimal(batt_voltage.Text, myNfi)) >= 12.7) Then
                battlevel.Value = 100
                battlevel.ForeColor = Color.Green
            ElseIf (Convert.ToDouble(Convert.ToDecimal(batt_voltage.Text, myNfi)) > 12.5) Then
                battlevel.Value = 80.0
                battlevel.ForeColor = Color.Green
            ElseIf (Convert.ToDouble(Convert.ToDecimal(batt_voltage.Text, myNfi)) > 12.4) Then
                battlevel.Value = 70.0
                battlevel.ForeColor = Color.Green
            ElseIf (Convert.ToDouble(Convert.ToDecimal(batt_voltage.Text, myNfi)) > 12.2) Then
                battlevel.Value = 50.0
                battlevel.ForeColor = Color.Yellow
            ElseIf (Convert.ToDouble(Convert.ToDecimal(batt_voltage.Text, myNfi)) > 12.0) Then
                battlevel.Value = 30.0
                battlevel.ForeColor = Color.Yellow
            ElseIf (Convert.ToDouble(Convert.ToDecimal(batt_voltage.Text, myNfi)) > 11.9) Then
                battlevel.Value = 20.0
                battlevel.ForeColor = Color.Yellow
            ElseIf (Convert.ToDouble(Convert.ToDecimal(batt_voltage.Text, myNfi)) < 11.9) Then
                battlevel.Value = 10.0
                battlevel.ForeColor = Color.Red
            End If
        Catch
        End Try
        battery_charge.Text = battlevel.Value & "%"

    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub battery_charge_TextChanged(sender As Object, e As EventArgs) Handles battery_charge.TextChanged

    End Sub

    Private Sub ToolStripButton5_Click(sender As Object, e As EventArgs)
        Form4.Show()
    End Sub

    ''' <summary>
    ''' Mirrors the auto-control box onto PanelForm.CheckBox1. While it is checked, Timer1_Tick sets
    ''' the heaters from humidity and skips the high-humidity prompt.
    ''' </summary>
    Private Sub CheckBox5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox5.CheckedChanged
        If CheckBox5.Checked Then
            PanelForm.CheckBox1.Checked = True
        Else
            PanelForm.CheckBox1.Checked = False
        End If
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' The button's check state is toggled by hand and serves as the current mode: checked means
    ''' 70% opacity.
    ''' </summary>
    Private Sub ToolStripButton5_Click_1(sender As Object, e As EventArgs) Handles ToolStripButton5.Click
        If ToolStripButton5.CheckState = CheckState.Unchecked Then
            Me.Opacity = 0.7
            ToolStripButton5.CheckState = CheckState.Checked
        Else
            Me.Opacity = 1
            ToolStripButton5.CheckState = CheckState.Unchecked
        End If

    End Sub


    ''' <summary>
    ''' The button's check state is toggled by hand and serves as the current mode: checked keeps
    ''' this form above other windows.
    ''' </summary>
    Private Sub ToolStripButton6_Click(sender As Object, e As EventArgs) Handles ToolStripButton6.Click
        If ToolStripButton6.CheckState = CheckState.Unchecked Then
            Me.TopMost = True
            ToolStripButton6.CheckState = CheckState.Checked
        Else
            Me.TopMost = False
            ToolStripButton6.CheckState = CheckState.Unchecked
        End If
    End Sub

    Private Sub WarnIcon_Click(sender As Object, e As EventArgs) Handles WarnIcon.Click

    End Sub

    ''' <summary>
    ''' Same lookup as ComboBox2's handler, so changing either combo reloads the stored level for
    ''' the pair and sends it if connected.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        Try
            TrackBar3.Value = GetSetting("Pegasus", "IntelliPowerBox", ComboBox1.SelectedItem + "_" + ComboBox2.SelectedItem, "")
            If SerialPort1.IsOpen Then SerialPort1.WriteLine("N:" & TrackBar3.Value)
        Catch
            TrackBar3.Value = 0
        End Try
    End Sub

    ''' <summary>
    ''' Assigning 255 raises both ValueChanged handlers, which send "L:255" and "M:255" when the
    ''' value changes. The explicit writes send them again, so the device gets them even when the
    ''' trackbars were already at 255.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Try
            TrackBar1.Value = 255
            TrackBar2.Value = 255
            SerialPort1.WriteLine("L:" & TrackBar1.Value)
            SerialPort1.WriteLine("M:" & TrackBar2.Value)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same as Button3 but with 0: the explicit writes send "L:0" and "M:0" even when the trackbars
    ''' were already at 0.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Try
            TrackBar1.Value = 0
            TrackBar2.Value = 0
            SerialPort1.WriteLine("L:" & TrackBar1.Value)
            SerialPort1.WriteLine("M:" & TrackBar2.Value)
        Catch
        End Try
    End Sub

    Private Sub CheckBox1_CheckedChanged_1(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged

    End Sub
End Class

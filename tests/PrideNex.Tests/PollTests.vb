''' <summary>Form1.Timer1_Tick: the readings, GPS and battery polls, and the rules they rest on.</summary>
Public Class PollTests

    <Fact>
    Public Sub Readings_poll_fills_both_views()
        OnUi(Sub()
                 ' The readings are written before StartConnected, so its poll and this one both
                 ' return them.
                 Readings("volts=12.45", "amps=1.20", "watts=14.9", "humidity=55", "temperature=12.3", "dewpoint=3.4")
                 StartConnected()
                 ' Outputs 1 and 3 are switched straight through the port, past both windows, so
                 ' only the poll's reply can tick the boxes below.
                 Forms.Form1.SerialPort1.WriteLine("W:1")
                 Forms.Form1.SerialPort1.WriteLine("Y:1")
                 ' Settle gives the box time to take both lines before the poll.
                 Settle()
                 Poll()
                 Dim f = Forms.Form1, p = Forms.PanelForm
                 Assert.Equal({"12.45", "1.20", "14.9", "12.3", "55", "3.4"}, {f.VoltageBox.Text, f.CurrentBox.Text, f.PowerBox.Text, f.TempBox.Text, f.RHBox.Text, f.DPBox.Text})
                 Assert.Equal({"12.45", "1.20", "14.9", "12.3", "55", "3.4"}, {p.SSvolage.Value, p.SScurrent.Value, p.SSpower.Value, p.SStemp.Value, p.SSrh.Value, p.SSdp.Value})
                 ' The second status label joins volts and amps with two spaces between them.
                 Assert.Equal({"Connected", "12.45V  1.20A"}, {f.ToolStripStatusLabel1.Text, f.ToolStripStatusLabel2.Text})
                 Assert.Equal({True, False, True, False}, {f.CheckBox1.Checked, f.CheckBox2.Checked, f.CheckBox3.Checked, f.CheckBox4.Checked})
                 Assert.Equal({True, False, True, False}, {p.SwitchButton1.Value, p.SwitchButton2.Value, p.SwitchButton3.Value, p.SwitchButton4.Value})
                 ' Two polls so far: two points in every chart.
                 For Each chart In {f.Chart1, f.Chart2, f.Chart3, f.Chart4, p.ChartTemp, p.ChartRH, p.ChartCurrent, p.ChartVolt}
                     Assert.Equal(2, chart.Series("Series1").Points.Count)
                 Next
                 ' Points(1) is the second poll's point; Chart4 holds the voltage.
                 Assert.Equal(12.45, f.Chart4.Series("Series1").Points(1).YValue)
                 Assert.Equal("Status Normal", f.Notifications.Text)
                 ' A reading of 12.45 V falls on the 70% step, as the battery steps test shows.
                 Assert.Equal("70%", f.battery_charge.Text)
                 ' ProgressBar1 shows the watts rounded: 14.9 shows as 15.
                 Assert.Equal(15, f.ProgressBar1.Value)
                 ' Power above the bar's 120 W (10 A x 12) fills it and still shows in its tooltip.
                 Readings("watts=130")
                 Poll()
                 Assert.Equal(120, f.ProgressBar1.Value)
                 ' The tooltip keeps the reading of 130 against the 120 maximum and ends with a
                 ' space.
                 Assert.Equal("130/120 Watts ", f.ToolTip1.GetToolTip(f.ProgressBar1))
             End Sub)
    End Sub

    <Fact>
    Public Sub Readings_are_read_with_their_dot_in_a_comma_culture()
        OnUi(Sub()
                 ' The de-DE culture writes decimals with a comma, so the assertions below show
                 ' that the dotted values are still read as written.
                 Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
                 StartConnected()
                 Dim f = Forms.Form1
                 ' 85.3 % is below the prompt's 98 and in the 81-90 band; 14.9 W fills 15 W of the bar.
                 Readings("humidity=85.3", "watts=14.9")
                 Poll()
                 Assert.Equal(0, PromptsOpen())
                 f.CheckBox5.Checked = True
                 Poll()
                 ' 180 is the 81-90 band from the auto dew control tests.
                 Assert.Equal(180, f.TrackBar1.Value)
                 Assert.Equal(15, f.ProgressBar1.Value)
             End Sub)
    End Sub

    <Fact>
    Public Sub Out_of_limit_voltage_and_high_current_are_notified()
        OnUi(Sub()
                 StartConnected()
                 Dim f = Forms.Form1
                 ' Both 14 V and 10 V lie outside the limits; the exact limits are not pinned
                 ' here.
                 For Each volts In {"14", "10"}
                     Readings("volts=" & volts)
                     Poll()
                     Assert.Equal(Color.Yellow, f.VoltageBox.BackColor)
                     Assert.Equal("Voltage is out of limits.", f.Notifications.Text)
                     Assert.True(f.WarnIcon.Visible)
                 Next
                 ' Readings rewrites the file from the defaults, so the volts set above are gone
                 ' and only the current warning shows.
                 Readings("amps=16")
                 Poll()
                 Assert.Equal(Color.Yellow, f.CurrentBox.BackColor)
                 ' The leading space is part of the expected text.
                 Assert.Equal(" Current load is high.", f.Notifications.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub Battery_level_follows_the_voltage_steps()
        OnUi(Sub()
                 StartConnected()
                 Dim f = Forms.Form1
                 For Each stepCase In {"12.7=100", "12.6=80", "12.45=70", "12.3=50", "12.1=30", "11.95=20", "11.8=10", "12.5=70", "11.9=70"}
                     ' 12.5 is not above 12.5 and 11.9 matches no step: 12.5 shows 70 and 11.9 keeps it.
                     Dim parts = stepCase.Split("="c)
                     ' The level is first put back to 70 with 12.45 V, so that keeping the old
                     ' value can be told apart from the 10% of the case before.
                     If parts(0) = "11.9" Then
                         Readings("volts=12.45")
                         Poll()
                     End If
                     Readings("volts=" & parts(0))
                     Poll()
                     Assert.Equal(parts(1) & "%", f.battery_charge.Text)
                 Next
             End Sub)
    End Sub

    <Fact>
    Public Sub Gps_poll_shows_the_fix_in_both_views()
        OnUi(Sub()
                 Readings("fix=1", "latitude=37.9715", "longitude=23.7257", "altitude=110", "satellites=8")
                 StartConnected()
                 Dim f = Forms.Form1, p = Forms.PanelForm
                 ' TextBox9 shows the fix state, TextBox7 the latitude and longitude with two
                 ' spaces between them, TextBox12 the altitude and TextBox13 the satellites.
                 Assert.Equal({"LOCKED", "37.9715  23.7257", "110", "8"}, {f.TextBox9.Text, f.TextBox7.Text, f.TextBox12.Text, f.TextBox13.Text})
                 ' The box sends UTC; the window shows local time.
                 Assert.InRange((DateTime.Now - DateTime.Parse(f.TextBox8.Text)).TotalSeconds, -5, 5)
                 ' The panel's labels carry the same values behind fixed prefixes; its date text
                 ' must match the main window's exactly.
                 Assert.Equal({"Datetime: " & f.TextBox8.Text, "Cords: 37.9715  23.7257", "Altitude: 110m Satelites: 8", "LOCKED"},
                              {p.gps_label1.Text, p.gps_label2.Text, p.gps_label3.Text, p.gps_label4.Text})
                 Readings("fix=0")
                 Poll()
                 Assert.Equal({"SEEKING", "SEEKING"}, {f.TextBox9.Text, p.gps_label4.Text})
             End Sub)
    End Sub

    <Fact>
    Public Sub Battery_totals_poll_fills_both_views()
        OnUi(Sub()
                 ' The totals are written before StartConnected, so its single poll fills them.
                 Readings("averageamps=2.35", "amphours=7.5", "watthours=91.2")
                 StartConnected()
                 Dim f = Forms.Form1, p = Forms.PanelForm
                 Assert.Equal({"2.35", "7.5", "91.2"}, {f.averageAmps.Text, f.ampHours.Text, f.wattHours.Text})
                 Assert.Equal({"2.35", "7.5", "91.2"}, {p.SSAvgAmp.Value, p.SSApH.Value, p.SSWpH.Value})
             End Sub)
    End Sub

    <Fact>
    Public Sub Lost_connection_stops_polling_after_four_failed_polls_in_a_row()
        OnUi(Sub()
                 StartConnected()
                 Dim f = Forms.Form1, p = Forms.PanelForm
                 ' The line goes away: three failures leave polling on, and a good reply resets the count.
                 f.SerialPort1.Close()
                 Poll(3)
                 Assert.True(f.Timer1.Enabled)
                 f.SerialPort1.Open()
                 ' One good poll between the failures sets the count back.
                 Poll()
                 f.SerialPort1.Close()
                 Poll(3)
                 Assert.True(f.Timer1.Enabled)
                 Assert.Equal("Connected", f.ToolStripStatusLabel1.Text)
                 ' The fourth failure in a row shows this message box, answered with OK, and stops
                 ' the timer.
                 Dim text = AnswerMsgBox("OK", Sub() Poll())
                 Assert.Equal("Disconnected from device", text)
                 Assert.False(f.Timer1.Enabled)
                 Assert.Equal("Not connected", f.ToolStripStatusLabel1.Text)
                 Assert.True(f.ToolStripButton3.Enabled)
                 ' Both views offer connect again, and the panel's controls that send to the box
                 ' are disabled.
                 Assert.True(p.PanelConnectBtn.Enabled)
                 Assert.Equal({False, False, False, False, False, False, False},
                              {p.SwitchButton1.Enabled, p.SwitchButton2.Enabled, p.SwitchButton3.Enabled, p.SwitchButton4.Enabled, p.KnobDew1.Enabled, p.KnobDew2.Enabled, p.KnobFlat1.Enabled})
             End Sub)
    End Sub
End Class

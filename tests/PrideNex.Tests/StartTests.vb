''' <summary>The start (Form1_Load) and the settings window (Form2).</summary>
Public Class StartTests

    <Fact>
    Public Sub Start_shows_the_stored_settings()
        OnUi(Sub()
                 SaveSetting(Section, Key, "maxcurrent", "8")
                 SaveSetting(Section, Key, "output1", "Mount")
                 SaveSetting(Section, Key, "output2", "Camera")
                 SaveSetting(Section, Key, "output4", "Focuser")
                 ' There is no output3, and the port item is stored in the settings window's "name
                 ' (port)" form.
                 SaveSetting(Section, Key, "serialport", "USB Serial (COM3)")
                 Forms.Form1.Show()
                 Dim f = Forms.Form1
                 ' An output with no stored name falls back to its default label.
                 Assert.Equal({"Mount", "Camera", "Output 3", "Focuser"}, {f.CheckBox1.Text, f.CheckBox2.Text, f.CheckBox3.Text, f.CheckBox4.Text})
                 ' ConPort shows the port taken from inside the parentheses.
                 Assert.Equal("COM3", f.ConPort.Text)
                 ' A maxcurrent of 8 gives 96, that is 8 × 12.
                 Assert.Equal(96, f.ProgressBar1.Maximum)
                 ' With no theme stored, the panel view stays hidden.
                 Assert.False(Forms.PanelForm.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub Start_with_no_settings_stores_max_current_10()
        OnUi(Sub()
                 Forms.Form1.Show()
                 ' A start with no maxcurrent stored writes 10, which gives the bar a maximum of
                 ' 120.
                 Assert.Equal("10", GetSetting(Section, Key, "maxcurrent", ""))
                 Assert.Equal(120, Forms.Form1.ProgressBar1.Maximum)
             End Sub)
    End Sub

    <Fact>
    Public Sub Start_opens_the_panel_view_when_the_stored_view_is_1()
        OnUi(Sub()
                 SaveSetting(Section, Key, "maxcurrent", "10")
                 ' A theme of 1 opens the panel view and checks ModernButton in the settings
                 ' window.
                 SaveSetting(Section, Key, "theme", "1")
                 Forms.Form1.Show()
                 Assert.True(Forms.PanelForm.Visible)
                 Assert.True(Forms.Form2.ModernButton.Checked)
             End Sub)
    End Sub

    <Fact>
    Public Sub Settings_saved_apply_at_once_and_at_the_next_start()
        OnUi(Sub()
                 Forms.Form1.Show()
                 ' ToolStripButton1 opens the settings window, Form2.
                 Forms.Form1.ToolStripButton1.PerformClick()
                 Dim s = Forms.Form2
                 Assert.True(s.Visible)
                 Dim boxPortItem As String = "Serial port (" & BoxPort & ")"
                 ' The port list names the box's port in the same form that StartConnected stores.
                 Assert.Contains(boxPortItem, s.ComboBox1.Items.Cast(Of String)())
                 s.ComboBox1.Text = boxPortItem
                 s.TextBox1.Text = "Mount"
                 ' An empty name falls back to Output 2, and 5 A gives a maximum of 60.
                 s.TextBox2.Text = ""
                 s.NumericUpDown1.Value = 5
                 ' Button1 saves, applies the settings to Form1 at once and hides the window.
                 s.Button1.PerformClick()
                 Assert.False(s.Visible)
                 Assert.Equal({BoxPort, "Mount", "Output 2", "60"},
                              {Forms.Form1.ConPort.Text, Forms.Form1.CheckBox1.Text, Forms.Form1.CheckBox2.Text, CStr(Forms.Form1.ProgressBar1.Maximum)})
                 Assert.Equal("0", GetSetting(Section, Key, "theme", ""))

                 ' A new start reads them back, and Connect reaches the box on that port.
                 Forms.Form1 = Nothing
                 Forms.Form2 = Nothing
                 Forms.Form1.Show()
                 Assert.Equal({BoxPort, "Mount", "Output 2", "60"},
                              {Forms.Form1.ConPort.Text, Forms.Form1.CheckBox1.Text, Forms.Form1.CheckBox2.Text, CStr(Forms.Form1.ProgressBar1.Maximum)})
                 ' Form2's port box is filled again from the stored item.
                 Assert.Equal(boxPortItem, Forms.Form2.ComboBox1.Text)
                 ' The largest interval leaves the ticks to Poll alone.
                 Forms.Form1.Timer1.Interval = Integer.MaxValue
                 Forms.Form1.ToolStripButton3.PerformClick()
                 Poll()
                 Assert.Equal("Connected", Forms.Form1.ToolStripStatusLabel1.Text)

                 ' The panel's menu opens the same window.
                 Forms.PanelForm.SettingsToolStripMenuItem.PerformClick()
                 Assert.True(Forms.Form2.Visible)
             End Sub)
    End Sub
End Class

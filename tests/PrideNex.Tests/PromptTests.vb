''' <summary>The high-humidity prompt (Form4), the About window and a failed humidity sensor.</summary>
Public Class PromptTests

    <Fact>
    Public Sub High_humidity_prompts_once_and_No_leaves_auto_control_off()
        OnUi(Sub()
                 StartConnected()
                 Readings("humidity=99")
                 ' A humidity of 99 is above the prompt's 98, so one Form4 opens.
                 Poll()
                 Assert.Equal(1, PromptsOpen())
                 Forms.Form4.Button2.PerformClick()
                 ' Button2 is No; a second poll at the same humidity opens no new prompt.
                 Poll()
                 Assert.Equal(0, PromptsOpen())
                 Assert.False(Forms.Form1.CheckBox5.Checked)
             End Sub)
    End Sub

    <Fact>
    Public Sub Yes_turns_auto_control_on_in_both_views_and_the_next_poll_heats()
        OnUi(Sub()
                 StartConnected()
                 Readings("humidity=99")
                 Poll()
                 ' Button1 is Yes, and it turns auto control on in both views.
                 Forms.Form4.Button1.PerformClick()
                 Assert.Equal(0, PromptsOpen())
                 Assert.True(Forms.Form1.CheckBox5.Checked)
                 Assert.True(Forms.PanelForm.CheckBox1.Checked)
                 Poll()
                 ' 99 is above 90, so both heaters are set to 250.
                 Assert.Equal({"L:250", "M:250"}, BoxCommands())
             End Sub)
    End Sub

    <Fact>
    Public Sub About_shows_the_version()
        OnUi(Sub()
                 Forms.Form1.Show()
                 Forms.Form1.ToolStripButton2.PerformClick()
                 Assert.True(Forms.AboutBox1.Visible)
                 ' The expected version comes from the assembly that holds Form1.
                 Assert.Equal("Version " & GetType(Global.PrideNex.Form1).Assembly.GetName().Version.ToString(), Forms.AboutBox1.LabelVersion.Text)
                 Forms.AboutBox1.OKButton.PerformClick()
                 Assert.False(Application.OpenForms.OfType(Of Global.PrideNex.AboutBox1)().Any())
             End Sub)
    End Sub

    <Fact>
    Public Sub Failed_humidity_sensor_keeps_the_connection_and_moves_no_heater()
        OnUi(Sub()
                 StartConnected()
                 ' A humidity of nan stands for a failed sensor reading.
                 Readings("humidity=nan")
                 Dim f = Forms.Form1
                 For Each auto In {False, True}
                     f.CheckBox5.Checked = auto
                     ' Four polls match the count that ends a connection when replies are lost;
                     ' here the link must stay up.
                     Poll(4)
                     Assert.Equal("Connected", f.ToolStripStatusLabel1.Text)
                     Assert.True(f.Timer1.Enabled)
                     Assert.Equal(" Environmental sensor failure.", f.Notifications.Text)
                     Assert.Equal({"-", "-", "-"}, {f.TempBox.Text, f.RHBox.Text, f.DPBox.Text})
                 Next
                 ' Nothing reaches the box whether auto control was on or off, so no heater moved.
                 Assert.Empty(BoxCommands())
                 Assert.Equal(0, PromptsOpen())
             End Sub)
    End Sub
End Class

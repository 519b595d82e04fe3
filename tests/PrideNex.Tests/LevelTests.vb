''' <summary>The dew heaters, auto dew control and the flat-box light.</summary>
Public Class LevelTests

    <Fact>
    Public Sub Dew_heaters_send_their_levels()
        OnUi(Sub()
                 StartConnected()
                 Dim f = Forms.Form1, p = Forms.PanelForm
                 f.TrackBar1.Value = 40
                 f.TrackBar2.Value = 60
                 p.KnobDew1.Value = 70
                 p.KnobDew2.Value = 80
                 ' Button2 and Button3 each add two pairs of lines to the list below: first L:0
                 ' and M:0 twice, then L:255 and M:255 twice.
                 f.Button2.PerformClick()
                 f.Button3.PerformClick()
                 ' Setting the values in code is enough to send here: the dew trackbars and knobs
                 ' needed no scroll event raised.
                 Assert.Equal({"L:40", "M:60", "L:70", "M:80", "L:0", "M:0", "L:0", "M:0", "L:255", "M:255", "L:255", "M:255"}, BoxCommands())
             End Sub)
    End Sub

    <Fact>
    Public Sub Auto_dew_control_sets_the_heaters_from_the_humidity_in_both_views()
        OnUi(Sub()
                 StartConnected()
                 Dim f = Forms.Form1, p = Forms.PanelForm
                 ' Ticking the panel's box also ticks Form1.CheckBox5, and unticking CheckBox5
                 ' later clears the panel's box: the two stay in step both ways.
                 p.CheckBox1.Checked = True
                 Assert.True(f.CheckBox5.Checked)
                 Readings("humidity=75")
                 Poll()
                 ' A humidity of 75 gives 150 to both heaters, which goes out as an L line and an
                 ' M line.
                 Assert.Equal({"L:150", "M:150"}, BoxCommands())
                 f.CheckBox5.Checked = False
                 Assert.False(p.CheckBox1.Checked)
             End Sub)
    End Sub

    <Fact>
    Public Sub Auto_dew_control_bands()
        OnUi(Sub()
                 StartConnected()
                 Dim f = Forms.Form1
                 f.CheckBox5.Checked = True
                 ' Below 60 the heaters stay; exactly 90 takes the 81-90 band.
                 For Each band In {"65=100", "81=180", "90=180", "91=250", "59=250"}
                     Readings("humidity=" & band.Split("="c)(0))
                     Poll()
                     ' The 59 case comes last so that it shows the earlier 250 being kept rather
                     ' than reset.
                     Assert.Equal(CInt(band.Split("="c)(1)), f.TrackBar1.Value)
                     Assert.Equal(f.TrackBar1.Value, f.TrackBar2.Value)
                 Next
             End Sub)
    End Sub

    <Fact>
    Public Sub Flat_box_level_is_sent_and_kept_per_preset_and_filter()
        OnUi(Sub()
                 StartConnected()
                 Dim f = Forms.Form1, p = Forms.PanelForm
                 f.TrackBar3.Value = 120
                 ' TrackBar3's level is sent once its scroll event is raised.
                 Raise(f.TrackBar3, "OnScroll")
                 p.KnobFlat1.Value = 90
                 ' The main window's trackbar and the panel's knob both drive the same N line.
                 Assert.Equal({"N:120", "N:90"}, BoxCommands())

                 f.ComboBox1.SelectedIndex = 1
                 f.ComboBox2.SelectedIndex = 2
                 f.TrackBar3.Value = 77
                 ' ComboBox1 and ComboBox2 pick where a level is kept, and Button1 stores
                 ' TrackBar3's level under that pair.
                 f.Button1.PerformClick()
                 f.ComboBox2.SelectedIndex = 3
                 ' A pair with nothing stored gives 0.
                 Assert.Equal(0, f.TrackBar3.Value)
                 ClearBoxLog()
                 f.ComboBox2.SelectedIndex = 2
                 Assert.Equal(77, f.TrackBar3.Value)
                 ' Going back to the stored pair restores 77 and also sends it to the box.
                 Assert.Equal({"N:77"}, BoxCommands())
                 f.ComboBox1.SelectedIndex = 0
                 ' The same filter under preset 0 has nothing stored, so levels are kept per pair
                 ' and not per filter alone.
                 Assert.Equal(0, f.TrackBar3.Value)
             End Sub)
    End Sub
End Class

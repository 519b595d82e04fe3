''' <summary>The two views: switching, chart range selection, the tray, opacity, always-on-top, the panel's size and close.</summary>
Public Class ViewTests

    <Fact>
    Public Sub Switching_views_carries_the_levels_both_ways()
        OnUi(Sub()
                 StartConnected()
                 Dim f = Forms.Form1, p = Forms.PanelForm
                 f.TrackBar1.Value = 10
                 f.TrackBar2.Value = 20
                 f.TrackBar3.Value = 30
                 ' ToolStripButton4 switches to the panel view and passes it the three levels.
                 f.ToolStripButton4.PerformClick()
                 Assert.True(p.Visible)
                 Assert.False(f.Visible)
                 Assert.Equal({10, 20, 30}, {p.KnobDew1.Value, p.KnobDew2.Value, p.KnobFlat1.Value})
                 p.KnobDew1.Value = 40
                 p.KnobDew2.Value = 50
                 p.KnobFlat1.Value = 60
                 ' The panel's ToolStripButton2 switches back and carries the knob values to the
                 ' trackbars.
                 p.ToolStripButton2.PerformClick()
                 Assert.True(f.Visible)
                 Assert.False(p.Visible)
                 Assert.Equal({40, 50, 60}, {f.TrackBar1.Value, f.TrackBar2.Value, f.TrackBar3.Value})
             End Sub)
    End Sub

    <Fact>
    Public Sub Charts_allow_range_selection_in_both_views()
        OnUi(Sub()
                 Forms.Form1.Show()
                 Forms.Form1.ToolStripButton4.PerformClick()
                 Dim f = Forms.Form1, p = Forms.PanelForm
                 For Each chart In {f.Chart1, f.Chart2, f.Chart3, f.Chart4, p.ChartTemp, p.ChartRH, p.ChartCurrent, p.ChartVolt}
                     ' CursorX user selection is the chart's range selection, and the chart's name
                     ' labels any failure.
                     Assert.True(chart.ChartAreas(0).CursorX.IsUserSelectionEnabled, chart.Name)
                 Next
             End Sub)
    End Sub

    <Fact>
    Public Sub Minimising_hides_to_the_tray_and_the_tray_restores_that_view()
        ' Minimising is the window manager's work, as on a desktop.
        Dim windowManager = Process.Start("openbox")
        ' Gives the window manager time to start before any form shows.
        Threading.Thread.Sleep(500)
        Try
            OnUi(Sub()
                     Forms.Form1.Show()
                     Dim f = Forms.Form1, p = Forms.PanelForm
                     ' The tray click is raised with a left-button MouseEventArgs, as the icon
                     ' gets from a real click.
                     Dim trayClick = Sub() Raise(f.NotifyIcon1, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
                     ' The icon shows from the start; a click on it puts it away.
                     trayClick()
                     Assert.False(f.NotifyIcon1.Visible)
                     For Each view As Form In {f, p}
                         ' On the second pass the panel view is brought up first, so the tray must
                         ' restore the panel.
                         If view Is p Then f.ToolStripButton4.PerformClick()
                         ' Pump lets the window manager take the shown window before it is
                         ' minimised.
                         Pump()
                         view.WindowState = FormWindowState.Minimized
                         ' Waits, for up to 100 pumps, until the minimised view has put the icon
                         ' in the tray.
                         Pump(Function() f.NotifyIcon1.Visible)
                         Assert.True(f.NotifyIcon1.Visible)
                         trayClick()
                         Pump(Function() view.WindowState = FormWindowState.Normal)
                         Assert.Equal(FormWindowState.Normal, view.WindowState)
                         Assert.True(view.Visible)
                         Assert.True(If(view Is p, p.ToolStripButton2, f.ToolStripButton1).Visible)
                         Assert.False(f.NotifyIcon1.Visible)
                     Next
                     ' After the second pass formName holds "panel", the view that went to the
                     ' tray last.
                     Assert.Equal("panel", f.formName)
                 End Sub)
        Finally
            ' The window manager is killed in Finally, so it stops even when the test fails.
            windowManager.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub Opacity_and_always_on_top_toggle()
        OnUi(Sub()
                 Forms.Form1.Show()
                 Dim f = Forms.Form1
                 ' ToolStripButton5 toggles the opacity between 1.0 and 0.7, and ToolStripButton6
                 ' toggles TopMost; the second clicks undo both.
                 f.ToolStripButton5.PerformClick()
                 f.ToolStripButton6.PerformClick()
                 ' TopMost is turned into 1.0 or 0.0 so that both values fit in one array of
                 ' doubles.
                 Assert.Equal({0.7, 1.0}, {f.Opacity, If(f.TopMost, 1.0, 0.0)})
                 f.ToolStripButton5.PerformClick()
                 f.ToolStripButton6.PerformClick()
                 Assert.Equal({1.0, 0.0}, {f.Opacity, If(f.TopMost, 1.0, 0.0)})
             End Sub)
    End Sub

    <Fact>
    Public Sub Panel_expands_and_shrinks()
        OnUi(Sub()
                 Forms.Form1.Show()
                 Forms.Form1.ToolStripButton4.PerformClick()
                 Dim p = Forms.PanelForm
                 ' The starting height is the base that both directions are measured against.
                 Dim height = p.Height
                 For Each target In {"Shrink", "Expand"}
                     ' The click starts the panel's Timer1, which changes the height in steps; the
                     ' ticks are raised by hand until the timer turns itself off.
                     p.ExpandLabel.PerformClick()
                     Assert.True(p.Timer1.Enabled)
                     While p.Timer1.Enabled
                         Raise(p.Timer1, "OnTick")
                     End While
                     Assert.Equal(target, p.ExpandLabel.Text)
                     ' Both directions run in the tick that turns the label, so each ends a step back.
                     If target = "Shrink" Then Assert.InRange(p.Height, height + 140, height + 150) Else Assert.InRange(p.Height, height - 4, height)
                 Next
             End Sub)
    End Sub

    <Fact>
    Public Sub Closing_the_panel_ends_the_program()
        OnUi(Sub()
                 Forms.Form1.Show()
                 Forms.Form1.ToolStripButton4.PerformClick()
                 Dim f = Forms.Form1
                 Dim trayDisposed = False
                 AddHandler f.NotifyIcon1.Disposed, Sub() trayDisposed = True
                 ' Closing the panel view disposes Form1 as well.
                 Forms.PanelForm.Close()
                 Assert.True(f.IsDisposed)
                 Assert.True(trayDisposed, "the tray icon outlives the program and its finalizer fails at exit")
             End Sub)
    End Sub
End Class

''' <summary>
''' Checks the connect button, ToolStripButton3, against the port stored in the settings. With the
''' box's port, one connect fills the reading boxes, shows Connected, starts Timer1 and disables the
''' button. With a port that cannot be opened, it shows a message box and leaves polling off with
''' the button enabled.
''' </summary>
Public Class ConnectTests

    <Fact>
    Public Sub Connect_opens_the_stored_port_and_shows_the_box_readings()
        OnUi(Sub()
                 ' The readings are written before StartConnected, so the poll it runs already
                 ' returns these values.
                 Readings("volts=12.80", "amps=2.50", "watts=32.0", "humidity=61", "temperature=14.2", "dewpoint=6.9")
                 StartConnected()
                 Dim f = Forms.Form1
                 Assert.Equal(BoxPort, f.ConPort.Text)
                 Assert.Equal("Connected", f.ToolStripStatusLabel1.Text)
                 Assert.Equal({"12.80", "2.50", "32.0", "61", "14.2", "6.9"},
                              {f.VoltageBox.Text, f.CurrentBox.Text, f.PowerBox.Text, f.RHBox.Text, f.TempBox.Text, f.DPBox.Text})
                 Assert.True(f.Timer1.Enabled)
                 Assert.False(f.ToolStripButton3.Enabled)
             End Sub)
    End Sub

    <Fact>
    Public Sub A_port_that_does_not_exist_fails_and_leaves_polling_off()
        OnUi(Sub()
                 ' Only the stored port is set here, and the click tries a port the box does not
                 ' serve.
                 SaveSetting(Section, Key, "serialport", "Serial port (/dev/ttyUSB99)")
                 Forms.Form1.Show()
                 Dim text = AnswerMsgBox("OK", Sub() Forms.Form1.ToolStripButton3.PerformClick())
                 Assert.Equal("Failed to connect to device", text)
                 Assert.False(Forms.Form1.Timer1.Enabled)
                 Assert.True(Forms.Form1.ToolStripButton3.Enabled)
             End Sub)
    End Sub
End Class

''' <summary>
''' High-humidity prompt, shown by Form1.Timer1_Tick once per run while auto dew control is off.
''' </summary>
Public Class Form4

    ''' <summary>
    ''' Yes ticks auto dew control; CheckBox5_CheckedChanged mirrors it to the panel, and the next
    ''' poll sets the heater levels.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form1.CheckBox5.Checked = True
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class

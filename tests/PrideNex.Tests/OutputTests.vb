''' <summary>Switching the four outputs from the main window and from the panel.</summary>
Public Class OutputTests

    <Fact>
    Public Sub One_output_switches_from_either_view()
        OnUi(Sub()
                 StartConnected()
                 Dim f = Forms.Form1, p = Forms.PanelForm
                 For Each box In {f.CheckBox1, f.CheckBox2, f.CheckBox3, f.CheckBox4}
                     ' Raising OnClick acts as a user's click; outputs one to four send W, X, Y
                     ' and Z.
                     Raise(box, "OnClick")
                 Next
                 Assert.Equal({"W:1", "X:1", "Y:1", "Z:1"}, BoxCommands())
                 ' After a poll, both views show all four outputs on, so a switch made in one view
                 ' reaches the other.
                 Poll()
                 Assert.Equal({True, True, True, True}, {f.CheckBox1.Checked, f.CheckBox2.Checked, f.CheckBox3.Checked, f.CheckBox4.Checked})
                 Assert.Equal({True, True, True, True}, {p.SwitchButton1.Value, p.SwitchButton2.Value, p.SwitchButton3.Value, p.SwitchButton4.Value})

                 ClearBoxLog()
                 For Each switch In {p.SwitchButton1, p.SwitchButton2, p.SwitchButton3, p.SwitchButton4}
                     Raise(switch, "OnClick")
                 Next
                 Assert.Equal({"W:0", "X:0", "Y:0", "Z:0"}, BoxCommands())
                 Poll()
                 Assert.Equal({False, False, False, False}, {f.CheckBox1.Checked, f.CheckBox2.Checked, f.CheckBox3.Checked, f.CheckBox4.Checked})
                 ' An output that is off goes back to a transparent backing; the next test sees
                 ' LightGreen for on.
                 Assert.Equal(Color.Transparent, f.CheckBox1.BackColor)
             End Sub)
    End Sub

    <Fact>
    Public Sub All_outputs_switch_from_either_view_after_Yes_only()
        OnUi(Sub()
                 StartConnected()
                 Dim f = Forms.Form1, p = Forms.PanelForm
                 ' The message box's text is read before Yes is pressed; Yes sends D:1, the all-on
                 ' command.
                 Assert.Equal("Switch ON 1-4 outputs?", AnswerMsgBox("Yes", Sub() f.GlobalONToolStripMenuItem.PerformClick()))
                 ' Answering No sends nothing, so D:1 is the only line in the log.
                 AnswerMsgBox("No", Sub() f.GlobalOFFToolStripMenuItem.PerformClick())
                 Assert.Equal({"D:1"}, BoxCommands())
                 Assert.Equal(Color.LightGreen, f.CheckBox4.BackColor)
                 AnswerMsgBox("Yes", Sub() f.GlobalOFFToolStripMenuItem.PerformClick())
                 AnswerMsgBox("No", Sub() p.ONToolStripMenuItem.PerformClick())
                 AnswerMsgBox("Yes", Sub() p.ONToolStripMenuItem.PerformClick())
                 AnswerMsgBox("Yes", Sub() p.OFFToolStripMenuItem.PerformClick())
                 ' The log is not cleared between the clicks, so it holds every D line sent since
                 ' StartConnected, in order.
                 Assert.Equal({"D:1", "D:0", "D:1", "D:0"}, BoxCommands())
             End Sub)
    End Sub
End Class

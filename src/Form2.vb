''' <summary>
''' Settings window. Form1_Load fills it from the stored settings; Save stores them again and hands
''' the port, output names and max current to the open main window. The view choice is read at the
''' next start.
''' </summary>
Public Class Form2

    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each port is listed with its name in parentheses, the form Form1_Load reads back.
        For Each portName As String In SerialPort.GetPortNames()
            ComboBox1.Items.Add("Serial port (" & portName & ")")
        Next
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        SaveSetting("Pegasus", "IntelliPowerBox", "maxcurrent", NumericUpDown1.Value)
        SaveSetting("Pegasus", "IntelliPowerBox", "output1", TextBox1.Text)
        SaveSetting("Pegasus", "IntelliPowerBox", "output2", TextBox2.Text)
        SaveSetting("Pegasus", "IntelliPowerBox", "output3", TextBox3.Text)
        SaveSetting("Pegasus", "IntelliPowerBox", "output4", TextBox4.Text)
        SaveSetting("Pegasus", "IntelliPowerBox", "theme", If(ModernButton.Checked, "1", "0"))
        SaveSetting("Pegasus", "IntelliPowerBox", "serialport", ComboBox1.Text)

        Try
            Dim i As Integer = ComboBox1.Text.IndexOf("(")
            Form1.ConPort.Text = ComboBox1.Text.Substring(i + 1, ComboBox1.Text.IndexOf(")", i + 1) - i - 1)
        Catch
        End Try
        Dim outputs() As CheckBox = {Form1.CheckBox1, Form1.CheckBox2, Form1.CheckBox3, Form1.CheckBox4}
        Dim names() As TextBox = {TextBox1, TextBox2, TextBox3, TextBox4}
        For n As Integer = 0 To 3
            outputs(n).Text = If(names(n).Text = "", "Output " & (n + 1), names(n).Text)
        Next
        Form1.ProgressBar1.Maximum = Convert.ToInt32(NumericUpDown1.Value * 12)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closing only hides the window, so the values that Form1_Load put in it stay for the next
    ''' time it is opened.
    ''' </summary>
    Private Sub Form2_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Me.Hide()
        End If
    End Sub
End Class

''' <summary>
''' Runs the program's forms for the tests: each test body runs on a thread of its own, where
''' My.Forms makes a fresh set of default instances, as at a new start of the program. The box
''' stand-in comes from stubs/with-box.sh (BOX_PORT, BOX_READINGS, BOX_LOG).
''' </summary>
Friend Module Harness

    Public Const Section As String = "Pegasus"
    Public Const Key As String = "IntelliPowerBox"
    Private ReadOnly Defaults As String = File.ReadAllText(Environment.GetEnvironmentVariable("BOX_READINGS"))

    Public ReadOnly Property Forms As Global.PrideNex.My.MyProject.MyForms
        Get
            Return Global.PrideNex.My.MyProject.Forms
        End Get
    End Property

    Public ReadOnly Property BoxPort As String
        Get
            Return Environment.GetEnvironmentVariable("BOX_PORT")
        End Get
    End Property

    ''' <summary>Runs body on a new UI thread with no stored settings, then closes every form it opened.</summary>
    Public Sub OnUi(body As Action)
        Dim failure As Exception = Nothing
        Dim t As New Threading.Thread(
            Sub()
                Try
                    ClearSettings()
                    Readings()
                    ClearBoxLog()
                    body()
                Catch ex As Exception
                    failure = ex
                Finally
                    For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                        f.Dispose()
                    Next
                End Try
            End Sub)
        t.SetApartmentState(Threading.ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        Assert.True(t.Join(60000), "The UI thread did not finish: a window may be waiting for an answer.")
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    Public Sub ClearSettings()
        Try
            DeleteSetting(Section)
        Catch
        End Try
    End Sub

    ''' <summary>Writes the box's readings file: the shipped example with the given key=value lines on top.</summary>
    Public Sub Readings(ParamArray changes() As String)
        File.WriteAllText(Environment.GetEnvironmentVariable("BOX_READINGS"), Defaults & vbLf & String.Join(vbLf, changes) & vbLf)
    End Sub

    ''' <summary>
    ''' Gives the box time to take the lines sent, as the seconds between a user's action and the next
    ''' poll do; a poll clears the line's buffers first.
    ''' </summary>
    Public Sub Settle()
        Threading.Thread.Sleep(400)
    End Sub

    ''' <summary>Lets the window manager's answers arrive.</summary>
    Public Sub Pump(Optional until As Func(Of Boolean) = Nothing)
        For i As Integer = 1 To If(until Is Nothing, 20, 100)
            Application.DoEvents()
            If until IsNot Nothing AndAlso until() Then Return
            Threading.Thread.Sleep(50)
        Next
    End Sub

    Public Sub ClearBoxLog()
        File.WriteAllText(Environment.GetEnvironmentVariable("BOX_LOG"), "")
    End Sub

    ''' <summary>The lines the box has received, once it has caught up, less the polls' own requests.</summary>
    Public Function BoxCommands() As String()
        Settle()
        Return File.ReadAllLines(Environment.GetEnvironmentVariable("BOX_LOG")).Where(Function(l) l <> "A" AndAlso l <> "G" AndAlso l <> "B").ToArray()
    End Function

    ''' <summary>Calls a protected On... method, as the control does when the user acts on it.</summary>
    Public Sub Raise(target As Object, method As String, Optional args As EventArgs = Nothing)
        Dim m = target.GetType().GetMethod(method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public,
                                          Nothing, {If(args, EventArgs.Empty).GetType()}, Nothing)
        m.Invoke(target, {If(args, EventArgs.Empty)})
    End Sub

    ''' <summary>How many high-humidity prompts (Form4) are showing.</summary>
    Public Function PromptsOpen() As Integer
        Return Application.OpenForms.OfType(Of Global.PrideNex.Form4)().Count(Function(w) w.Visible)
    End Function

    ''' <summary>One poll of the main window's Timer1.</summary>
    Public Sub Poll(Optional times As Integer = 1)
        For i As Integer = 1 To times
            Raise(Forms.Form1.Timer1, "OnTick")
        Next
    End Sub

    ''' <summary>
    ''' Answers the next message box with the button named (Yes, No, OK) and returns its text, read
    ''' once the action is done.
    ''' </summary>
    Public Function AnswerMsgBox(button As String, action As Action) As String
        Dim text As String = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
                If box Is Nothing Then Return
                timer.Stop()
                text = CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(box))
                box.GetType().GetMethod(button & "Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.IgnoreCase).Invoke(box, {box, EventArgs.Empty})
            End Sub
        timer.Start()
        action()
        timer.Dispose()
        Return text
    End Function

    ''' <summary>Stores the box stand-in's port as the settings window does, starts the main window and connects.</summary>
    Public Sub StartConnected()
        SaveSetting(Section, Key, "maxcurrent", "10")
        SaveSetting(Section, Key, "serialport", "Serial port (" & BoxPort & ")")
        Forms.Form1.Show()
        ' Ticks come only from the tests.
        Forms.Form1.Timer1.Interval = Integer.MaxValue
        Forms.Form1.ToolStripButton3.PerformClick()
        ' The box keeps its outputs between tests: each starts with all four off.
        Forms.Form1.SerialPort1.WriteLine("D:0")
        Settle()
        Poll()
        ClearBoxLog()
    End Sub
End Module

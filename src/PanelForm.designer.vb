<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PanelForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PanelForm))
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea3 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend3 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea4 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend4 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.SSpower = New DmitryBrant.CustomControls.SevenSegmentArray()
        Me.SScurrent = New DmitryBrant.CustomControls.SevenSegmentArray()
        Me.SSvolage = New DmitryBrant.CustomControls.SevenSegmentArray()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SSdp = New DmitryBrant.CustomControls.SevenSegmentArray()
        Me.SSrh = New DmitryBrant.CustomControls.SevenSegmentArray()
        Me.SStemp = New DmitryBrant.CustomControls.SevenSegmentArray()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.KnobDew1 = New AuSharp.Knob()
        Me.KnobDew2 = New AuSharp.Knob()
        Me.KnobFlat1 = New AuSharp.Knob()
        Me.SwitchButton1 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.SwitchButton2 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.SwitchButton3 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.SwitchButton4 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.PanelTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.SSApH = New DmitryBrant.CustomControls.SevenSegmentArray()
        Me.SSAvgAmp = New DmitryBrant.CustomControls.SevenSegmentArray()
        Me.SSWpH = New DmitryBrant.CustomControls.SevenSegmentArray()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.PanelConnectBtn = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.GlobalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ONToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OFFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ExpandLabel = New System.Windows.Forms.ToolStripLabel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.ChartCurrent = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.ChartVolt = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ChartRH = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.ChartTemp = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.gps_label1 = New System.Windows.Forms.Label()
        Me.gps_label2 = New System.Windows.Forms.Label()
        Me.gps_label3 = New System.Windows.Forms.Label()
        Me.gps_label4 = New System.Windows.Forms.Label()
        Me.led_img = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.ChartCurrent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartVolt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.ChartRH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartTemp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.led_img, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SSpower
        '
        Me.SSpower.ArrayCount = 3
        Me.SSpower.BackColor = System.Drawing.Color.Black
        Me.SSpower.ColorBackground = System.Drawing.Color.Black
        Me.SSpower.ColorDark = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.SSpower.ColorLight = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SSpower.DecimalShow = True
        Me.SSpower.ElementPadding = New System.Windows.Forms.Padding(4)
        Me.SSpower.ElementWidth = 10
        Me.SSpower.ItalicFactor = 0.0!
        Me.SSpower.Location = New System.Drawing.Point(344, 106)
        Me.SSpower.Name = "SSpower"
        Me.SSpower.Size = New System.Drawing.Size(51, 25)
        Me.SSpower.TabIndex = 33
        Me.SSpower.TabStop = False
        Me.PanelTip.SetToolTip(Me.SSpower, "Total Power")
        Me.SSpower.Value = ""
        '
        'SScurrent
        '
        Me.SScurrent.ArrayCount = 4
        Me.SScurrent.BackColor = System.Drawing.Color.Black
        Me.SScurrent.ColorBackground = System.Drawing.Color.Black
        Me.SScurrent.ColorDark = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.SScurrent.ColorLight = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SScurrent.DecimalShow = True
        Me.SScurrent.ElementPadding = New System.Windows.Forms.Padding(4)
        Me.SScurrent.ElementWidth = 10
        Me.SScurrent.ItalicFactor = 0.0!
        Me.SScurrent.Location = New System.Drawing.Point(251, 106)
        Me.SScurrent.Name = "SScurrent"
        Me.SScurrent.Size = New System.Drawing.Size(64, 25)
        Me.SScurrent.TabIndex = 32
        Me.SScurrent.TabStop = False
        Me.PanelTip.SetToolTip(Me.SScurrent, "Current in Amps")
        Me.SScurrent.Value = ""
        '
        'SSvolage
        '
        Me.SSvolage.ArrayCount = 3
        Me.SSvolage.BackColor = System.Drawing.Color.Black
        Me.SSvolage.ColorBackground = System.Drawing.Color.Black
        Me.SSvolage.ColorDark = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.SSvolage.ColorLight = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SSvolage.DecimalShow = True
        Me.SSvolage.ElementPadding = New System.Windows.Forms.Padding(4)
        Me.SSvolage.ElementWidth = 10
        Me.SSvolage.ItalicFactor = 0.0!
        Me.SSvolage.Location = New System.Drawing.Point(183, 106)
        Me.SSvolage.Name = "SSvolage"
        Me.SSvolage.Size = New System.Drawing.Size(51, 25)
        Me.SSvolage.TabIndex = 31
        Me.SSvolage.TabStop = False
        Me.PanelTip.SetToolTip(Me.SSvolage, "Input Voltage")
        Me.SSvolage.Value = ""
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial Rounded MT Bold", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Firebrick
        Me.Label3.Location = New System.Drawing.Point(345, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 11)
        Me.Label3.TabIndex = 29
        Me.Label3.Text = "Power (W)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial Rounded MT Bold", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Firebrick
        Me.Label2.Location = New System.Drawing.Point(256, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 11)
        Me.Label2.TabIndex = 27
        Me.Label2.Text = "Current (A)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Firebrick
        Me.Label1.Location = New System.Drawing.Point(180, 96)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 11)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = "Voltage (V)"
        '
        'SSdp
        '
        Me.SSdp.ArrayCount = 4
        Me.SSdp.BackColor = System.Drawing.Color.Black
        Me.SSdp.ColorBackground = System.Drawing.Color.Black
        Me.SSdp.ColorDark = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.SSdp.ColorLight = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SSdp.DecimalShow = True
        Me.SSdp.ElementPadding = New System.Windows.Forms.Padding(4)
        Me.SSdp.ElementWidth = 10
        Me.SSdp.ItalicFactor = 0.0!
        Me.SSdp.Location = New System.Drawing.Point(333, 141)
        Me.SSdp.Name = "SSdp"
        Me.SSdp.Size = New System.Drawing.Size(64, 25)
        Me.SSdp.TabIndex = 36
        Me.SSdp.TabStop = False
        Me.SSdp.Value = ""
        '
        'SSrh
        '
        Me.SSrh.ArrayCount = 4
        Me.SSrh.BackColor = System.Drawing.Color.Black
        Me.SSrh.ColorBackground = System.Drawing.Color.Black
        Me.SSrh.ColorDark = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.SSrh.ColorLight = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SSrh.DecimalShow = True
        Me.SSrh.ElementPadding = New System.Windows.Forms.Padding(4)
        Me.SSrh.ElementWidth = 10
        Me.SSrh.ItalicFactor = 0.0!
        Me.SSrh.Location = New System.Drawing.Point(252, 141)
        Me.SSrh.Name = "SSrh"
        Me.SSrh.Size = New System.Drawing.Size(64, 25)
        Me.SSrh.TabIndex = 35
        Me.SSrh.TabStop = False
        Me.PanelTip.SetToolTip(Me.SSrh, "Relative Humidity %")
        Me.SSrh.Value = ""
        '
        'SStemp
        '
        Me.SStemp.ArrayCount = 4
        Me.SStemp.BackColor = System.Drawing.Color.Black
        Me.SStemp.ColorBackground = System.Drawing.Color.Black
        Me.SStemp.ColorDark = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.SStemp.ColorLight = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SStemp.DecimalShow = True
        Me.SStemp.ElementPadding = New System.Windows.Forms.Padding(4)
        Me.SStemp.ElementWidth = 10
        Me.SStemp.ItalicFactor = 0.0!
        Me.SStemp.Location = New System.Drawing.Point(171, 141)
        Me.SStemp.Name = "SStemp"
        Me.SStemp.Size = New System.Drawing.Size(64, 25)
        Me.SStemp.TabIndex = 34
        Me.SStemp.TabStop = False
        Me.PanelTip.SetToolTip(Me.SStemp, "Temperature")
        Me.SStemp.Value = ""
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial Rounded MT Bold", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Firebrick
        Me.Label4.Location = New System.Drawing.Point(337, 131)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 11)
        Me.Label4.TabIndex = 29
        Me.Label4.Text = "Dew Point °C"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial Rounded MT Bold", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Firebrick
        Me.Label5.Location = New System.Drawing.Point(257, 131)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 11)
        Me.Label5.TabIndex = 27
        Me.Label5.Text = "Humidity %"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial Rounded MT Bold", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Firebrick
        Me.Label6.Location = New System.Drawing.Point(171, 131)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(74, 11)
        Me.Label6.TabIndex = 24
        Me.Label6.Text = "Temperature °C"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.PrideNex.My.Resources.Resources.pbox
        Me.PictureBox1.Location = New System.Drawing.Point(3, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(623, 168)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'KnobDew1
        '
        Me.KnobDew1.BackColor = System.Drawing.Color.Black
        Me.KnobDew1.Enabled = False
        Me.KnobDew1.KnobColor = System.Drawing.Color.DarkGray
        Me.KnobDew1.KnobRadius = 19
        Me.KnobDew1.Location = New System.Drawing.Point(10, 113)
        Me.KnobDew1.MarkerColor = System.Drawing.Color.Maroon
        Me.KnobDew1.Maximum = 255
        Me.KnobDew1.Name = "KnobDew1"
        Me.KnobDew1.Size = New System.Drawing.Size(47, 50)
        Me.KnobDew1.TabIndex = 10
        Me.KnobDew1.TickColor = System.Drawing.Color.LightGray
        '
        'KnobDew2
        '
        Me.KnobDew2.BackColor = System.Drawing.Color.Black
        Me.KnobDew2.Enabled = False
        Me.KnobDew2.KnobColor = System.Drawing.Color.DarkGray
        Me.KnobDew2.KnobRadius = 19
        Me.KnobDew2.Location = New System.Drawing.Point(60, 113)
        Me.KnobDew2.MarkerColor = System.Drawing.Color.Maroon
        Me.KnobDew2.Maximum = 255
        Me.KnobDew2.Name = "KnobDew2"
        Me.KnobDew2.Size = New System.Drawing.Size(47, 50)
        Me.KnobDew2.TabIndex = 11
        Me.KnobDew2.TickColor = System.Drawing.Color.LightGray
        '
        'KnobFlat1
        '
        Me.KnobFlat1.BackColor = System.Drawing.Color.Black
        Me.KnobFlat1.Enabled = False
        Me.KnobFlat1.KnobColor = System.Drawing.Color.DarkGray
        Me.KnobFlat1.KnobRadius = 19
        Me.KnobFlat1.Location = New System.Drawing.Point(115, 113)
        Me.KnobFlat1.MarkerColor = System.Drawing.Color.Yellow
        Me.KnobFlat1.Maximum = 255
        Me.KnobFlat1.Name = "KnobFlat1"
        Me.KnobFlat1.Size = New System.Drawing.Size(47, 50)
        Me.KnobFlat1.TabIndex = 12
        Me.KnobFlat1.TickColor = System.Drawing.Color.LightGray
        '
        'SwitchButton1
        '
        Me.SwitchButton1.BackColor = System.Drawing.Color.Black
        Me.SwitchButton1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SwitchButton1.BorderColor = System.Drawing.Color.Black
        Me.SwitchButton1.Enabled = False
        Me.SwitchButton1.Location = New System.Drawing.Point(33, 37)
        Me.SwitchButton1.Name = "SwitchButton1"
        Me.SwitchButton1.OffBackColor = System.Drawing.Color.Black
        Me.SwitchButton1.OffTextColor = System.Drawing.Color.Firebrick
        Me.SwitchButton1.OnBackColor = System.Drawing.Color.Black
        Me.SwitchButton1.OnTextColor = System.Drawing.Color.LightGray
        Me.SwitchButton1.Size = New System.Drawing.Size(48, 18)
        Me.SwitchButton1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SwitchButton1.SwitchBackColor = System.Drawing.Color.Black
        Me.SwitchButton1.SwitchBorderColor = System.Drawing.Color.Black
        Me.SwitchButton1.SwitchFont = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.SwitchButton1.SwitchWidth = 20
        Me.SwitchButton1.TabIndex = 31
        '
        'SwitchButton2
        '
        Me.SwitchButton2.BackColor = System.Drawing.Color.Black
        Me.SwitchButton2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SwitchButton2.BorderColor = System.Drawing.Color.Black
        Me.SwitchButton2.Enabled = False
        Me.SwitchButton2.Location = New System.Drawing.Point(132, 37)
        Me.SwitchButton2.Name = "SwitchButton2"
        Me.SwitchButton2.OffBackColor = System.Drawing.Color.Black
        Me.SwitchButton2.OffTextColor = System.Drawing.Color.Firebrick
        Me.SwitchButton2.OnBackColor = System.Drawing.Color.Black
        Me.SwitchButton2.OnTextColor = System.Drawing.Color.LightGray
        Me.SwitchButton2.Size = New System.Drawing.Size(48, 18)
        Me.SwitchButton2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SwitchButton2.SwitchBackColor = System.Drawing.Color.Black
        Me.SwitchButton2.SwitchBorderColor = System.Drawing.Color.Black
        Me.SwitchButton2.SwitchFont = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.SwitchButton2.SwitchWidth = 20
        Me.SwitchButton2.TabIndex = 32
        '
        'SwitchButton3
        '
        Me.SwitchButton3.BackColor = System.Drawing.Color.Black
        Me.SwitchButton3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SwitchButton3.BorderColor = System.Drawing.Color.Black
        Me.SwitchButton3.Enabled = False
        Me.SwitchButton3.Location = New System.Drawing.Point(232, 37)
        Me.SwitchButton3.Name = "SwitchButton3"
        Me.SwitchButton3.OffBackColor = System.Drawing.Color.Black
        Me.SwitchButton3.OffTextColor = System.Drawing.Color.Firebrick
        Me.SwitchButton3.OnBackColor = System.Drawing.Color.Black
        Me.SwitchButton3.OnTextColor = System.Drawing.Color.LightGray
        Me.SwitchButton3.Size = New System.Drawing.Size(48, 18)
        Me.SwitchButton3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SwitchButton3.SwitchBackColor = System.Drawing.Color.Black
        Me.SwitchButton3.SwitchBorderColor = System.Drawing.Color.Black
        Me.SwitchButton3.SwitchFont = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.SwitchButton3.SwitchWidth = 20
        Me.SwitchButton3.TabIndex = 33
        '
        'SwitchButton4
        '
        Me.SwitchButton4.BackColor = System.Drawing.Color.Black
        Me.SwitchButton4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SwitchButton4.BorderColor = System.Drawing.Color.Black
        Me.SwitchButton4.Enabled = False
        Me.SwitchButton4.Location = New System.Drawing.Point(334, 37)
        Me.SwitchButton4.Name = "SwitchButton4"
        Me.SwitchButton4.OffBackColor = System.Drawing.Color.Black
        Me.SwitchButton4.OffTextColor = System.Drawing.Color.Firebrick
        Me.SwitchButton4.OnBackColor = System.Drawing.Color.Black
        Me.SwitchButton4.OnTextColor = System.Drawing.Color.LightGray
        Me.SwitchButton4.Size = New System.Drawing.Size(48, 18)
        Me.SwitchButton4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SwitchButton4.SwitchBackColor = System.Drawing.Color.Black
        Me.SwitchButton4.SwitchBorderColor = System.Drawing.Color.Black
        Me.SwitchButton4.SwitchFont = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.SwitchButton4.SwitchWidth = 20
        Me.SwitchButton4.TabIndex = 34
        '
        'SSApH
        '
        Me.SSApH.ArrayCount = 4
        Me.SSApH.BackColor = System.Drawing.Color.Black
        Me.SSApH.ColorBackground = System.Drawing.Color.Black
        Me.SSApH.ColorDark = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.SSApH.ColorLight = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SSApH.DecimalShow = True
        Me.SSApH.ElementPadding = New System.Windows.Forms.Padding(4)
        Me.SSApH.ElementWidth = 10
        Me.SSApH.ItalicFactor = 0.0!
        Me.SSApH.Location = New System.Drawing.Point(82, 35)
        Me.SSApH.Name = "SSApH"
        Me.SSApH.Size = New System.Drawing.Size(64, 25)
        Me.SSApH.TabIndex = 49
        Me.SSApH.TabStop = False
        Me.PanelTip.SetToolTip(Me.SSApH, "Temperature")
        Me.SSApH.Value = ""
        '
        'SSAvgAmp
        '
        Me.SSAvgAmp.ArrayCount = 4
        Me.SSAvgAmp.BackColor = System.Drawing.Color.Black
        Me.SSAvgAmp.ColorBackground = System.Drawing.Color.Black
        Me.SSAvgAmp.ColorDark = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.SSAvgAmp.ColorLight = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SSAvgAmp.DecimalShow = True
        Me.SSAvgAmp.ElementPadding = New System.Windows.Forms.Padding(4)
        Me.SSAvgAmp.ElementWidth = 10
        Me.SSAvgAmp.ItalicFactor = 0.0!
        Me.SSAvgAmp.Location = New System.Drawing.Point(6, 35)
        Me.SSAvgAmp.Name = "SSAvgAmp"
        Me.SSAvgAmp.Size = New System.Drawing.Size(64, 25)
        Me.SSAvgAmp.TabIndex = 35
        Me.SSAvgAmp.TabStop = False
        Me.PanelTip.SetToolTip(Me.SSAvgAmp, "Temperature")
        Me.SSAvgAmp.Value = ""
        '
        'SSWpH
        '
        Me.SSWpH.ArrayCount = 4
        Me.SSWpH.BackColor = System.Drawing.Color.Black
        Me.SSWpH.ColorBackground = System.Drawing.Color.Black
        Me.SSWpH.ColorDark = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.SSWpH.ColorLight = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SSWpH.DecimalShow = True
        Me.SSWpH.ElementPadding = New System.Windows.Forms.Padding(4)
        Me.SSWpH.ElementWidth = 10
        Me.SSWpH.ItalicFactor = 0.0!
        Me.SSWpH.Location = New System.Drawing.Point(163, 35)
        Me.SSWpH.Name = "SSWpH"
        Me.SSWpH.Size = New System.Drawing.Size(64, 25)
        Me.SSWpH.TabIndex = 52
        Me.SSWpH.TabStop = False
        Me.PanelTip.SetToolTip(Me.SSWpH, "Temperature")
        Me.SSWpH.Value = ""
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PanelConnectBtn, Me.ToolStripDropDownButton1, Me.ToolStripButton2, Me.ExpandLabel})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 170)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(625, 25)
        Me.ToolStrip1.TabIndex = 38
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'PanelConnectBtn
        '
        Me.PanelConnectBtn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PanelConnectBtn.Image = Global.PrideNex.My.Resources.Resources.connect
        Me.PanelConnectBtn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PanelConnectBtn.Name = "PanelConnectBtn"
        Me.PanelConnectBtn.Size = New System.Drawing.Size(23, 22)
        Me.PanelConnectBtn.Text = "c"
        Me.PanelConnectBtn.ToolTipText = "Connect to device"
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GlobalToolStripMenuItem, Me.ToolStripSeparator1, Me.SettingsToolStripMenuItem, Me.InfoToolStripMenuItem})
        Me.ToolStripDropDownButton1.Image = CType(resources.GetObject("ToolStripDropDownButton1.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(29, 22)
        Me.ToolStripDropDownButton1.Text = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.ToolTipText = "Settings"
        '
        'GlobalToolStripMenuItem
        '
        Me.GlobalToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ONToolStripMenuItem, Me.OFFToolStripMenuItem})
        Me.GlobalToolStripMenuItem.Name = "GlobalToolStripMenuItem"
        Me.GlobalToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.GlobalToolStripMenuItem.Text = "Global "
        '
        'ONToolStripMenuItem
        '
        Me.ONToolStripMenuItem.Name = "ONToolStripMenuItem"
        Me.ONToolStripMenuItem.Size = New System.Drawing.Size(95, 22)
        Me.ONToolStripMenuItem.Text = "ON"
        '
        'OFFToolStripMenuItem
        '
        Me.OFFToolStripMenuItem.Name = "OFFToolStripMenuItem"
        Me.OFFToolStripMenuItem.Size = New System.Drawing.Size(95, 22)
        Me.OFFToolStripMenuItem.Text = "OFF"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(113, 6)
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'InfoToolStripMenuItem
        '
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        Me.InfoToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.InfoToolStripMenuItem.Text = "About"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "Legacy Interface"
        Me.ToolStripButton2.ToolTipText = "Simple Interface"
        '
        'ExpandLabel
        '
        Me.ExpandLabel.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ExpandLabel.IsLink = True
        Me.ExpandLabel.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.ExpandLabel.LinkColor = System.Drawing.Color.Maroon
        Me.ExpandLabel.Name = "ExpandLabel"
        Me.ExpandLabel.Size = New System.Drawing.Size(45, 22)
        Me.ExpandLabel.Text = "Expand"
        '
        'TabControl1
        '
        Me.TabControl1.Alignment = System.Windows.Forms.TabAlignment.Left
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TabControl1.HotTrack = True
        Me.TabControl1.Location = New System.Drawing.Point(3, 171)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.ShowToolTips = True
        Me.TabControl1.Size = New System.Drawing.Size(620, 146)
        Me.TabControl1.TabIndex = 41
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Black
        Me.TabPage1.Controls.Add(Me.ChartCurrent)
        Me.TabPage1.Controls.Add(Me.ChartVolt)
        Me.TabPage1.ForeColor = System.Drawing.Color.Firebrick
        Me.TabPage1.Location = New System.Drawing.Point(20, 4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(596, 138)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Power"
        '
        'ChartCurrent
        '
        Me.ChartCurrent.BackColor = System.Drawing.Color.DimGray
        Me.ChartCurrent.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.HorizontalCenter
        Me.ChartCurrent.BackImageAlignment = System.Windows.Forms.DataVisualization.Charting.ChartImageAlignmentStyle.BottomLeft
        Me.ChartCurrent.BackSecondaryColor = System.Drawing.Color.DarkGray
        Me.ChartCurrent.BorderlineColor = System.Drawing.Color.Maroon
        ChartArea1.AxisX.IsLabelAutoFit = False
        ChartArea1.AxisX.IsStartedFromZero = False
        ChartArea1.AxisX.LabelAutoFitStyle = System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.None
        ChartArea1.AxisX.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ChartArea1.AxisX.LabelStyle.IsEndLabelVisible = False
        ChartArea1.AxisX.LineColor = System.Drawing.Color.DarkGray
        ChartArea1.AxisX.MajorGrid.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea1.AxisX.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        ChartArea1.AxisX.MajorTickMark.Enabled = False
        ChartArea1.AxisX.MajorTickMark.LineColor = System.Drawing.Color.DimGray
        ChartArea1.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea1.AxisX.MinorTickMark.LineColor = System.Drawing.Color.DimGray
        ChartArea1.AxisX.TitleForeColor = System.Drawing.Color.White
        ChartArea1.AxisY.IsLabelAutoFit = False
        ChartArea1.AxisY.LabelAutoFitStyle = System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.None
        ChartArea1.AxisY.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ChartArea1.AxisY.MajorGrid.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea1.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        ChartArea1.AxisY.MajorTickMark.Enabled = False
        ChartArea1.AxisY.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ChartArea1.BackColor = System.Drawing.Color.Black
        ChartArea1.BackImageTransparentColor = System.Drawing.Color.Black
        ChartArea1.BorderColor = System.Drawing.Color.Bisque
        ChartArea1.Name = "ChartArea1"
        ChartArea1.ShadowColor = System.Drawing.Color.White
        Me.ChartCurrent.ChartAreas.Add(ChartArea1)
        Legend1.Alignment = System.Drawing.StringAlignment.Far
        Legend1.BackColor = System.Drawing.Color.Black
        Legend1.DockedToChartArea = "ChartArea1"
        Legend1.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
        Legend1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Legend1.ForeColor = System.Drawing.Color.Gray
        Legend1.IsTextAutoFit = False
        Legend1.Name = "Legend1"
        Legend1.TitleBackColor = System.Drawing.Color.Black
        Legend1.TitleForeColor = System.Drawing.Color.Transparent
        Me.ChartCurrent.Legends.Add(Legend1)
        Me.ChartCurrent.Location = New System.Drawing.Point(300, 2)
        Me.ChartCurrent.Name = "ChartCurrent"
        Me.ChartCurrent.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.SemiTransparent
        Series1.BackSecondaryColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Series1.BorderColor = System.Drawing.Color.Yellow
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Series1.LabelBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Series1.LabelBorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Series1.LabelForeColor = System.Drawing.Color.DarkRed
        Series1.Legend = "Legend1"
        Series1.LegendText = "Current(I)"
        Series1.MarkerBorderColor = System.Drawing.Color.Gray
        Series1.MarkerColor = System.Drawing.Color.Yellow
        Series1.MarkerImageTransparentColor = System.Drawing.Color.Blue
        Series1.Name = "Series1"
        Series1.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.SemiTransparent
        Series1.YValuesPerPoint = 2
        Me.ChartCurrent.Series.Add(Series1)
        Me.ChartCurrent.Size = New System.Drawing.Size(290, 134)
        Me.ChartCurrent.TabIndex = 48
        Me.ChartCurrent.Text = "Chart2"
        '
        'ChartVolt
        '
        Me.ChartVolt.BackColor = System.Drawing.Color.DimGray
        Me.ChartVolt.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.HorizontalCenter
        Me.ChartVolt.BackImageAlignment = System.Windows.Forms.DataVisualization.Charting.ChartImageAlignmentStyle.BottomLeft
        Me.ChartVolt.BackSecondaryColor = System.Drawing.Color.DarkGray
        Me.ChartVolt.BorderlineColor = System.Drawing.Color.Maroon
        ChartArea2.AxisX.IsLabelAutoFit = False
        ChartArea2.AxisX.IsStartedFromZero = False
        ChartArea2.AxisX.LabelAutoFitStyle = System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.None
        ChartArea2.AxisX.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ChartArea2.AxisX.LabelStyle.IsEndLabelVisible = False
        ChartArea2.AxisX.LineColor = System.Drawing.Color.DarkGray
        ChartArea2.AxisX.MajorGrid.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea2.AxisX.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        ChartArea2.AxisX.MajorTickMark.Enabled = False
        ChartArea2.AxisX.MajorTickMark.LineColor = System.Drawing.Color.DimGray
        ChartArea2.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea2.AxisX.MinorTickMark.LineColor = System.Drawing.Color.DimGray
        ChartArea2.AxisX.TitleForeColor = System.Drawing.Color.White
        ChartArea2.AxisY.IsLabelAutoFit = False
        ChartArea2.AxisY.LabelAutoFitStyle = System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.None
        ChartArea2.AxisY.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ChartArea2.AxisY.MajorGrid.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea2.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        ChartArea2.AxisY.MajorTickMark.Enabled = False
        ChartArea2.AxisY.Maximum = 20.0R
        ChartArea2.AxisY.Minimum = 0.0R
        ChartArea2.AxisY.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ChartArea2.BackColor = System.Drawing.Color.Black
        ChartArea2.BackImageTransparentColor = System.Drawing.Color.Black
        ChartArea2.BorderColor = System.Drawing.Color.Bisque
        ChartArea2.Name = "ChartArea1"
        ChartArea2.ShadowColor = System.Drawing.Color.White
        Me.ChartVolt.ChartAreas.Add(ChartArea2)
        Legend2.Alignment = System.Drawing.StringAlignment.Far
        Legend2.BackColor = System.Drawing.Color.Black
        Legend2.DockedToChartArea = "ChartArea1"
        Legend2.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
        Legend2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Legend2.ForeColor = System.Drawing.Color.Gray
        Legend2.IsTextAutoFit = False
        Legend2.Name = "Legend1"
        Legend2.TitleBackColor = System.Drawing.Color.Black
        Legend2.TitleForeColor = System.Drawing.Color.Transparent
        Me.ChartVolt.Legends.Add(Legend2)
        Me.ChartVolt.Location = New System.Drawing.Point(4, 2)
        Me.ChartVolt.Name = "ChartVolt"
        Me.ChartVolt.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.SemiTransparent
        Series2.BackSecondaryColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Series2.BorderColor = System.Drawing.Color.Yellow
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Series2.LabelBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Series2.LabelBorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Series2.LabelForeColor = System.Drawing.Color.DarkRed
        Series2.Legend = "Legend1"
        Series2.LegendText = "Voltage(V)"
        Series2.MarkerBorderColor = System.Drawing.Color.Gray
        Series2.MarkerColor = System.Drawing.Color.Yellow
        Series2.MarkerImageTransparentColor = System.Drawing.Color.Blue
        Series2.Name = "Series1"
        Series2.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.SemiTransparent
        Series2.YValuesPerPoint = 2
        Me.ChartVolt.Series.Add(Series2)
        Me.ChartVolt.Size = New System.Drawing.Size(290, 134)
        Me.ChartVolt.TabIndex = 47
        Me.ChartVolt.Text = "Chart2"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Black
        Me.TabPage2.Controls.Add(Me.ChartRH)
        Me.TabPage2.Controls.Add(Me.ChartTemp)
        Me.TabPage2.ForeColor = System.Drawing.Color.Firebrick
        Me.TabPage2.Location = New System.Drawing.Point(20, 4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(596, 138)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Environment"
        '
        'ChartRH
        '
        Me.ChartRH.BackColor = System.Drawing.Color.DimGray
        Me.ChartRH.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.HorizontalCenter
        Me.ChartRH.BackImageAlignment = System.Windows.Forms.DataVisualization.Charting.ChartImageAlignmentStyle.BottomLeft
        Me.ChartRH.BackSecondaryColor = System.Drawing.Color.DarkGray
        Me.ChartRH.BorderlineColor = System.Drawing.Color.Maroon
        ChartArea3.AxisX.IsLabelAutoFit = False
        ChartArea3.AxisX.IsStartedFromZero = False
        ChartArea3.AxisX.LabelAutoFitStyle = System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.None
        ChartArea3.AxisX.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ChartArea3.AxisX.LabelStyle.IsEndLabelVisible = False
        ChartArea3.AxisX.LineColor = System.Drawing.Color.DarkGray
        ChartArea3.AxisX.MajorGrid.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea3.AxisX.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        ChartArea3.AxisX.MajorTickMark.Enabled = False
        ChartArea3.AxisX.MajorTickMark.LineColor = System.Drawing.Color.DimGray
        ChartArea3.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea3.AxisX.MinorTickMark.LineColor = System.Drawing.Color.DimGray
        ChartArea3.AxisX.TitleForeColor = System.Drawing.Color.White
        ChartArea3.AxisY.IsLabelAutoFit = False
        ChartArea3.AxisY.LabelAutoFitStyle = System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.None
        ChartArea3.AxisY.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ChartArea3.AxisY.MajorGrid.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea3.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        ChartArea3.AxisY.MajorTickMark.Enabled = False
        ChartArea3.AxisY.Maximum = 100.0R
        ChartArea3.AxisY.Minimum = 0.0R
        ChartArea3.AxisY.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ChartArea3.BackColor = System.Drawing.Color.Black
        ChartArea3.BackImageTransparentColor = System.Drawing.Color.Black
        ChartArea3.BorderColor = System.Drawing.Color.Bisque
        ChartArea3.Name = "ChartArea1"
        ChartArea3.ShadowColor = System.Drawing.Color.White
        Me.ChartRH.ChartAreas.Add(ChartArea3)
        Legend3.Alignment = System.Drawing.StringAlignment.Far
        Legend3.BackColor = System.Drawing.Color.Black
        Legend3.DockedToChartArea = "ChartArea1"
        Legend3.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
        Legend3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Legend3.ForeColor = System.Drawing.Color.Gray
        Legend3.IsTextAutoFit = False
        Legend3.Name = "Legend1"
        Legend3.TitleBackColor = System.Drawing.Color.Black
        Legend3.TitleForeColor = System.Drawing.Color.Transparent
        Me.ChartRH.Legends.Add(Legend3)
        Me.ChartRH.Location = New System.Drawing.Point(300, 2)
        Me.ChartRH.Name = "ChartRH"
        Me.ChartRH.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.SemiTransparent
        Series3.BackSecondaryColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Series3.BorderColor = System.Drawing.Color.Yellow
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Series3.LabelBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Series3.LabelBorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Series3.LabelForeColor = System.Drawing.Color.DarkRed
        Series3.Legend = "Legend1"
        Series3.LegendText = "Humidity(%)"
        Series3.MarkerBorderColor = System.Drawing.Color.Gray
        Series3.MarkerColor = System.Drawing.Color.Yellow
        Series3.MarkerImageTransparentColor = System.Drawing.Color.Blue
        Series3.Name = "Series1"
        Series3.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.SemiTransparent
        Series3.YValuesPerPoint = 2
        Me.ChartRH.Series.Add(Series3)
        Me.ChartRH.Size = New System.Drawing.Size(290, 134)
        Me.ChartRH.TabIndex = 50
        Me.ChartRH.Text = "Chart2"
        '
        'ChartTemp
        '
        Me.ChartTemp.BackColor = System.Drawing.Color.DimGray
        Me.ChartTemp.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.HorizontalCenter
        Me.ChartTemp.BackImageAlignment = System.Windows.Forms.DataVisualization.Charting.ChartImageAlignmentStyle.BottomLeft
        Me.ChartTemp.BackSecondaryColor = System.Drawing.Color.DarkGray
        Me.ChartTemp.BorderlineColor = System.Drawing.Color.Maroon
        ChartArea4.AxisX.IsLabelAutoFit = False
        ChartArea4.AxisX.IsStartedFromZero = False
        ChartArea4.AxisX.LabelAutoFitStyle = System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.None
        ChartArea4.AxisX.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ChartArea4.AxisX.LabelStyle.IsEndLabelVisible = False
        ChartArea4.AxisX.LineColor = System.Drawing.Color.DarkGray
        ChartArea4.AxisX.MajorGrid.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea4.AxisX.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        ChartArea4.AxisX.MajorTickMark.Enabled = False
        ChartArea4.AxisX.MajorTickMark.LineColor = System.Drawing.Color.DimGray
        ChartArea4.AxisX.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea4.AxisX.MinorTickMark.LineColor = System.Drawing.Color.DimGray
        ChartArea4.AxisX.TitleForeColor = System.Drawing.Color.White
        ChartArea4.AxisY.IsLabelAutoFit = False
        ChartArea4.AxisY.LabelAutoFitStyle = System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.None
        ChartArea4.AxisY.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ChartArea4.AxisY.MajorGrid.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea4.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        ChartArea4.AxisY.MajorTickMark.Enabled = False
        ChartArea4.AxisY.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ChartArea4.BackColor = System.Drawing.Color.Black
        ChartArea4.BackImageTransparentColor = System.Drawing.Color.Black
        ChartArea4.BorderColor = System.Drawing.Color.Bisque
        ChartArea4.Name = "ChartArea1"
        ChartArea4.ShadowColor = System.Drawing.Color.White
        Me.ChartTemp.ChartAreas.Add(ChartArea4)
        Legend4.Alignment = System.Drawing.StringAlignment.Far
        Legend4.BackColor = System.Drawing.Color.Black
        Legend4.DockedToChartArea = "ChartArea1"
        Legend4.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
        Legend4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Legend4.ForeColor = System.Drawing.Color.Gray
        Legend4.IsTextAutoFit = False
        Legend4.Name = "Legend1"
        Legend4.TitleBackColor = System.Drawing.Color.Black
        Legend4.TitleForeColor = System.Drawing.Color.Transparent
        Me.ChartTemp.Legends.Add(Legend4)
        Me.ChartTemp.Location = New System.Drawing.Point(4, 2)
        Me.ChartTemp.Name = "ChartTemp"
        Me.ChartTemp.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.SemiTransparent
        Series4.BackSecondaryColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Series4.BorderColor = System.Drawing.Color.Yellow
        Series4.ChartArea = "ChartArea1"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Series4.LabelBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Series4.LabelBorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Series4.LabelForeColor = System.Drawing.Color.DarkRed
        Series4.Legend = "Legend1"
        Series4.LegendText = "Temp(°C)"
        Series4.MarkerBorderColor = System.Drawing.Color.Gray
        Series4.MarkerColor = System.Drawing.Color.Yellow
        Series4.MarkerImageTransparentColor = System.Drawing.Color.Blue
        Series4.Name = "Series1"
        Series4.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.SemiTransparent
        Series4.YValuesPerPoint = 2
        Me.ChartTemp.Series.Add(Series4)
        Me.ChartTemp.Size = New System.Drawing.Size(290, 134)
        Me.ChartTemp.TabIndex = 49
        Me.ChartTemp.Text = "Chart2"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Black
        Me.TabPage3.Controls.Add(Me.GroupBox2)
        Me.TabPage3.Controls.Add(Me.GroupBox1)
        Me.TabPage3.Location = New System.Drawing.Point(20, 4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(596, 138)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Misc"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.SSWpH)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.SSAvgAmp)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.SSApH)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Firebrick
        Me.GroupBox2.Location = New System.Drawing.Point(10, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(234, 69)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Power Consumption"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial Rounded MT Bold", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Firebrick
        Me.Label9.Location = New System.Drawing.Point(80, 21)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(68, 11)
        Me.Label9.TabIndex = 51
        Me.Label9.Text = "Amps per hour"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial Rounded MT Bold", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Firebrick
        Me.Label7.Location = New System.Drawing.Point(6, 21)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(68, 11)
        Me.Label7.TabIndex = 49
        Me.Label7.Text = "Average Amps"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial Rounded MT Bold", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Firebrick
        Me.Label8.Location = New System.Drawing.Point(161, 21)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(67, 11)
        Me.Label8.TabIndex = 50
        Me.Label8.Text = "Watts per hour"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Firebrick
        Me.GroupBox1.Location = New System.Drawing.Point(10, 78)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(234, 57)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Dew Heaters"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(7, 21)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(76, 16)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.Text = "Auto Control"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 5
        '
        'gps_label1
        '
        Me.gps_label1.AutoSize = True
        Me.gps_label1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gps_label1.ForeColor = System.Drawing.Color.Firebrick
        Me.gps_label1.Location = New System.Drawing.Point(416, 99)
        Me.gps_label1.Name = "gps_label1"
        Me.gps_label1.Size = New System.Drawing.Size(9, 12)
        Me.gps_label1.TabIndex = 43
        Me.gps_label1.Text = "-"
        '
        'gps_label2
        '
        Me.gps_label2.AutoSize = True
        Me.gps_label2.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gps_label2.ForeColor = System.Drawing.Color.Firebrick
        Me.gps_label2.Location = New System.Drawing.Point(416, 117)
        Me.gps_label2.Name = "gps_label2"
        Me.gps_label2.Size = New System.Drawing.Size(9, 12)
        Me.gps_label2.TabIndex = 44
        Me.gps_label2.Text = "-"
        '
        'gps_label3
        '
        Me.gps_label3.AutoSize = True
        Me.gps_label3.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gps_label3.ForeColor = System.Drawing.Color.Firebrick
        Me.gps_label3.Location = New System.Drawing.Point(416, 135)
        Me.gps_label3.Name = "gps_label3"
        Me.gps_label3.Size = New System.Drawing.Size(9, 12)
        Me.gps_label3.TabIndex = 45
        Me.gps_label3.Text = "-"
        '
        'gps_label4
        '
        Me.gps_label4.AutoSize = True
        Me.gps_label4.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gps_label4.ForeColor = System.Drawing.Color.Firebrick
        Me.gps_label4.Location = New System.Drawing.Point(417, 152)
        Me.gps_label4.Name = "gps_label4"
        Me.gps_label4.Size = New System.Drawing.Size(9, 12)
        Me.gps_label4.TabIndex = 46
        Me.gps_label4.Text = "-"
        '
        'led_img
        '
        Me.led_img.Image = Global.PrideNex.My.Resources.Resources.ledon
        Me.led_img.Location = New System.Drawing.Point(593, 69)
        Me.led_img.Name = "led_img"
        Me.led_img.Size = New System.Drawing.Size(20, 20)
        Me.led_img.TabIndex = 48
        Me.led_img.TabStop = False
        Me.led_img.Visible = False
        '
        'PanelForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(625, 195)
        Me.Controls.Add(Me.led_img)
        Me.Controls.Add(Me.gps_label4)
        Me.Controls.Add(Me.gps_label3)
        Me.Controls.Add(Me.gps_label2)
        Me.Controls.Add(Me.SSdp)
        Me.Controls.Add(Me.gps_label1)
        Me.Controls.Add(Me.SSrh)
        Me.Controls.Add(Me.SSpower)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.SStemp)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.SScurrent)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.SSvolage)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.SwitchButton4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.SwitchButton3)
        Me.Controls.Add(Me.SwitchButton2)
        Me.Controls.Add(Me.SwitchButton1)
        Me.Controls.Add(Me.KnobFlat1)
        Me.Controls.Add(Me.KnobDew2)
        Me.Controls.Add(Me.KnobDew1)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "PanelForm"
        Me.Text = "Intelli Powerbox Panel"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.ChartCurrent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartVolt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.ChartRH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartTemp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.led_img, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents SSpower As DmitryBrant.CustomControls.SevenSegmentArray
    Friend WithEvents SScurrent As DmitryBrant.CustomControls.SevenSegmentArray
    Friend WithEvents SSvolage As DmitryBrant.CustomControls.SevenSegmentArray
    Friend WithEvents SSdp As DmitryBrant.CustomControls.SevenSegmentArray
    Friend WithEvents SSrh As DmitryBrant.CustomControls.SevenSegmentArray
    Friend WithEvents SStemp As DmitryBrant.CustomControls.SevenSegmentArray
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents KnobDew1 As AuSharp.Knob
    Friend WithEvents KnobDew2 As AuSharp.Knob
    Friend WithEvents KnobFlat1 As AuSharp.Knob
    Friend WithEvents SwitchButton1 As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents SwitchButton2 As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents SwitchButton3 As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents SwitchButton4 As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents PanelTip As System.Windows.Forms.ToolTip
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents PanelConnectBtn As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents GlobalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ONToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OFFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents InfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents ChartVolt As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents ChartCurrent As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents ChartRH As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents ChartTemp As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents gps_label1 As System.Windows.Forms.Label
    Friend WithEvents gps_label2 As System.Windows.Forms.Label
    Friend WithEvents gps_label3 As System.Windows.Forms.Label
    Friend WithEvents gps_label4 As System.Windows.Forms.Label
    Friend WithEvents ExpandLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents led_img As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents SSAvgAmp As DmitryBrant.CustomControls.SevenSegmentArray
    Friend WithEvents SSApH As DmitryBrant.CustomControls.SevenSegmentArray
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents SSWpH As DmitryBrant.CustomControls.SevenSegmentArray
    Friend WithEvents Label9 As System.Windows.Forms.Label
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUSB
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUSB))
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox26 = New System.Windows.Forms.GroupBox()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.PauseCo = New System.Windows.Forms.RadioButton()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.xpulses = New System.Windows.Forms.TextBox()
        Me.ypulses = New System.Windows.Forms.TextBox()
        Me.Y_speed = New System.Windows.Forms.TextBox()
        Me.X_Speed = New System.Windows.Forms.TextBox()
        Me.datacalc = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.basespeed = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.wiresizein = New System.Windows.Forms.TextBox()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.speedplus = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.speedbox = New System.Windows.Forms.TextBox()
        Me.Wcompleted = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.ADSTART = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.speedminus = New System.Windows.Forms.Button()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.commandcount = New System.Windows.Forms.Label()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.degreebox = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.moogbforward = New System.Windows.Forms.RadioButton()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.MoogBreverse = New System.Windows.Forms.RadioButton()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.XssFreq = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.YssFreq = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.f1 = New System.Windows.Forms.TextBox()
        Me.f2 = New System.Windows.Forms.TextBox()
        Me.f3 = New System.Windows.Forms.TextBox()
        Me.f4 = New System.Windows.Forms.TextBox()
        Me.f5 = New System.Windows.Forms.TextBox()
        Me.stepsrev = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.stepmm = New System.Windows.Forms.TextBox()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.zerowindingsonstart = New System.Windows.Forms.CheckBox()
        Me.zerofeederonstart = New System.Windows.Forms.CheckBox()
        Me.returntozero = New System.Windows.Forms.CheckBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Fpos = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.GBRPM = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.oklabel = New System.Windows.Forms.Label()
        Me.GBwindscomplete = New System.Windows.Forms.Label()
        Me.gbw = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.converttomm = New System.Windows.Forms.Button()
        Me.converttoawg = New System.Windows.Forms.Button()
        Me.awgin = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.windsperlayerori = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.resistance = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.ptype = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.BLength = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.width = New System.Windows.Forms.TextBox()
        Me.Bwire = New System.Windows.Forms.TextBox()
        Me.GBBobbinHeight = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.GBTotalWinds = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.play = New System.Windows.Forms.Button()
        Me.GBWireSize1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.calculatedlayers = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.rampeachlayer = New System.Windows.Forms.CheckBox()
        Me.pauseatendofeachlayer = New System.Windows.Forms.CheckBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.restrictspeed = New System.Windows.Forms.CheckBox()
        Me.restrictwiremax = New System.Windows.Forms.CheckBox()
        Me.notes = New System.Windows.Forms.TextBox()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.increments = New System.Windows.Forms.TextBox()
        Me.ramppause = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.calcwidth = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.GBWindsPerLayer = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.SpeedGB = New System.Windows.Forms.TextBox()
        Me.GroupBox28 = New System.Windows.Forms.GroupBox()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.WireRight = New System.Windows.Forms.RadioButton()
        Me.GroupBox31 = New System.Windows.Forms.GroupBox()
        Me.DIRCCW = New System.Windows.Forms.RadioButton()
        Me.DIRCW = New System.Windows.Forms.RadioButton()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Manualforward = New System.Windows.Forms.RadioButton()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.ManualTargetWinds = New System.Windows.Forms.TextBox()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.ManualRPM = New System.Windows.Forms.Label()
        Me.replyback = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Manualwindscompleted = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.xddscalc = New System.Windows.Forms.TextBox()
        Me.yddscalc = New System.Windows.Forms.TextBox()
        Me.XssFreqRAW = New System.Windows.Forms.TextBox()
        Me.YssFreqRAW = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.f5RAW = New System.Windows.Forms.TextBox()
        Me.f4RAW = New System.Windows.Forms.TextBox()
        Me.f3RAW = New System.Windows.Forms.TextBox()
        Me.f2RAW = New System.Windows.Forms.TextBox()
        Me.f1RAW = New System.Windows.Forms.TextBox()
        Me.counttest = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox13.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(103, 70)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(102, 22)
        Me.ToolStripMenuItem1.Text = "Cut"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(102, 22)
        Me.ToolStripMenuItem2.Text = "Copy"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(102, 22)
        Me.ToolStripMenuItem3.Text = "Paste"
        '
        'GroupBox26
        '
        Me.GroupBox26.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBox26.Controls.Add(Me.RadioButton7)
        Me.GroupBox26.Controls.Add(Me.PauseCo)
        Me.GroupBox26.ForeColor = System.Drawing.Color.Black
        Me.GroupBox26.Location = New System.Drawing.Point(864, 584)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(92, 61)
        Me.GroupBox26.TabIndex = 36
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "Pause After"
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Checked = True
        Me.RadioButton7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton7.Location = New System.Drawing.Point(6, 38)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(50, 17)
        Me.RadioButton7.TabIndex = 1
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "False"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'PauseCo
        '
        Me.PauseCo.AutoSize = True
        Me.PauseCo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PauseCo.Location = New System.Drawing.Point(6, 19)
        Me.PauseCo.Name = "PauseCo"
        Me.PauseCo.Size = New System.Drawing.Size(47, 17)
        Me.PauseCo.TabIndex = 0
        Me.PauseCo.Text = "True"
        Me.PauseCo.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.BackColor = System.Drawing.Color.LightSteelBlue
        Me.CheckBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox8.Location = New System.Drawing.Point(831, 600)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(125, 17)
        Me.CheckBox8.TabIndex = 104
        Me.CheckBox8.Text = "Use Hardware Buffer"
        Me.CheckBox8.UseVisualStyleBackColor = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(103, 70)
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(102, 22)
        Me.CutToolStripMenuItem.Text = "Cut"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(102, 22)
        Me.CopyToolStripMenuItem.Text = "Copy"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(102, 22)
        Me.PasteToolStripMenuItem.Text = "Paste"
        '
        'xpulses
        '
        Me.xpulses.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.xpulses.Location = New System.Drawing.Point(944, 300)
        Me.xpulses.Name = "xpulses"
        Me.xpulses.Size = New System.Drawing.Size(63, 20)
        Me.xpulses.TabIndex = 94
        Me.xpulses.Text = "1000"
        '
        'ypulses
        '
        Me.ypulses.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ypulses.Location = New System.Drawing.Point(950, 458)
        Me.ypulses.Name = "ypulses"
        Me.ypulses.Size = New System.Drawing.Size(65, 20)
        Me.ypulses.TabIndex = 95
        Me.ypulses.Text = "1000"
        '
        'Y_speed
        '
        Me.Y_speed.Location = New System.Drawing.Point(946, 366)
        Me.Y_speed.Name = "Y_speed"
        Me.Y_speed.Size = New System.Drawing.Size(67, 20)
        Me.Y_speed.TabIndex = 96
        Me.Y_speed.Text = "10000"
        '
        'X_Speed
        '
        Me.X_Speed.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.X_Speed.Location = New System.Drawing.Point(944, 208)
        Me.X_Speed.Name = "X_Speed"
        Me.X_Speed.Size = New System.Drawing.Size(60, 20)
        Me.X_Speed.TabIndex = 93
        Me.X_Speed.Text = "10000"
        '
        'datacalc
        '
        Me.datacalc.Location = New System.Drawing.Point(1045, 61)
        Me.datacalc.Name = "datacalc"
        Me.datacalc.Size = New System.Drawing.Size(92, 20)
        Me.datacalc.TabIndex = 98
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(1043, 98)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(88, 20)
        Me.TextBox1.TabIndex = 99
        '
        'basespeed
        '
        Me.basespeed.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.basespeed.Location = New System.Drawing.Point(956, 102)
        Me.basespeed.Name = "basespeed"
        Me.basespeed.Size = New System.Drawing.Size(68, 20)
        Me.basespeed.TabIndex = 100
        Me.basespeed.Text = "10"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(956, 84)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(65, 13)
        Me.Label14.TabIndex = 101
        Me.Label14.Text = "Base Speed"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(941, 193)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(72, 13)
        Me.Label15.TabIndex = 102
        Me.Label15.Text = "X Speed Freq"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(947, 348)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(72, 13)
        Me.Label16.TabIndex = 116
        Me.Label16.Text = "Y Speed Freq"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label17.Location = New System.Drawing.Point(947, 282)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(48, 13)
        Me.Label17.TabIndex = 117
        Me.Label17.Text = "X Pulses"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label18.Location = New System.Drawing.Point(950, 440)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(48, 13)
        Me.Label18.TabIndex = 118
        Me.Label18.Text = "YPulses "
        '
        'wiresizein
        '
        Me.wiresizein.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wiresizein.Location = New System.Drawing.Point(188, 101)
        Me.wiresizein.Name = "wiresizein"
        Me.wiresizein.Size = New System.Drawing.Size(41, 22)
        Me.wiresizein.TabIndex = 76
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.Black
        Me.Label93.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label93.Location = New System.Drawing.Point(231, 104)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(30, 16)
        Me.Label93.TabIndex = 77
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.Black
        Me.Label97.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label97.Location = New System.Drawing.Point(123, 108)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(65, 16)
        Me.Label97.TabIndex = 78
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.Black
        Me.Label92.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label92.Location = New System.Drawing.Point(126, 142)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(62, 16)
        Me.Label92.TabIndex = 75
        '
        'speedplus
        '
        Me.speedplus.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.speedplus.ForeColor = System.Drawing.Color.Black
        Me.speedplus.Location = New System.Drawing.Point(180, 26)
        Me.speedplus.Name = "speedplus"
        Me.speedplus.Size = New System.Drawing.Size(49, 32)
        Me.speedplus.TabIndex = 83
        Me.speedplus.Text = "+"
        Me.speedplus.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Enabled = False
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Button15.ForeColor = System.Drawing.Color.Black
        Me.Button15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button15.Location = New System.Drawing.Point(15, 91)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(86, 32)
        Me.Button15.TabIndex = 37
        Me.Button15.Text = "STOP"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'speedbox
        '
        Me.speedbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.speedbox.Location = New System.Drawing.Point(127, 65)
        Me.speedbox.Name = "speedbox"
        Me.speedbox.Size = New System.Drawing.Size(40, 22)
        Me.speedbox.TabIndex = 85
        '
        'Wcompleted
        '
        Me.Wcompleted.AutoSize = True
        Me.Wcompleted.BackColor = System.Drawing.Color.Black
        Me.Wcompleted.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wcompleted.ForeColor = System.Drawing.Color.Lime
        Me.Wcompleted.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Wcompleted.Location = New System.Drawing.Point(275, 42)
        Me.Wcompleted.Name = "Wcompleted"
        Me.Wcompleted.Size = New System.Drawing.Size(125, 29)
        Me.Wcompleted.TabIndex = 33
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(124, 27)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(49, 16)
        Me.Label87.TabIndex = 86
        '
        'ADSTART
        '
        Me.ADSTART.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ADSTART.ForeColor = System.Drawing.Color.Black
        Me.ADSTART.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADSTART.Location = New System.Drawing.Point(15, 27)
        Me.ADSTART.Name = "ADSTART"
        Me.ADSTART.Size = New System.Drawing.Size(86, 32)
        Me.ADSTART.TabIndex = 17
        Me.ADSTART.Text = "Start"
        Me.ADSTART.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Enabled = False
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Button10.ForeColor = System.Drawing.Color.Black
        Me.Button10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button10.Location = New System.Drawing.Point(15, 59)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(86, 32)
        Me.Button10.TabIndex = 87
        Me.Button10.Text = "Pause"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'speedminus
        '
        Me.speedminus.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.speedminus.ForeColor = System.Drawing.Color.Black
        Me.speedminus.Location = New System.Drawing.Point(180, 61)
        Me.speedminus.Name = "speedminus"
        Me.speedminus.Size = New System.Drawing.Size(49, 32)
        Me.speedminus.TabIndex = 84
        Me.speedminus.Text = "-"
        Me.speedminus.UseVisualStyleBackColor = True
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(271, 19)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(107, 16)
        Me.Label88.TabIndex = 88
        '
        'commandcount
        '
        Me.commandcount.AutoSize = True
        Me.commandcount.BackColor = System.Drawing.Color.Black
        Me.commandcount.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.commandcount.ForeColor = System.Drawing.Color.Lime
        Me.commandcount.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.commandcount.Location = New System.Drawing.Point(277, 98)
        Me.commandcount.Name = "commandcount"
        Me.commandcount.Size = New System.Drawing.Size(125, 29)
        Me.commandcount.TabIndex = 103
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox6.Location = New System.Drawing.Point(308, 136)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(127, 36)
        Me.CheckBox6.TabIndex = 102
        Me.CheckBox6.Text = "Software GUI " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Simulation Mode"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(270, 77)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(177, 16)
        Me.Label2.TabIndex = 104
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button2.Font = New System.Drawing.Font("Wingdings 3", 21.75!, System.Drawing.FontStyle.Bold)
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button2.Location = New System.Drawing.Point(66, 129)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(45, 33)
        Me.Button2.TabIndex = 110
        Me.Button2.Text = "g"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(12, 168)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 16)
        Me.Label4.TabIndex = 108
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(231, 142)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 16)
        Me.Label1.TabIndex = 109
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("Wingdings 3", 21.75!, System.Drawing.FontStyle.Bold)
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button1.Location = New System.Drawing.Point(15, 129)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(45, 33)
        Me.Button1.TabIndex = 109
        Me.Button1.Text = "f"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'degreebox
        '
        Me.degreebox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.degreebox.Location = New System.Drawing.Point(188, 136)
        Me.degreebox.Name = "degreebox"
        Me.degreebox.Size = New System.Drawing.Size(41, 22)
        Me.degreebox.TabIndex = 108
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(15, 185)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(32, 22)
        Me.TextBox2.TabIndex = 106
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(63, 188)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 16)
        Me.Label3.TabIndex = 107
        '
        'moogbforward
        '
        Me.moogbforward.AutoSize = True
        Me.moogbforward.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.moogbforward.Checked = True
        Me.moogbforward.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.moogbforward.Location = New System.Drawing.Point(129, 169)
        Me.moogbforward.Name = "moogbforward"
        Me.moogbforward.Size = New System.Drawing.Size(99, 17)
        Me.moogbforward.TabIndex = 0
        Me.moogbforward.TabStop = True
        Me.moogbforward.Text = "Forward Bobbin"
        Me.moogbforward.UseVisualStyleBackColor = False
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox9.Location = New System.Drawing.Point(308, 172)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(117, 36)
        Me.CheckBox9.TabIndex = 110
        Me.CheckBox9.Text = "Use Hardware " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Buffer"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'MoogBreverse
        '
        Me.MoogBreverse.AutoSize = True
        Me.MoogBreverse.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.MoogBreverse.Location = New System.Drawing.Point(129, 188)
        Me.MoogBreverse.Name = "MoogBreverse"
        Me.MoogBreverse.Size = New System.Drawing.Size(101, 17)
        Me.MoogBreverse.TabIndex = 1
        Me.MoogBreverse.Text = "Reverse Bobbin"
        Me.MoogBreverse.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(953, 34)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(82, 13)
        Me.Label10.TabIndex = 120
        Me.Label10.Text = "Speed Multiplier"
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox3.Location = New System.Drawing.Point(956, 53)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(68, 20)
        Me.TextBox3.TabIndex = 119
        Me.TextBox3.Text = "13.3333333328"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label27.Location = New System.Drawing.Point(1048, 193)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(77, 13)
        Me.Label27.TabIndex = 137
        Me.Label27.Text = "X-S Frequency"
        '
        'XssFreq
        '
        Me.XssFreq.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.XssFreq.Location = New System.Drawing.Point(1062, 213)
        Me.XssFreq.Name = "XssFreq"
        Me.XssFreq.Size = New System.Drawing.Size(60, 20)
        Me.XssFreq.TabIndex = 136
        Me.XssFreq.Text = "10000"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label28.Location = New System.Drawing.Point(1044, 348)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(74, 13)
        Me.Label28.TabIndex = 139
        Me.Label28.Text = "SS Frequency"
        '
        'YssFreq
        '
        Me.YssFreq.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.YssFreq.Location = New System.Drawing.Point(1045, 369)
        Me.YssFreq.Name = "YssFreq"
        Me.YssFreq.Size = New System.Drawing.Size(60, 20)
        Me.YssFreq.TabIndex = 138
        Me.YssFreq.Text = "10000"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label30.Location = New System.Drawing.Point(1044, 46)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(78, 13)
        Me.Label30.TabIndex = 143
        Me.Label30.Text = "Databits Binary"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label31.Location = New System.Drawing.Point(1044, 84)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(87, 13)
        Me.Label31.TabIndex = 144
        Me.Label31.Text = "Databits Decimal"
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.White
        Me.Button5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button5.Location = New System.Drawing.Point(1045, 295)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(89, 29)
        Me.Button5.TabIndex = 145
        Me.Button5.Text = "Just Calculate"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(1101, 146)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(100, 13)
        Me.Label12.TabIndex = 149
        Me.Label12.Text = "max pulses for ramp"
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox5.Location = New System.Drawing.Point(1104, 161)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(60, 20)
        Me.TextBox5.TabIndex = 148
        Me.TextBox5.Text = "4000"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(1008, 529)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(65, 20)
        Me.TextBox6.TabIndex = 150
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(1009, 561)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(68, 20)
        Me.TextBox7.TabIndex = 151
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(962, 589)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(66, 20)
        Me.TextBox8.TabIndex = 152
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(1094, 529)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(54, 20)
        Me.TextBox4.TabIndex = 153
        '
        'f1
        '
        Me.f1.Location = New System.Drawing.Point(1223, 338)
        Me.f1.Name = "f1"
        Me.f1.Size = New System.Drawing.Size(68, 20)
        Me.f1.TabIndex = 154
        Me.f1.Text = "783.9908719635   "
        '
        'f2
        '
        Me.f2.Location = New System.Drawing.Point(1223, 366)
        Me.f2.Name = "f2"
        Me.f2.Size = New System.Drawing.Size(68, 20)
        Me.f2.TabIndex = 155
        Me.f2.Text = "880.0000000000   "
        '
        'f3
        '
        Me.f3.Location = New System.Drawing.Point(1223, 392)
        Me.f3.Name = "f3"
        Me.f3.Size = New System.Drawing.Size(68, 20)
        Me.f3.TabIndex = 156
        Me.f3.Text = "698.4564628660"
        '
        'f4
        '
        Me.f4.Location = New System.Drawing.Point(1223, 418)
        Me.f4.Name = "f4"
        Me.f4.Size = New System.Drawing.Size(68, 20)
        Me.f4.TabIndex = 157
        Me.f4.Text = "349.2282314330"
        '
        'f5
        '
        Me.f5.Location = New System.Drawing.Point(1223, 444)
        Me.f5.Name = "f5"
        Me.f5.Size = New System.Drawing.Size(68, 20)
        Me.f5.TabIndex = 158
        Me.f5.Text = "523.2511306012   "
        '
        'stepsrev
        '
        Me.stepsrev.Location = New System.Drawing.Point(934, 130)
        Me.stepsrev.Name = "stepsrev"
        Me.stepsrev.Size = New System.Drawing.Size(70, 20)
        Me.stepsrev.TabIndex = 159
        Me.stepsrev.Text = "800"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(1010, 133)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(67, 13)
        Me.Label19.TabIndex = 160
        Me.Label19.Text = "Steps perrev"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Location = New System.Drawing.Point(922, 163)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(53, 13)
        Me.Label37.TabIndex = 162
        Me.Label37.Text = "Steps mm"
        '
        'stepmm
        '
        Me.stepmm.Location = New System.Drawing.Point(981, 159)
        Me.stepmm.Name = "stepmm"
        Me.stepmm.Size = New System.Drawing.Size(70, 20)
        Me.stepmm.TabIndex = 161
        Me.stepmm.Text = "0.0125"
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.DimGray
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.Label24)
        Me.TabPage1.Controls.Add(Me.GroupBox13)
        Me.TabPage1.Controls.Add(Me.GBWireSize1)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.ForeColor = System.Drawing.Color.Black
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(889, 529)
        Me.TabPage1.TabIndex = 2
        Me.TabPage1.Text = "Automated Guitar Pickup Winding"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.White
        Me.GroupBox4.Controls.Add(Me.zerowindingsonstart)
        Me.GroupBox4.Controls.Add(Me.zerofeederonstart)
        Me.GroupBox4.Controls.Add(Me.returntozero)
        Me.GroupBox4.Controls.Add(Me.Button6)
        Me.GroupBox4.Controls.Add(Me.Button4)
        Me.GroupBox4.Controls.Add(Me.Fpos)
        Me.GroupBox4.Controls.Add(Me.Label34)
        Me.GroupBox4.Controls.Add(Me.GBRPM)
        Me.GroupBox4.Controls.Add(Me.Label33)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.oklabel)
        Me.GroupBox4.Controls.Add(Me.GBwindscomplete)
        Me.GroupBox4.Controls.Add(Me.gbw)
        Me.GroupBox4.Location = New System.Drawing.Point(587, 363)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(287, 153)
        Me.GroupBox4.TabIndex = 167
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Status"
        '
        'zerowindingsonstart
        '
        Me.zerowindingsonstart.AutoSize = True
        Me.zerowindingsonstart.Checked = True
        Me.zerowindingsonstart.CheckState = System.Windows.Forms.CheckState.Checked
        Me.zerowindingsonstart.Location = New System.Drawing.Point(6, 111)
        Me.zerowindingsonstart.Name = "zerowindingsonstart"
        Me.zerowindingsonstart.Size = New System.Drawing.Size(135, 17)
        Me.zerowindingsonstart.TabIndex = 166
        Me.zerowindingsonstart.Text = "Zero Windings on Start"
        Me.zerowindingsonstart.UseVisualStyleBackColor = True
        '
        'zerofeederonstart
        '
        Me.zerofeederonstart.AutoSize = True
        Me.zerofeederonstart.Location = New System.Drawing.Point(6, 130)
        Me.zerofeederonstart.Name = "zerofeederonstart"
        Me.zerofeederonstart.Size = New System.Drawing.Size(124, 17)
        Me.zerofeederonstart.TabIndex = 165
        Me.zerofeederonstart.Text = "Zero Feeder on Start"
        Me.zerofeederonstart.UseVisualStyleBackColor = True
        '
        'returntozero
        '
        Me.returntozero.AutoSize = True
        Me.returntozero.Location = New System.Drawing.Point(140, 130)
        Me.returntozero.Name = "returntozero"
        Me.returntozero.Size = New System.Drawing.Size(140, 17)
        Me.returntozero.TabIndex = 164
        Me.returntozero.Text = "Return to Zero on Finish"
        Me.returntozero.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button6.Location = New System.Drawing.Point(193, 99)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(78, 22)
        Me.Button6.TabIndex = 163
        Me.Button6.Text = "Goto Zero"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button4.Location = New System.Drawing.Point(193, 73)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(78, 22)
        Me.Button4.TabIndex = 162
        Me.Button4.Text = "Reset"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Fpos
        '
        Me.Fpos.AutoSize = True
        Me.Fpos.BackColor = System.Drawing.Color.Black
        Me.Fpos.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fpos.ForeColor = System.Drawing.Color.Lime
        Me.Fpos.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Fpos.Location = New System.Drawing.Point(155, 32)
        Me.Fpos.Name = "Fpos"
        Me.Fpos.Size = New System.Drawing.Size(119, 31)
        Me.Fpos.TabIndex = 157
        Me.Fpos.Text = "00.0000"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.White
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(149, 12)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(120, 20)
        Me.Label34.TabIndex = 158
        Me.Label34.Text = "Feeder Position"
        '
        'GBRPM
        '
        Me.GBRPM.AutoSize = True
        Me.GBRPM.BackColor = System.Drawing.Color.Black
        Me.GBRPM.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBRPM.ForeColor = System.Drawing.Color.Lime
        Me.GBRPM.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GBRPM.Location = New System.Drawing.Point(59, 75)
        Me.GBRPM.Name = "GBRPM"
        Me.GBRPM.Size = New System.Drawing.Size(78, 31)
        Me.GBRPM.TabIndex = 120
        Me.GBRPM.Text = "0000"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.White
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(9, 83)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(44, 20)
        Me.Label33.TabIndex = 121
        Me.Label33.Text = "RPM"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(143, 79)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(34, 13)
        Me.Label9.TabIndex = 110
        Me.Label9.Text = "Reply"
        '
        'oklabel
        '
        Me.oklabel.AutoSize = True
        Me.oklabel.ForeColor = System.Drawing.Color.Red
        Me.oklabel.Location = New System.Drawing.Point(150, 94)
        Me.oklabel.Name = "oklabel"
        Me.oklabel.Size = New System.Drawing.Size(13, 13)
        Me.oklabel.TabIndex = 105
        Me.oklabel.Text = "--"
        '
        'GBwindscomplete
        '
        Me.GBwindscomplete.AutoSize = True
        Me.GBwindscomplete.BackColor = System.Drawing.Color.Black
        Me.GBwindscomplete.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBwindscomplete.ForeColor = System.Drawing.Color.Lime
        Me.GBwindscomplete.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GBwindscomplete.Location = New System.Drawing.Point(11, 32)
        Me.GBwindscomplete.Name = "GBwindscomplete"
        Me.GBwindscomplete.Size = New System.Drawing.Size(126, 31)
        Me.GBwindscomplete.TabIndex = 118
        Me.GBwindscomplete.Text = "0000000"
        '
        'gbw
        '
        Me.gbw.AutoSize = True
        Me.gbw.BackColor = System.Drawing.Color.White
        Me.gbw.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbw.Location = New System.Drawing.Point(4, 12)
        Me.gbw.Name = "gbw"
        Me.gbw.Size = New System.Drawing.Size(134, 20)
        Me.gbw.TabIndex = 119
        Me.gbw.Text = "Winds Completed"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.Label52)
        Me.GroupBox3.Controls.Add(Me.converttomm)
        Me.GroupBox3.Controls.Add(Me.converttoawg)
        Me.GroupBox3.Controls.Add(Me.awgin)
        Me.GroupBox3.Controls.Add(Me.Label51)
        Me.GroupBox3.Controls.Add(Me.windsperlayerori)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.resistance)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Controls.Add(Me.ptype)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.BLength)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.width)
        Me.GroupBox3.Controls.Add(Me.Bwire)
        Me.GroupBox3.Controls.Add(Me.GBBobbinHeight)
        Me.GroupBox3.Controls.Add(Me.Label40)
        Me.GroupBox3.Controls.Add(Me.GBTotalWinds)
        Me.GroupBox3.Controls.Add(Me.Label41)
        Me.GroupBox3.Controls.Add(Me.PictureBox4)
        Me.GroupBox3.Location = New System.Drawing.Point(9, 11)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(565, 344)
        Me.GroupBox3.TabIndex = 166
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Pickup Dimensions"
        '
        'converttomm
        '
        Me.converttomm.Location = New System.Drawing.Point(446, 313)
        Me.converttomm.Name = "converttomm"
        Me.converttomm.Size = New System.Drawing.Size(103, 22)
        Me.converttomm.TabIndex = 180
        Me.converttomm.Text = "Convert awg>mm"
        Me.converttomm.UseVisualStyleBackColor = True
        '
        'converttoawg
        '
        Me.converttoawg.Location = New System.Drawing.Point(129, 276)
        Me.converttoawg.Name = "converttoawg"
        Me.converttoawg.Size = New System.Drawing.Size(103, 22)
        Me.converttoawg.TabIndex = 179
        Me.converttoawg.Text = "Convert mm>awg"
        Me.converttoawg.UseVisualStyleBackColor = True
        Me.converttoawg.Visible = False
        '
        'awgin
        '
        Me.awgin.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.awgin.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.awgin.Location = New System.Drawing.Point(453, 273)
        Me.awgin.Name = "awgin"
        Me.awgin.Size = New System.Drawing.Size(66, 26)
        Me.awgin.TabIndex = 178
        Me.awgin.Text = "0"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(525, 279)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(33, 16)
        Me.Label51.TabIndex = 177
        Me.Label51.Text = "awg"
        '
        'windsperlayerori
        '
        Me.windsperlayerori.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.windsperlayerori.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.windsperlayerori.Location = New System.Drawing.Point(17, 218)
        Me.windsperlayerori.Name = "windsperlayerori"
        Me.windsperlayerori.Size = New System.Drawing.Size(35, 26)
        Me.windsperlayerori.TabIndex = 173
        Me.windsperlayerori.Text = "157"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(1, 183)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(75, 32)
        Me.Label26.TabIndex = 172
        Me.Label26.Text = "Winds " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Per Layer"
        '
        'resistance
        '
        Me.resistance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.resistance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.resistance.Location = New System.Drawing.Point(499, 133)
        Me.resistance.Name = "resistance"
        Me.resistance.Size = New System.Drawing.Size(52, 26)
        Me.resistance.TabIndex = 171
        Me.resistance.Text = "5.7K"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(382, 139)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(111, 16)
        Me.Label25.TabIndex = 170
        Me.Label25.Text = "DC Resistance"
        '
        'ptype
        '
        Me.ptype.AutoSize = True
        Me.ptype.BackColor = System.Drawing.Color.Maroon
        Me.ptype.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ptype.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.ptype.Location = New System.Drawing.Point(108, 315)
        Me.ptype.Name = "ptype"
        Me.ptype.Size = New System.Drawing.Size(19, 20)
        Me.ptype.TabIndex = 169
        Me.ptype.Text = "--"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(8, 315)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(102, 20)
        Me.Label23.TabIndex = 168
        Me.Label23.Text = "Pickup Name"
        '
        'BLength
        '
        Me.BLength.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BLength.Location = New System.Drawing.Point(209, 114)
        Me.BLength.Name = "BLength"
        Me.BLength.Size = New System.Drawing.Size(46, 26)
        Me.BLength.TabIndex = 166
        Me.BLength.Text = "10.0"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(261, 120)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(29, 15)
        Me.Label22.TabIndex = 167
        Me.Label22.Text = "mm"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(479, 79)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(30, 16)
        Me.Label8.TabIndex = 165
        Me.Label8.Text = "mm"
        '
        'width
        '
        Me.width.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.width.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.width.Location = New System.Drawing.Point(439, 73)
        Me.width.Name = "width"
        Me.width.Size = New System.Drawing.Size(34, 26)
        Me.width.TabIndex = 164
        Me.width.Text = "6.0"
        '
        'Bwire
        '
        Me.Bwire.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bwire.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bwire.Location = New System.Drawing.Point(453, 241)
        Me.Bwire.Name = "Bwire"
        Me.Bwire.Size = New System.Drawing.Size(66, 26)
        Me.Bwire.TabIndex = 163
        Me.Bwire.Text = "0.0635"
        '
        'GBBobbinHeight
        '
        Me.GBBobbinHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GBBobbinHeight.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBBobbinHeight.Location = New System.Drawing.Point(4, 111)
        Me.GBBobbinHeight.Name = "GBBobbinHeight"
        Me.GBBobbinHeight.Size = New System.Drawing.Size(46, 26)
        Me.GBBobbinHeight.TabIndex = 5
        Me.GBBobbinHeight.Text = "10.0"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(522, 247)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(30, 16)
        Me.Label40.TabIndex = 128
        Me.Label40.Text = "mm"
        '
        'GBTotalWinds
        '
        Me.GBTotalWinds.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GBTotalWinds.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBTotalWinds.Location = New System.Drawing.Point(464, 180)
        Me.GBTotalWinds.Name = "GBTotalWinds"
        Me.GBTotalWinds.Size = New System.Drawing.Size(66, 26)
        Me.GBTotalWinds.TabIndex = 3
        Me.GBTotalWinds.Text = "400"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(56, 117)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(29, 15)
        Me.Label41.TabIndex = 129
        Me.Label41.Text = "mm"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.coildim1
        Me.PictureBox4.InitialImage = My.Resources.Resources.coildim1
        Me.PictureBox4.Location = New System.Drawing.Point(55, 17)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(504, 292)
        Me.PictureBox4.TabIndex = 133
        Me.PictureBox4.TabStop = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.White
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(587, 241)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(149, 20)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "Closest Pitch to use"
        '
        'GroupBox13
        '
        Me.GroupBox13.BackColor = System.Drawing.Color.White
        Me.GroupBox13.Controls.Add(Me.LinkLabel1)
        Me.GroupBox13.Controls.Add(Me.PictureBox1)
        Me.GroupBox13.Controls.Add(Me.Button21)
        Me.GroupBox13.Controls.Add(Me.Label11)
        Me.GroupBox13.Controls.Add(Me.Label5)
        Me.GroupBox13.Controls.Add(Me.Button3)
        Me.GroupBox13.Controls.Add(Me.Button12)
        Me.GroupBox13.Controls.Add(Me.TextBox9)
        Me.GroupBox13.Controls.Add(Me.Button25)
        Me.GroupBox13.Controls.Add(Me.TextBox40)
        Me.GroupBox13.Controls.Add(Me.TextBox10)
        Me.GroupBox13.Controls.Add(Me.Label20)
        Me.GroupBox13.Controls.Add(Me.Label115)
        Me.GroupBox13.Controls.Add(Me.Button24)
        Me.GroupBox13.Controls.Add(Me.TextBox39)
        Me.GroupBox13.Controls.Add(Me.Label116)
        Me.GroupBox13.Controls.Add(Me.Button19)
        Me.GroupBox13.Controls.Add(Me.play)
        Me.GroupBox13.ForeColor = System.Drawing.Color.Black
        Me.GroupBox13.Location = New System.Drawing.Point(9, 363)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(565, 153)
        Me.GroupBox13.TabIndex = 19
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Controls"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(404, 82)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(145, 18)
        Me.LinkLabel1.TabIndex = 163
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "http://www.coilworks.example"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.CyvaLorlimited_logoS
        Me.PictureBox1.InitialImage = My.Resources.Resources.CyvaLorlimited_logoS
        Me.PictureBox1.Location = New System.Drawing.Point(400, 103)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(160, 39)
        Me.PictureBox1.TabIndex = 162
        Me.PictureBox1.TabStop = False
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.LawnGreen
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button21.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button21.ForeColor = System.Drawing.Color.Black
        Me.Button21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button21.Location = New System.Drawing.Point(21, 18)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(108, 45)
        Me.Button21.TabIndex = 39
        Me.Button21.Text = "Start"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(245, 127)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(133, 13)
        Me.Label11.TabIndex = 112
        Me.Label11.Text = "------------------------------------------"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(35, 119)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(63, 13)
        Me.Label5.TabIndex = 76
        Me.Label5.Text = "Jog Buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.Control
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button3.Location = New System.Drawing.Point(148, 120)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(90, 23)
        Me.Button3.TabIndex = 111
        Me.Button3.Text = "Firmware"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.OrangeRed
        Me.Button12.Enabled = False
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Button12.ForeColor = System.Drawing.Color.White
        Me.Button12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button12.Location = New System.Drawing.Point(169, 18)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(108, 45)
        Me.Button12.TabIndex = 40
        Me.Button12.Text = "STOP"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(520, 40)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(32, 20)
        Me.TextBox9.TabIndex = 161
        Me.TextBox9.Text = "500"
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.SystemColors.Control
        Me.Button25.BackgroundImage = My.Resources.Resources.rightarrow
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button25.Font = New System.Drawing.Font("Wingdings 3", 21.75!, System.Drawing.FontStyle.Bold)
        Me.Button25.ForeColor = System.Drawing.Color.Black
        Me.Button25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button25.Location = New System.Drawing.Point(68, 71)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(45, 43)
        Me.Button25.TabIndex = 75
        Me.Button25.UseVisualStyleBackColor = False
        '
        'TextBox40
        '
        Me.TextBox40.BackColor = System.Drawing.Color.Red
        Me.TextBox40.Location = New System.Drawing.Point(293, 84)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(64, 20)
        Me.TextBox40.TabIndex = 91
        Me.TextBox40.Text = "Un-Plugged"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(520, 17)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(31, 20)
        Me.TextBox10.TabIndex = 160
        Me.TextBox10.Text = "1"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.White
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(285, 71)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(86, 13)
        Me.Label20.TabIndex = 156
        Me.Label20.Text = "Hardware Status"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.BackColor = System.Drawing.Color.White
        Me.Label115.ForeColor = System.Drawing.Color.Black
        Me.Label115.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label115.Location = New System.Drawing.Point(126, 80)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(60, 26)
        Me.Label115.TabIndex = 73
        Me.Label115.Text = "Jog Travel " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "per click"
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.SystemColors.Control
        Me.Button24.BackgroundImage = My.Resources.Resources.leftarrow
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button24.Font = New System.Drawing.Font("Wingdings 3", 21.75!, System.Drawing.FontStyle.Bold)
        Me.Button24.ForeColor = System.Drawing.Color.Black
        Me.Button24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button24.Location = New System.Drawing.Point(17, 71)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(45, 43)
        Me.Button24.TabIndex = 74
        Me.Button24.UseVisualStyleBackColor = False
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(192, 82)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(30, 20)
        Me.TextBox39.TabIndex = 71
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.BackColor = System.Drawing.Color.White
        Me.Label116.ForeColor = System.Drawing.Color.Black
        Me.Label116.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label116.Location = New System.Drawing.Point(224, 84)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(23, 13)
        Me.Label116.TabIndex = 72
        Me.Label116.Text = "mm"
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Button19.Enabled = False
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Button19.ForeColor = System.Drawing.Color.Black
        Me.Button19.Image = My.Resources.Resources.pause
        Me.Button19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button19.Location = New System.Drawing.Point(317, 18)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(108, 45)
        Me.Button19.TabIndex = 42
        Me.Button19.UseVisualStyleBackColor = False
        '
        'play
        '
        Me.play.Image = CType(resources.GetObject("play.Image"), System.Drawing.Image)
        Me.play.Location = New System.Drawing.Point(471, 18)
        Me.play.Name = "play"
        Me.play.Size = New System.Drawing.Size(43, 42)
        Me.play.TabIndex = 159
        Me.play.Text = "Play"
        Me.play.UseVisualStyleBackColor = True
        '
        'GBWireSize1
        '
        Me.GBWireSize1.AutoSize = True
        Me.GBWireSize1.BackColor = System.Drawing.Color.Blue
        Me.GBWireSize1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GBWireSize1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GBWireSize1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBWireSize1.ForeColor = System.Drawing.Color.White
        Me.GBWireSize1.Location = New System.Drawing.Point(736, 241)
        Me.GBWireSize1.Name = "GBWireSize1"
        Me.GBWireSize1.Size = New System.Drawing.Size(60, 22)
        Me.GBWireSize1.TabIndex = 132
        Me.GBWireSize1.Text = "0.0250"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.calculatedlayers)
        Me.GroupBox2.Controls.Add(Me.Label53)
        Me.GroupBox2.Controls.Add(Me.rampeachlayer)
        Me.GroupBox2.Controls.Add(Me.pauseatendofeachlayer)
        Me.GroupBox2.Controls.Add(Me.PictureBox2)
        Me.GroupBox2.Controls.Add(Me.Button29)
        Me.GroupBox2.Controls.Add(Me.restrictspeed)
        Me.GroupBox2.Controls.Add(Me.restrictwiremax)
        Me.GroupBox2.Controls.Add(Me.notes)
        Me.GroupBox2.Controls.Add(Me.Button13)
        Me.GroupBox2.Controls.Add(Me.GroupBox7)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Button23)
        Me.GroupBox2.Controls.Add(Me.calcwidth)
        Me.GroupBox2.Controls.Add(Me.Button7)
        Me.GroupBox2.Controls.Add(Me.Button11)
        Me.GroupBox2.Controls.Add(Me.Button9)
        Me.GroupBox2.Controls.Add(Me.Label36)
        Me.GroupBox2.Controls.Add(Me.GBWindsPerLayer)
        Me.GroupBox2.Controls.Add(Me.ComboBox1)
        Me.GroupBox2.Controls.Add(Me.SpeedGB)
        Me.GroupBox2.Controls.Add(Me.GroupBox28)
        Me.GroupBox2.Controls.Add(Me.GroupBox31)
        Me.GroupBox2.Controls.Add(Me.Label38)
        Me.GroupBox2.Controls.Add(Me.Label39)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Black
        Me.GroupBox2.Location = New System.Drawing.Point(587, 11)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(287, 344)
        Me.GroupBox2.TabIndex = 162
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Load/Save Pickup"
        '
        'calculatedlayers
        '
        Me.calculatedlayers.AutoSize = True
        Me.calculatedlayers.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.calculatedlayers.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calculatedlayers.Location = New System.Drawing.Point(178, 293)
        Me.calculatedlayers.Name = "calculatedlayers"
        Me.calculatedlayers.Size = New System.Drawing.Size(28, 15)
        Me.calculatedlayers.TabIndex = 173
        Me.calculatedlayers.Text = "200"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(7, 293)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(104, 15)
        Me.Label53.TabIndex = 172
        Me.Label53.Text = "Calculated Layers"
        '
        'rampeachlayer
        '
        Me.rampeachlayer.AutoSize = True
        Me.rampeachlayer.Location = New System.Drawing.Point(175, 319)
        Me.rampeachlayer.Name = "rampeachlayer"
        Me.rampeachlayer.Size = New System.Drawing.Size(106, 17)
        Me.rampeachlayer.TabIndex = 176
        Me.rampeachlayer.Text = "Ramp each layer"
        Me.rampeachlayer.UseVisualStyleBackColor = True
        '
        'pauseatendofeachlayer
        '
        Me.pauseatendofeachlayer.AutoSize = True
        Me.pauseatendofeachlayer.Location = New System.Drawing.Point(10, 319)
        Me.pauseatendofeachlayer.Name = "pauseatendofeachlayer"
        Me.pauseatendofeachlayer.Size = New System.Drawing.Size(153, 17)
        Me.pauseatendofeachlayer.TabIndex = 175
        Me.pauseatendofeachlayer.Text = "Pause at end of each layer"
        Me.pauseatendofeachlayer.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.padlock1
        Me.PictureBox2.Location = New System.Drawing.Point(225, 187)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox2.TabIndex = 171
        Me.PictureBox2.TabStop = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.SystemColors.Control
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.Location = New System.Drawing.Point(212, 226)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(31, 28)
        Me.Button29.TabIndex = 131
        Me.Button29.Text = "-"
        Me.Button29.UseVisualStyleBackColor = False
        '
        'restrictspeed
        '
        Me.restrictspeed.AutoSize = True
        Me.restrictspeed.Checked = True
        Me.restrictspeed.CheckState = System.Windows.Forms.CheckState.Checked
        Me.restrictspeed.Enabled = False
        Me.restrictspeed.Location = New System.Drawing.Point(119, 189)
        Me.restrictspeed.Name = "restrictspeed"
        Me.restrictspeed.Size = New System.Drawing.Size(96, 17)
        Me.restrictspeed.TabIndex = 166
        Me.restrictspeed.Text = "Restrict Speed"
        Me.restrictspeed.UseVisualStyleBackColor = True
        '
        'restrictwiremax
        '
        Me.restrictwiremax.AutoSize = True
        Me.restrictwiremax.Checked = True
        Me.restrictwiremax.CheckState = System.Windows.Forms.CheckState.Checked
        Me.restrictwiremax.Enabled = False
        Me.restrictwiremax.Location = New System.Drawing.Point(119, 205)
        Me.restrictwiremax.Name = "restrictwiremax"
        Me.restrictwiremax.Size = New System.Drawing.Size(110, 17)
        Me.restrictwiremax.TabIndex = 170
        Me.restrictwiremax.Text = "Restrict Wire Max"
        Me.restrictwiremax.UseVisualStyleBackColor = True
        '
        'notes
        '
        Me.notes.BackColor = System.Drawing.Color.LemonChiffon
        Me.notes.Location = New System.Drawing.Point(8, 72)
        Me.notes.Multiline = True
        Me.notes.Name = "notes"
        Me.notes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.notes.Size = New System.Drawing.Size(272, 39)
        Me.notes.TabIndex = 169
        Me.notes.Text = "Enter any notes in this box and click Save." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This will save as a note against the selected" & _
    " bobbin."
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button13.Location = New System.Drawing.Point(227, 43)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(55, 22)
        Me.Button13.TabIndex = 168
        Me.Button13.Text = "Backup"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.White
        Me.GroupBox7.Controls.Add(Me.Label29)
        Me.GroupBox7.Controls.Add(Me.CheckBox1)
        Me.GroupBox7.Controls.Add(Me.increments)
        Me.GroupBox7.Controls.Add(Me.ramppause)
        Me.GroupBox7.Controls.Add(Me.Label21)
        Me.GroupBox7.ForeColor = System.Drawing.Color.Black
        Me.GroupBox7.Location = New System.Drawing.Point(189, 112)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(82, 74)
        Me.GroupBox7.TabIndex = 167
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Ramping"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.White
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label29.Location = New System.Drawing.Point(5, 54)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(34, 13)
        Me.Label29.TabIndex = 142
        Me.Label29.Text = "Steps"
        Me.Label29.Visible = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.White
        Me.CheckBox1.Location = New System.Drawing.Point(5, 15)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(71, 17)
        Me.CheckBox1.TabIndex = 157
        Me.CheckBox1.Text = "OverRide"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'increments
        '
        Me.increments.BackColor = System.Drawing.Color.White
        Me.increments.Enabled = False
        Me.increments.Location = New System.Drawing.Point(45, 51)
        Me.increments.Name = "increments"
        Me.increments.Size = New System.Drawing.Size(31, 20)
        Me.increments.TabIndex = 141
        Me.increments.Text = "50"
        Me.increments.Visible = False
        '
        'ramppause
        '
        Me.ramppause.BackColor = System.Drawing.Color.White
        Me.ramppause.Enabled = False
        Me.ramppause.Location = New System.Drawing.Point(45, 33)
        Me.ramppause.Name = "ramppause"
        Me.ramppause.Size = New System.Drawing.Size(31, 20)
        Me.ramppause.TabIndex = 153
        Me.ramppause.Text = "10"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.White
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label21.Location = New System.Drawing.Point(3, 36)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(37, 13)
        Me.Label21.TabIndex = 154
        Me.Label21.Text = "Pause"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(7, 258)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(157, 15)
        Me.Label13.TabIndex = 164
        Me.Label13.Text = "Calculated Winds Per Layer"
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.SystemColors.Control
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button23.Location = New System.Drawing.Point(249, 226)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(31, 28)
        Me.Button23.TabIndex = 130
        Me.Button23.Text = "+"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'calcwidth
        '
        Me.calcwidth.AutoSize = True
        Me.calcwidth.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.calcwidth.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calcwidth.Location = New System.Drawing.Point(178, 276)
        Me.calcwidth.Name = "calcwidth"
        Me.calcwidth.Size = New System.Drawing.Size(28, 15)
        Me.calcwidth.TabIndex = 165
        Me.calcwidth.Text = "200"
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button7.Location = New System.Drawing.Point(124, 43)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(98, 22)
        Me.Button7.TabIndex = 163
        Me.Button7.Text = "Populate Default"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button11.Location = New System.Drawing.Point(64, 43)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(55, 22)
        Me.Button11.TabIndex = 162
        Me.Button11.Text = "Remove"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button9.Location = New System.Drawing.Point(4, 43)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(55, 22)
        Me.Button9.TabIndex = 161
        Me.Button9.Text = "Save"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(7, 276)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(135, 15)
        Me.Label36.TabIndex = 123
        Me.Label36.Text = "Calculated Actual Width"
        '
        'GBWindsPerLayer
        '
        Me.GBWindsPerLayer.AutoSize = True
        Me.GBWindsPerLayer.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GBWindsPerLayer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBWindsPerLayer.Location = New System.Drawing.Point(178, 258)
        Me.GBWindsPerLayer.Name = "GBWindsPerLayer"
        Me.GBWindsPerLayer.Size = New System.Drawing.Size(28, 15)
        Me.GBWindsPerLayer.TabIndex = 124
        Me.GBWindsPerLayer.Text = "200"
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.PeachPuff
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(9, 18)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(272, 21)
        Me.ComboBox1.TabIndex = 0
        '
        'SpeedGB
        '
        Me.SpeedGB.BackColor = System.Drawing.Color.PaleGreen
        Me.SpeedGB.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpeedGB.Location = New System.Drawing.Point(61, 193)
        Me.SpeedGB.Name = "SpeedGB"
        Me.SpeedGB.Size = New System.Drawing.Size(52, 26)
        Me.SpeedGB.TabIndex = 126
        Me.SpeedGB.Text = "500"
        '
        'GroupBox28
        '
        Me.GroupBox28.BackColor = System.Drawing.Color.White
        Me.GroupBox28.Controls.Add(Me.RadioButton5)
        Me.GroupBox28.Controls.Add(Me.WireRight)
        Me.GroupBox28.ForeColor = System.Drawing.Color.Black
        Me.GroupBox28.Location = New System.Drawing.Point(13, 112)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(82, 74)
        Me.GroupBox28.TabIndex = 34
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "Wire Direction"
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton5.Location = New System.Drawing.Point(6, 48)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(43, 17)
        Me.RadioButton5.TabIndex = 1
        Me.RadioButton5.Text = "Left"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'WireRight
        '
        Me.WireRight.AutoSize = True
        Me.WireRight.Checked = True
        Me.WireRight.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.WireRight.Location = New System.Drawing.Point(6, 29)
        Me.WireRight.Name = "WireRight"
        Me.WireRight.Size = New System.Drawing.Size(50, 17)
        Me.WireRight.TabIndex = 0
        Me.WireRight.TabStop = True
        Me.WireRight.Text = "Right"
        Me.WireRight.UseVisualStyleBackColor = True
        '
        'GroupBox31
        '
        Me.GroupBox31.BackColor = System.Drawing.Color.White
        Me.GroupBox31.Controls.Add(Me.DIRCCW)
        Me.GroupBox31.Controls.Add(Me.DIRCW)
        Me.GroupBox31.ForeColor = System.Drawing.Color.Black
        Me.GroupBox31.Location = New System.Drawing.Point(101, 112)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(82, 74)
        Me.GroupBox31.TabIndex = 31
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "Bobbin Direction"
        '
        'DIRCCW
        '
        Me.DIRCCW.AutoSize = True
        Me.DIRCCW.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.DIRCCW.Location = New System.Drawing.Point(6, 48)
        Me.DIRCCW.Name = "DIRCCW"
        Me.DIRCCW.Size = New System.Drawing.Size(65, 17)
        Me.DIRCCW.TabIndex = 1
        Me.DIRCCW.Text = "Reverse"
        Me.DIRCCW.UseVisualStyleBackColor = True
        '
        'DIRCW
        '
        Me.DIRCW.AutoSize = True
        Me.DIRCW.Checked = True
        Me.DIRCW.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.DIRCW.Location = New System.Drawing.Point(6, 29)
        Me.DIRCW.Name = "DIRCW"
        Me.DIRCW.Size = New System.Drawing.Size(63, 17)
        Me.DIRCW.TabIndex = 0
        Me.DIRCW.TabStop = True
        Me.DIRCW.Text = "Forward"
        Me.DIRCW.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(4, 189)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(56, 40)
        Me.Label38.TabIndex = 125
        Me.Label38.Text = "Speed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "RPM"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(96, 228)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(23, 20)
        Me.Label39.TabIndex = 127
        Me.Label39.Text = "%"
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage1)
        Me.TabControl2.Controls.Add(Me.TabPage2)
        Me.TabControl2.Location = New System.Drawing.Point(12, 12)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(897, 555)
        Me.TabControl2.TabIndex = 74
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.DimGray
        Me.TabPage2.Controls.Add(Me.GroupBox5)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(889, 529)
        Me.TabPage2.TabIndex = 3
        Me.TabPage2.Text = "Manual Winding Mode"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.White
        Me.GroupBox5.Controls.Add(Me.GroupBox6)
        Me.GroupBox5.Controls.Add(Me.Label42)
        Me.GroupBox5.Controls.Add(Me.ComboBox2)
        Me.GroupBox5.Controls.Add(Me.Label35)
        Me.GroupBox5.Controls.Add(Me.Label32)
        Me.GroupBox5.Controls.Add(Me.ManualTargetWinds)
        Me.GroupBox5.Controls.Add(Me.Button14)
        Me.GroupBox5.Controls.Add(Me.Button8)
        Me.GroupBox5.Controls.Add(Me.Label44)
        Me.GroupBox5.Controls.Add(Me.ManualRPM)
        Me.GroupBox5.Controls.Add(Me.replyback)
        Me.GroupBox5.Controls.Add(Me.Label43)
        Me.GroupBox5.Controls.Add(Me.TextBox11)
        Me.GroupBox5.Controls.Add(Me.Label46)
        Me.GroupBox5.Controls.Add(Me.Manualwindscompleted)
        Me.GroupBox5.Controls.Add(Me.Label48)
        Me.GroupBox5.Location = New System.Drawing.Point(9, 11)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(874, 479)
        Me.GroupBox5.TabIndex = 168
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Manual Control"
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.White
        Me.GroupBox6.Controls.Add(Me.RadioButton1)
        Me.GroupBox6.Controls.Add(Me.Manualforward)
        Me.GroupBox6.ForeColor = System.Drawing.Color.Black
        Me.GroupBox6.Location = New System.Drawing.Point(729, 365)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(92, 61)
        Me.GroupBox6.TabIndex = 175
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Bob Direction"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton1.Location = New System.Drawing.Point(6, 38)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(65, 17)
        Me.RadioButton1.TabIndex = 1
        Me.RadioButton1.Text = "Reverse"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Manualforward
        '
        Me.Manualforward.AutoSize = True
        Me.Manualforward.Checked = True
        Me.Manualforward.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Manualforward.Location = New System.Drawing.Point(6, 19)
        Me.Manualforward.Name = "Manualforward"
        Me.Manualforward.Size = New System.Drawing.Size(63, 17)
        Me.Manualforward.TabIndex = 0
        Me.Manualforward.TabStop = True
        Me.Manualforward.Text = "Forward"
        Me.Manualforward.UseVisualStyleBackColor = True
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.White
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(534, 295)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(232, 26)
        Me.Label42.TabIndex = 174
        Me.Label42.Text = "Choose Windings from Guitar Bobbin Database." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Or set manually in blue box below."
        '
        'ComboBox2
        '
        Me.ComboBox2.BackColor = System.Drawing.Color.PeachPuff
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(533, 327)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(249, 21)
        Me.ComboBox2.TabIndex = 173
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Red
        Me.Label35.Location = New System.Drawing.Point(38, 432)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(750, 20)
        Me.Label35.TabIndex = 172
        Me.Label35.Text = "Make sure the manual control dial is connected and turned fully to the left befor" & _
    "e Activating Manual Mode."
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(123, 368)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(386, 55)
        Me.Label32.TabIndex = 171
        Me.Label32.Text = "Target Windings:"
        '
        'ManualTargetWinds
        '
        Me.ManualTargetWinds.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ManualTargetWinds.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManualTargetWinds.Location = New System.Drawing.Point(533, 365)
        Me.ManualTargetWinds.Name = "ManualTargetWinds"
        Me.ManualTargetWinds.Size = New System.Drawing.Size(186, 62)
        Me.ManualTargetWinds.TabIndex = 170
        Me.ManualTargetWinds.Text = "0000"
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.OrangeRed
        Me.Button14.Enabled = False
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.Location = New System.Drawing.Point(82, 308)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(367, 40)
        Me.Button14.TabIndex = 169
        Me.Button14.Text = "De-Activate Manual Winding Mode"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.LawnGreen
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(82, 253)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(367, 40)
        Me.Button8.TabIndex = 168
        Me.Button8.Text = "Activate Manual Winding Mode"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.White
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(726, 256)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(34, 13)
        Me.Label44.TabIndex = 159
        Me.Label44.Text = "Reply"
        '
        'ManualRPM
        '
        Me.ManualRPM.AutoSize = True
        Me.ManualRPM.BackColor = System.Drawing.Color.Black
        Me.ManualRPM.Font = New System.Drawing.Font("Microsoft Sans Serif", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManualRPM.ForeColor = System.Drawing.Color.Lime
        Me.ManualRPM.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ManualRPM.Location = New System.Drawing.Point(538, 106)
        Me.ManualRPM.Name = "ManualRPM"
        Me.ManualRPM.Size = New System.Drawing.Size(261, 108)
        Me.ManualRPM.TabIndex = 120
        Me.ManualRPM.Text = "0000"
        '
        'replyback
        '
        Me.replyback.AutoSize = True
        Me.replyback.ForeColor = System.Drawing.Color.Red
        Me.replyback.Location = New System.Drawing.Point(766, 256)
        Me.replyback.Name = "replyback"
        Me.replyback.Size = New System.Drawing.Size(13, 13)
        Me.replyback.TabIndex = 164
        Me.replyback.Text = "--"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.White
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(597, 41)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(131, 55)
        Me.Label43.TabIndex = 121
        Me.Label43.Text = "RPM"
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.Color.Red
        Me.TextBox11.Location = New System.Drawing.Point(643, 253)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(64, 20)
        Me.TextBox11.TabIndex = 91
        Me.TextBox11.Text = "Un-Plugged"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.White
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(553, 256)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(86, 13)
        Me.Label46.TabIndex = 156
        Me.Label46.Text = "Hardware Status"
        '
        'Manualwindscompleted
        '
        Me.Manualwindscompleted.AutoSize = True
        Me.Manualwindscompleted.BackColor = System.Drawing.Color.Black
        Me.Manualwindscompleted.Font = New System.Drawing.Font("Microsoft Sans Serif", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Manualwindscompleted.ForeColor = System.Drawing.Color.Lime
        Me.Manualwindscompleted.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Manualwindscompleted.Location = New System.Drawing.Point(50, 106)
        Me.Manualwindscompleted.Name = "Manualwindscompleted"
        Me.Manualwindscompleted.Size = New System.Drawing.Size(423, 108)
        Me.Manualwindscompleted.TabIndex = 118
        Me.Manualwindscompleted.Text = "0000000"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.White
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(58, 41)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(403, 55)
        Me.Label48.TabIndex = 119
        Me.Label48.Text = "Winds Completed"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(941, 532)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(47, 13)
        Me.Label6.TabIndex = 165
        Me.Label6.Text = "revpules"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(937, 568)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(60, 13)
        Me.Label7.TabIndex = 166
        Me.Label7.Text = "total pulses"
        '
        'xddscalc
        '
        Me.xddscalc.Location = New System.Drawing.Point(942, 253)
        Me.xddscalc.Name = "xddscalc"
        Me.xddscalc.Size = New System.Drawing.Size(75, 20)
        Me.xddscalc.TabIndex = 167
        '
        'yddscalc
        '
        Me.yddscalc.Location = New System.Drawing.Point(950, 412)
        Me.yddscalc.Name = "yddscalc"
        Me.yddscalc.Size = New System.Drawing.Size(61, 20)
        Me.yddscalc.TabIndex = 168
        '
        'XssFreqRAW
        '
        Me.XssFreqRAW.Location = New System.Drawing.Point(1051, 253)
        Me.XssFreqRAW.Name = "XssFreqRAW"
        Me.XssFreqRAW.Size = New System.Drawing.Size(75, 20)
        Me.XssFreqRAW.TabIndex = 169
        '
        'YssFreqRAW
        '
        Me.YssFreqRAW.Location = New System.Drawing.Point(1059, 411)
        Me.YssFreqRAW.Name = "YssFreqRAW"
        Me.YssFreqRAW.Size = New System.Drawing.Size(75, 20)
        Me.YssFreqRAW.TabIndex = 170
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label45.Location = New System.Drawing.Point(941, 237)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(103, 13)
        Me.Label45.TabIndex = 171
        Me.Label45.Text = "X Speed RAW DDS"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label47.Location = New System.Drawing.Point(1050, 237)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(103, 13)
        Me.Label47.TabIndex = 172
        Me.Label47.Text = "X-S Freq RAW DDS"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label49.Location = New System.Drawing.Point(1059, 395)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(103, 13)
        Me.Label49.TabIndex = 174
        Me.Label49.Text = "X-S Freq RAW DDS"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label50.Location = New System.Drawing.Point(950, 395)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(103, 13)
        Me.Label50.TabIndex = 173
        Me.Label50.Text = "X Speed RAW DDS"
        '
        'f5RAW
        '
        Me.f5RAW.Location = New System.Drawing.Point(1297, 444)
        Me.f5RAW.Name = "f5RAW"
        Me.f5RAW.Size = New System.Drawing.Size(68, 20)
        Me.f5RAW.TabIndex = 179
        Me.f5RAW.Text = "523.2511306012   "
        '
        'f4RAW
        '
        Me.f4RAW.Location = New System.Drawing.Point(1297, 418)
        Me.f4RAW.Name = "f4RAW"
        Me.f4RAW.Size = New System.Drawing.Size(68, 20)
        Me.f4RAW.TabIndex = 178
        Me.f4RAW.Text = "349.2282314330"
        '
        'f3RAW
        '
        Me.f3RAW.Location = New System.Drawing.Point(1297, 392)
        Me.f3RAW.Name = "f3RAW"
        Me.f3RAW.Size = New System.Drawing.Size(68, 20)
        Me.f3RAW.TabIndex = 177
        Me.f3RAW.Text = "698.4564628660"
        '
        'f2RAW
        '
        Me.f2RAW.Location = New System.Drawing.Point(1297, 366)
        Me.f2RAW.Name = "f2RAW"
        Me.f2RAW.Size = New System.Drawing.Size(68, 20)
        Me.f2RAW.TabIndex = 176
        Me.f2RAW.Text = "880.0000000000   "
        '
        'f1RAW
        '
        Me.f1RAW.Location = New System.Drawing.Point(1297, 338)
        Me.f1RAW.Name = "f1RAW"
        Me.f1RAW.Size = New System.Drawing.Size(68, 20)
        Me.f1RAW.TabIndex = 175
        Me.f1RAW.Text = "783.9908719635   "
        '
        'counttest
        '
        Me.counttest.Location = New System.Drawing.Point(924, 490)
        Me.counttest.Name = "counttest"
        Me.counttest.Size = New System.Drawing.Size(57, 20)
        Me.counttest.TabIndex = 180
        Me.counttest.Text = "0"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(1011, 492)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(66, 20)
        Me.TextBox12.TabIndex = 181
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.LightCyan
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(291, 279)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(156, 16)
        Me.Label52.TabIndex = 181
        Me.Label52.Text = "Closest awg value to mm"
        '
        'frmUSB
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DimGray
        Me.ClientSize = New System.Drawing.Size(916, 576)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.counttest)
        Me.Controls.Add(Me.f5RAW)
        Me.Controls.Add(Me.f4RAW)
        Me.Controls.Add(Me.f3RAW)
        Me.Controls.Add(Me.f2RAW)
        Me.Controls.Add(Me.f1RAW)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.YssFreqRAW)
        Me.Controls.Add(Me.XssFreqRAW)
        Me.Controls.Add(Me.yddscalc)
        Me.Controls.Add(Me.xddscalc)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.stepmm)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.stepsrev)
        Me.Controls.Add(Me.f5)
        Me.Controls.Add(Me.f4)
        Me.Controls.Add(Me.f3)
        Me.Controls.Add(Me.f2)
        Me.Controls.Add(Me.f1)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.CheckBox8)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TabControl2)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.X_Speed)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.YssFreq)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.XssFreq)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.GroupBox26)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.basespeed)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.datacalc)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.ypulses)
        Me.Controls.Add(Me.Y_speed)
        Me.Controls.Add(Me.xpulses)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "frmUSB"
        Me.Text = "Example Works Mini Coil Winder V1.4 2014"
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox26 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents PauseCo As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Y_speed As System.Windows.Forms.TextBox
    Friend WithEvents X_Speed As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents wiresizein As System.Windows.Forms.TextBox
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents speedplus As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents speedbox As System.Windows.Forms.TextBox
    Friend WithEvents Wcompleted As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents ADSTART As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents speedminus As System.Windows.Forms.Button
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents commandcount As System.Windows.Forms.Label
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents degreebox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents moogbforward As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents MoogBreverse As System.Windows.Forms.RadioButton
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents XssFreq As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents YssFreq As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents f1 As System.Windows.Forms.TextBox
    Friend WithEvents f2 As System.Windows.Forms.TextBox
    Friend WithEvents f3 As System.Windows.Forms.TextBox
    Friend WithEvents f4 As System.Windows.Forms.TextBox
    Friend WithEvents f5 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents oklabel As System.Windows.Forms.Label
    Friend WithEvents gbw As System.Windows.Forms.Label
    Friend WithEvents converttomm As System.Windows.Forms.Button
    Friend WithEvents converttoawg As System.Windows.Forms.Button
    Friend WithEvents awgin As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents resistance As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents ptype As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents BLength As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents width As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents notes As System.Windows.Forms.TextBox
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox28 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox31 As System.Windows.Forms.GroupBox
    Friend WithEvents DIRCCW As System.Windows.Forms.RadioButton
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Manualforward As System.Windows.Forms.RadioButton
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents ManualTargetWinds As System.Windows.Forms.TextBox
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents ManualRPM As System.Windows.Forms.Label
    Friend WithEvents replyback As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Manualwindscompleted As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents xddscalc As System.Windows.Forms.TextBox
    Friend WithEvents yddscalc As System.Windows.Forms.TextBox
    Friend WithEvents XssFreqRAW As System.Windows.Forms.TextBox
    Friend WithEvents YssFreqRAW As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents f5RAW As System.Windows.Forms.TextBox
    Friend WithEvents f4RAW As System.Windows.Forms.TextBox
    Friend WithEvents f3RAW As System.Windows.Forms.TextBox
    Friend WithEvents f2RAW As System.Windows.Forms.TextBox
    Friend WithEvents f1RAW As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
End Class

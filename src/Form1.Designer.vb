Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.tbControlMain = New System.Windows.Forms.TabControl()
        Me.tabPageReadme = New System.Windows.Forms.TabPage()
        Me.tbSystemString = New System.Windows.Forms.TextBox()
        Me.lbSystemString = New System.Windows.Forms.Label()
        Me.tbReadme = New System.Windows.Forms.TextBox()
        Me.tabPageStatic = New System.Windows.Forms.TabPage()
        Me.lbHardStatUpdates = New System.Windows.Forms.Label()
        Me.lbStaticUpdates = New System.Windows.Forms.Label()
        Me.lbHardStat24 = New System.Windows.Forms.Label()
        Me.lbHardStat23 = New System.Windows.Forms.Label()
        Me.lbHardStat22 = New System.Windows.Forms.Label()
        Me.lbHardStat21 = New System.Windows.Forms.Label()
        Me.lbHardStat20 = New System.Windows.Forms.Label()
        Me.lbHardStat19 = New System.Windows.Forms.Label()
        Me.lbHardStat18 = New System.Windows.Forms.Label()
        Me.lbHardStat17 = New System.Windows.Forms.Label()
        Me.lbStaticT24 = New System.Windows.Forms.Label()
        Me.lbStaticT23 = New System.Windows.Forms.Label()
        Me.lbStaticT22 = New System.Windows.Forms.Label()
        Me.lbStaticT21 = New System.Windows.Forms.Label()
        Me.lbStaticT20 = New System.Windows.Forms.Label()
        Me.lbStaticT19 = New System.Windows.Forms.Label()
        Me.lbStaticT18 = New System.Windows.Forms.Label()
        Me.lbStaticT17 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lbHardStat16 = New System.Windows.Forms.Label()
        Me.lbHardStat15 = New System.Windows.Forms.Label()
        Me.lbHardStat14 = New System.Windows.Forms.Label()
        Me.lbHardStat13 = New System.Windows.Forms.Label()
        Me.lbHardStat12 = New System.Windows.Forms.Label()
        Me.lbHardStat11 = New System.Windows.Forms.Label()
        Me.lbHardStat10 = New System.Windows.Forms.Label()
        Me.lbHardStat9 = New System.Windows.Forms.Label()
        Me.lbStaticT16 = New System.Windows.Forms.Label()
        Me.lbStaticT15 = New System.Windows.Forms.Label()
        Me.lbStaticT14 = New System.Windows.Forms.Label()
        Me.lbStaticT13 = New System.Windows.Forms.Label()
        Me.lbStaticT12 = New System.Windows.Forms.Label()
        Me.lbStaticT11 = New System.Windows.Forms.Label()
        Me.lbStaticT10 = New System.Windows.Forms.Label()
        Me.lbStaticT9 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lbHardStat8 = New System.Windows.Forms.Label()
        Me.lbHardStat7 = New System.Windows.Forms.Label()
        Me.lbHardStat6 = New System.Windows.Forms.Label()
        Me.lbHardStat5 = New System.Windows.Forms.Label()
        Me.lbHardStat4 = New System.Windows.Forms.Label()
        Me.lbHardStat3 = New System.Windows.Forms.Label()
        Me.lbHardStat2 = New System.Windows.Forms.Label()
        Me.lbHardStat1 = New System.Windows.Forms.Label()
        Me.lbStaticT8 = New System.Windows.Forms.Label()
        Me.lbStaticT7 = New System.Windows.Forms.Label()
        Me.lbStaticT6 = New System.Windows.Forms.Label()
        Me.lbStaticT5 = New System.Windows.Forms.Label()
        Me.lbStaticT4 = New System.Windows.Forms.Label()
        Me.lbStaticT3 = New System.Windows.Forms.Label()
        Me.lbStaticT2 = New System.Windows.Forms.Label()
        Me.lbStaticT1 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tabPageBitIO = New System.Windows.Forms.TabPage()
        Me.lbBitIOUpdates = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.cbOutput128 = New System.Windows.Forms.CheckBox()
        Me.cbOutput127 = New System.Windows.Forms.CheckBox()
        Me.cbOutput126 = New System.Windows.Forms.CheckBox()
        Me.cbOutput125 = New System.Windows.Forms.CheckBox()
        Me.cbOutput124 = New System.Windows.Forms.CheckBox()
        Me.cbOutput123 = New System.Windows.Forms.CheckBox()
        Me.cbOutput122 = New System.Windows.Forms.CheckBox()
        Me.cbOutput121 = New System.Windows.Forms.CheckBox()
        Me.cbOutput120 = New System.Windows.Forms.CheckBox()
        Me.cbOutput119 = New System.Windows.Forms.CheckBox()
        Me.cbOutput118 = New System.Windows.Forms.CheckBox()
        Me.cbOutput117 = New System.Windows.Forms.CheckBox()
        Me.cbOutput116 = New System.Windows.Forms.CheckBox()
        Me.cbOutput115 = New System.Windows.Forms.CheckBox()
        Me.cbOutput114 = New System.Windows.Forms.CheckBox()
        Me.cbOutput113 = New System.Windows.Forms.CheckBox()
        Me.cbOutput112 = New System.Windows.Forms.CheckBox()
        Me.cbOutput111 = New System.Windows.Forms.CheckBox()
        Me.cbOutput110 = New System.Windows.Forms.CheckBox()
        Me.cbOutput109 = New System.Windows.Forms.CheckBox()
        Me.cbOutput108 = New System.Windows.Forms.CheckBox()
        Me.cbOutput107 = New System.Windows.Forms.CheckBox()
        Me.cbOutput106 = New System.Windows.Forms.CheckBox()
        Me.cbOutput105 = New System.Windows.Forms.CheckBox()
        Me.cbOutput104 = New System.Windows.Forms.CheckBox()
        Me.cbOutput103 = New System.Windows.Forms.CheckBox()
        Me.cbOutput102 = New System.Windows.Forms.CheckBox()
        Me.cbOutput101 = New System.Windows.Forms.CheckBox()
        Me.cbOutput100 = New System.Windows.Forms.CheckBox()
        Me.cbOutput99 = New System.Windows.Forms.CheckBox()
        Me.cbOutput98 = New System.Windows.Forms.CheckBox()
        Me.cbOutput97 = New System.Windows.Forms.CheckBox()
        Me.cbOutput96 = New System.Windows.Forms.CheckBox()
        Me.cbOutput95 = New System.Windows.Forms.CheckBox()
        Me.cbOutput94 = New System.Windows.Forms.CheckBox()
        Me.cbOutput93 = New System.Windows.Forms.CheckBox()
        Me.cbOutput92 = New System.Windows.Forms.CheckBox()
        Me.cbOutput91 = New System.Windows.Forms.CheckBox()
        Me.cbOutput90 = New System.Windows.Forms.CheckBox()
        Me.cbOutput89 = New System.Windows.Forms.CheckBox()
        Me.cbOutput88 = New System.Windows.Forms.CheckBox()
        Me.cbOutput87 = New System.Windows.Forms.CheckBox()
        Me.cbOutput86 = New System.Windows.Forms.CheckBox()
        Me.cbOutput85 = New System.Windows.Forms.CheckBox()
        Me.cbOutput84 = New System.Windows.Forms.CheckBox()
        Me.cbOutput83 = New System.Windows.Forms.CheckBox()
        Me.cbOutput82 = New System.Windows.Forms.CheckBox()
        Me.cbOutput81 = New System.Windows.Forms.CheckBox()
        Me.cbOutput80 = New System.Windows.Forms.CheckBox()
        Me.cbOutput79 = New System.Windows.Forms.CheckBox()
        Me.cbOutput78 = New System.Windows.Forms.CheckBox()
        Me.cbOutput77 = New System.Windows.Forms.CheckBox()
        Me.cbOutput76 = New System.Windows.Forms.CheckBox()
        Me.cbOutput75 = New System.Windows.Forms.CheckBox()
        Me.cbOutput74 = New System.Windows.Forms.CheckBox()
        Me.cbOutput73 = New System.Windows.Forms.CheckBox()
        Me.cbOutput72 = New System.Windows.Forms.CheckBox()
        Me.cbOutput71 = New System.Windows.Forms.CheckBox()
        Me.cbOutput70 = New System.Windows.Forms.CheckBox()
        Me.cbOutput69 = New System.Windows.Forms.CheckBox()
        Me.cbOutput68 = New System.Windows.Forms.CheckBox()
        Me.cbOutput67 = New System.Windows.Forms.CheckBox()
        Me.cbOutput66 = New System.Windows.Forms.CheckBox()
        Me.cbOutput65 = New System.Windows.Forms.CheckBox()
        Me.cbOutput64 = New System.Windows.Forms.CheckBox()
        Me.cbOutput63 = New System.Windows.Forms.CheckBox()
        Me.cbOutput62 = New System.Windows.Forms.CheckBox()
        Me.cbOutput61 = New System.Windows.Forms.CheckBox()
        Me.cbOutput60 = New System.Windows.Forms.CheckBox()
        Me.cbOutput59 = New System.Windows.Forms.CheckBox()
        Me.cbOutput58 = New System.Windows.Forms.CheckBox()
        Me.cbOutput57 = New System.Windows.Forms.CheckBox()
        Me.cbOutput56 = New System.Windows.Forms.CheckBox()
        Me.cbOutput55 = New System.Windows.Forms.CheckBox()
        Me.cbOutput54 = New System.Windows.Forms.CheckBox()
        Me.cbOutput53 = New System.Windows.Forms.CheckBox()
        Me.cbOutput52 = New System.Windows.Forms.CheckBox()
        Me.cbOutput51 = New System.Windows.Forms.CheckBox()
        Me.cbOutput50 = New System.Windows.Forms.CheckBox()
        Me.cbOutput49 = New System.Windows.Forms.CheckBox()
        Me.cbOutput48 = New System.Windows.Forms.CheckBox()
        Me.cbOutput47 = New System.Windows.Forms.CheckBox()
        Me.cbOutput46 = New System.Windows.Forms.CheckBox()
        Me.cbOutput45 = New System.Windows.Forms.CheckBox()
        Me.cbOutput44 = New System.Windows.Forms.CheckBox()
        Me.cbOutput43 = New System.Windows.Forms.CheckBox()
        Me.cbOutput42 = New System.Windows.Forms.CheckBox()
        Me.cbOutput41 = New System.Windows.Forms.CheckBox()
        Me.cbOutput40 = New System.Windows.Forms.CheckBox()
        Me.cbOutput39 = New System.Windows.Forms.CheckBox()
        Me.cbOutput38 = New System.Windows.Forms.CheckBox()
        Me.cbOutput37 = New System.Windows.Forms.CheckBox()
        Me.cbOutput36 = New System.Windows.Forms.CheckBox()
        Me.cbOutput35 = New System.Windows.Forms.CheckBox()
        Me.cbOutput34 = New System.Windows.Forms.CheckBox()
        Me.cbOutput33 = New System.Windows.Forms.CheckBox()
        Me.cbOutput32 = New System.Windows.Forms.CheckBox()
        Me.cbOutput31 = New System.Windows.Forms.CheckBox()
        Me.cbOutput30 = New System.Windows.Forms.CheckBox()
        Me.cbOutput29 = New System.Windows.Forms.CheckBox()
        Me.cbOutput28 = New System.Windows.Forms.CheckBox()
        Me.cbOutput27 = New System.Windows.Forms.CheckBox()
        Me.cbOutput26 = New System.Windows.Forms.CheckBox()
        Me.cbOutput25 = New System.Windows.Forms.CheckBox()
        Me.cbOutput24 = New System.Windows.Forms.CheckBox()
        Me.cbOutput23 = New System.Windows.Forms.CheckBox()
        Me.cbOutput22 = New System.Windows.Forms.CheckBox()
        Me.cbOutput21 = New System.Windows.Forms.CheckBox()
        Me.cbOutput20 = New System.Windows.Forms.CheckBox()
        Me.cbOutput19 = New System.Windows.Forms.CheckBox()
        Me.cbOutput18 = New System.Windows.Forms.CheckBox()
        Me.cbOutput17 = New System.Windows.Forms.CheckBox()
        Me.cbOutput16 = New System.Windows.Forms.CheckBox()
        Me.cbOutput15 = New System.Windows.Forms.CheckBox()
        Me.cbOutput14 = New System.Windows.Forms.CheckBox()
        Me.cbOutput13 = New System.Windows.Forms.CheckBox()
        Me.cbOutput12 = New System.Windows.Forms.CheckBox()
        Me.cbOutput11 = New System.Windows.Forms.CheckBox()
        Me.cbOutput10 = New System.Windows.Forms.CheckBox()
        Me.cbOutput9 = New System.Windows.Forms.CheckBox()
        Me.cbOutput8 = New System.Windows.Forms.CheckBox()
        Me.cbOutput7 = New System.Windows.Forms.CheckBox()
        Me.cbOutput6 = New System.Windows.Forms.CheckBox()
        Me.cbOutput5 = New System.Windows.Forms.CheckBox()
        Me.cbOutput4 = New System.Windows.Forms.CheckBox()
        Me.cbOutput3 = New System.Windows.Forms.CheckBox()
        Me.cbOutput2 = New System.Windows.Forms.CheckBox()
        Me.cbOutput1 = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.dataGridViewInputs = New System.Windows.Forms.DataGridView()
        Me.ColumnInputs1_16 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ColumnInputs17_32 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ColumnInputs33_48 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Column49_64 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Column65_80 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Column81_96 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Column97_112 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Column113_128 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.tabPageDynamic = New System.Windows.Forms.TabPage()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.btnDynValuesStore = New System.Windows.Forms.Button()
        Me.lbDynBytesReceived = New System.Windows.Forms.Label()
        Me.lbDynValuesReceived = New System.Windows.Forms.Label()
        Me.lbDynBytesPerChannelReceived = New System.Windows.Forms.Label()
        Me.lbDynValuesPerChannelReceived = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.cbDyn1BufferFull = New System.Windows.Forms.CheckBox()
        Me.cbDyn1ReadActive = New System.Windows.Forms.CheckBox()
        Me.cbDyn1ValueStored = New System.Windows.Forms.CheckBox()
        Me.cbDyn1WasActive = New System.Windows.Forms.CheckBox()
        Me.cbDyn1Active = New System.Windows.Forms.CheckBox()
        Me.cbDynTrg1EventOccured = New System.Windows.Forms.CheckBox()
        Me.cbDynTrg1WasActive = New System.Windows.Forms.CheckBox()
        Me.cbDynTrg1Active = New System.Windows.Forms.CheckBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.btnDynPosStart = New System.Windows.Forms.Button()
        Me.nuDynPosTriggerStop = New System.Windows.Forms.NumericUpDown()
        Me.nuDynPosTriggerDistance = New System.Windows.Forms.NumericUpDown()
        Me.nuDynPosTriggerStart = New System.Windows.Forms.NumericUpDown()
        Me.nudDynPosDivisor = New System.Windows.Forms.NumericUpDown()
        Me.cbDynPositionTrgChannel = New System.Windows.Forms.ComboBox()
        Me.nudDynPositionNValues = New System.Windows.Forms.NumericUpDown()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.btnDynTimeStart = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.rbDynTime10ms = New System.Windows.Forms.RadioButton()
        Me.rbDynTime1ms = New System.Windows.Forms.RadioButton()
        Me.rbDynTime100us = New System.Windows.Forms.RadioButton()
        Me.nudDynTimeNValues = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cbDynProbeUsedT32 = New System.Windows.Forms.CheckBox()
        Me.cbDynProbeUsedT31 = New System.Windows.Forms.CheckBox()
        Me.cbDynProbeUsedT30 = New System.Windows.Forms.CheckBox()
        Me.cbDynProbeUsedT29 = New System.Windows.Forms.CheckBox()
        Me.cbDynProbeUsedT28 = New System.Windows.Forms.CheckBox()
        Me.cbDynProbeUsedT27 = New System.Windows.Forms.CheckBox()
        Me.cbDynProbeUsedT26 = New System.Windows.Forms.CheckBox()
        Me.cbDynProbeUsedT25 = New System.Windows.Forms.CheckBox()
        Me.cbDynProbeUsedT24 = New System.Windows.Forms.CheckBox()
        Me.cbDynProbeUsedT23 = New System.Windows.Forms.CheckBox()
        Me.cbDynProbeUsedT22 = New System.Windows.Forms.CheckBox()
        Me.cbDynProbeUsedT21 = New System.Windows.Forms.CheckBox()
        Me.cbDynProbeUsedT20 = New System.Windows.Forms.CheckBox()
        Me.cbDynProbeUsedT19 = New System.Windows.Forms.CheckBox()
        Me.cbDynProbeUsedT18 = New System.Windows.Forms.CheckBox()
        Me.cbDynProbeUsedT17 = New System.Windows.Forms.CheckBox()
        Me.cbDynProbeUsedT16 = New System.Windows.Forms.CheckBox()
        Me.cbDynProbeUsedT15 = New System.Windows.Forms.CheckBox()
        Me.cbDynProbeUsedT14 = New System.Windows.Forms.CheckBox()
        Me.cbDynProbeUsedT13 = New System.Windows.Forms.CheckBox()
        Me.cbDynProbeUsedT12 = New System.Windows.Forms.CheckBox()
        Me.cbDynProbeUsedT11 = New System.Windows.Forms.CheckBox()
        Me.cbDynProbeUsedT10 = New System.Windows.Forms.CheckBox()
        Me.cbDynProbeUsedT9 = New System.Windows.Forms.CheckBox()
        Me.cbDynProbeUsedT8 = New System.Windows.Forms.CheckBox()
        Me.cbDynProbeUsedT7 = New System.Windows.Forms.CheckBox()
        Me.cbDynProbeUsedT6 = New System.Windows.Forms.CheckBox()
        Me.cbDynProbeUsedT5 = New System.Windows.Forms.CheckBox()
        Me.cbDynProbeUsedT4 = New System.Windows.Forms.CheckBox()
        Me.cbDynProbeUsedT3 = New System.Windows.Forms.CheckBox()
        Me.cbDynProbeUsedT2 = New System.Windows.Forms.CheckBox()
        Me.cbDynProbeUsedT1 = New System.Windows.Forms.CheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.statusStripMain = New System.Windows.Forms.StatusStrip()
        Me.toolStripStatusLabelConnection = New System.Windows.Forms.ToolStripStatusLabel()
        Me.btnConnect = New System.Windows.Forms.Button()
        Me.lbHistory = New System.Windows.Forms.ListBox()
        Me.tmrUpdateStatic = New System.Windows.Forms.Timer(Me.components)
        Me.tmrUpdateDynMeas = New System.Windows.Forms.Timer(Me.components)
        Me.tbControlMain.SuspendLayout()
        Me.tabPageReadme.SuspendLayout()
        Me.tabPageStatic.SuspendLayout()
        Me.tabPageBitIO.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.dataGridViewInputs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPageDynamic.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.nuDynPosTriggerStop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nuDynPosTriggerDistance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nuDynPosTriggerStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudDynPosDivisor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudDynPositionNValues, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.nudDynTimeNValues, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.statusStripMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'tbControlMain
        '
        Me.tbControlMain.Controls.Add(Me.tabPageReadme)
        Me.tbControlMain.Controls.Add(Me.tabPageStatic)
        Me.tbControlMain.Controls.Add(Me.tabPageBitIO)
        Me.tbControlMain.Controls.Add(Me.tabPageDynamic)
        Me.tbControlMain.Location = New System.Drawing.Point(4, 4)
        Me.tbControlMain.Name = "tbControlMain"
        Me.tbControlMain.SelectedIndex = 0
        Me.tbControlMain.Size = New System.Drawing.Size(873, 427)
        Me.tbControlMain.TabIndex = 0
        '
        'tabPageReadme
        '
        Me.tabPageReadme.Controls.Add(Me.tbSystemString)
        Me.tabPageReadme.Controls.Add(Me.lbSystemString)
        Me.tabPageReadme.Controls.Add(Me.tbReadme)
        Me.tabPageReadme.Location = New System.Drawing.Point(4, 22)
        Me.tabPageReadme.Name = "tabPageReadme"
        Me.tabPageReadme.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPageReadme.Size = New System.Drawing.Size(865, 401)
        Me.tabPageReadme.TabIndex = 0
        Me.tabPageReadme.Text = "Readme"
        Me.tabPageReadme.UseVisualStyleBackColor = True
        '
        'tbSystemString
        '
        Me.tbSystemString.Location = New System.Drawing.Point(160, 375)
        Me.tbSystemString.Name = "tbSystemString"
        Me.tbSystemString.Size = New System.Drawing.Size(699, 20)
        Me.tbSystemString.TabIndex = 2
        Me.tbSystemString.Visible = False
        '
        'lbSystemString
        '
        Me.lbSystemString.AutoSize = True
        Me.lbSystemString.Location = New System.Drawing.Point(80, 378)
        Me.lbSystemString.Name = "lbSystemString"
        Me.lbSystemString.Size = New System.Drawing.Size(74, 13)
        Me.lbSystemString.TabIndex = 1
        Me.lbSystemString.Text = "System String:"
        Me.lbSystemString.Visible = False
        '
        'tbReadme
        '
        Me.tbReadme.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbReadme.ForeColor = System.Drawing.Color.Crimson
        Me.tbReadme.Location = New System.Drawing.Point(6, 6)
        Me.tbReadme.Multiline = True
        Me.tbReadme.Name = "tbReadme"
        Me.tbReadme.Size = New System.Drawing.Size(853, 363)
        Me.tbReadme.TabIndex = 0
        '
        'tabPageStatic
        '
        Me.tabPageStatic.Controls.Add(Me.lbHardStatUpdates)
        Me.tabPageStatic.Controls.Add(Me.lbStaticUpdates)
        Me.tabPageStatic.Controls.Add(Me.lbHardStat24)
        Me.tabPageStatic.Controls.Add(Me.lbHardStat23)
        Me.tabPageStatic.Controls.Add(Me.lbHardStat22)
        Me.tabPageStatic.Controls.Add(Me.lbHardStat21)
        Me.tabPageStatic.Controls.Add(Me.lbHardStat20)
        Me.tabPageStatic.Controls.Add(Me.lbHardStat19)
        Me.tabPageStatic.Controls.Add(Me.lbHardStat18)
        Me.tabPageStatic.Controls.Add(Me.lbHardStat17)
        Me.tabPageStatic.Controls.Add(Me.lbStaticT24)
        Me.tabPageStatic.Controls.Add(Me.lbStaticT23)
        Me.tabPageStatic.Controls.Add(Me.lbStaticT22)
        Me.tabPageStatic.Controls.Add(Me.lbStaticT21)
        Me.tabPageStatic.Controls.Add(Me.lbStaticT20)
        Me.tabPageStatic.Controls.Add(Me.lbStaticT19)
        Me.tabPageStatic.Controls.Add(Me.lbStaticT18)
        Me.tabPageStatic.Controls.Add(Me.lbStaticT17)
        Me.tabPageStatic.Controls.Add(Me.Label49)
        Me.tabPageStatic.Controls.Add(Me.Label50)
        Me.tabPageStatic.Controls.Add(Me.Label51)
        Me.tabPageStatic.Controls.Add(Me.Label52)
        Me.tabPageStatic.Controls.Add(Me.Label53)
        Me.tabPageStatic.Controls.Add(Me.Label54)
        Me.tabPageStatic.Controls.Add(Me.Label55)
        Me.tabPageStatic.Controls.Add(Me.Label56)
        Me.tabPageStatic.Controls.Add(Me.GroupBox2)
        Me.tabPageStatic.Controls.Add(Me.lbHardStat16)
        Me.tabPageStatic.Controls.Add(Me.lbHardStat15)
        Me.tabPageStatic.Controls.Add(Me.lbHardStat14)
        Me.tabPageStatic.Controls.Add(Me.lbHardStat13)
        Me.tabPageStatic.Controls.Add(Me.lbHardStat12)
        Me.tabPageStatic.Controls.Add(Me.lbHardStat11)
        Me.tabPageStatic.Controls.Add(Me.lbHardStat10)
        Me.tabPageStatic.Controls.Add(Me.lbHardStat9)
        Me.tabPageStatic.Controls.Add(Me.lbStaticT16)
        Me.tabPageStatic.Controls.Add(Me.lbStaticT15)
        Me.tabPageStatic.Controls.Add(Me.lbStaticT14)
        Me.tabPageStatic.Controls.Add(Me.lbStaticT13)
        Me.tabPageStatic.Controls.Add(Me.lbStaticT12)
        Me.tabPageStatic.Controls.Add(Me.lbStaticT11)
        Me.tabPageStatic.Controls.Add(Me.lbStaticT10)
        Me.tabPageStatic.Controls.Add(Me.lbStaticT9)
        Me.tabPageStatic.Controls.Add(Me.Label25)
        Me.tabPageStatic.Controls.Add(Me.Label26)
        Me.tabPageStatic.Controls.Add(Me.Label27)
        Me.tabPageStatic.Controls.Add(Me.Label28)
        Me.tabPageStatic.Controls.Add(Me.Label29)
        Me.tabPageStatic.Controls.Add(Me.Label30)
        Me.tabPageStatic.Controls.Add(Me.Label31)
        Me.tabPageStatic.Controls.Add(Me.Label32)
        Me.tabPageStatic.Controls.Add(Me.GroupBox1)
        Me.tabPageStatic.Controls.Add(Me.lbHardStat8)
        Me.tabPageStatic.Controls.Add(Me.lbHardStat7)
        Me.tabPageStatic.Controls.Add(Me.lbHardStat6)
        Me.tabPageStatic.Controls.Add(Me.lbHardStat5)
        Me.tabPageStatic.Controls.Add(Me.lbHardStat4)
        Me.tabPageStatic.Controls.Add(Me.lbHardStat3)
        Me.tabPageStatic.Controls.Add(Me.lbHardStat2)
        Me.tabPageStatic.Controls.Add(Me.lbHardStat1)
        Me.tabPageStatic.Controls.Add(Me.lbStaticT8)
        Me.tabPageStatic.Controls.Add(Me.lbStaticT7)
        Me.tabPageStatic.Controls.Add(Me.lbStaticT6)
        Me.tabPageStatic.Controls.Add(Me.lbStaticT5)
        Me.tabPageStatic.Controls.Add(Me.lbStaticT4)
        Me.tabPageStatic.Controls.Add(Me.lbStaticT3)
        Me.tabPageStatic.Controls.Add(Me.lbStaticT2)
        Me.tabPageStatic.Controls.Add(Me.lbStaticT1)
        Me.tabPageStatic.Controls.Add(Me.Label8)
        Me.tabPageStatic.Controls.Add(Me.Label7)
        Me.tabPageStatic.Controls.Add(Me.Label6)
        Me.tabPageStatic.Controls.Add(Me.Label5)
        Me.tabPageStatic.Controls.Add(Me.Label4)
        Me.tabPageStatic.Controls.Add(Me.Label3)
        Me.tabPageStatic.Controls.Add(Me.Label2)
        Me.tabPageStatic.Controls.Add(Me.Label1)
        Me.tabPageStatic.Location = New System.Drawing.Point(4, 22)
        Me.tabPageStatic.Name = "tabPageStatic"
        Me.tabPageStatic.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPageStatic.Size = New System.Drawing.Size(865, 401)
        Me.tabPageStatic.TabIndex = 1
        Me.tabPageStatic.Text = "Static Measurement"
        Me.tabPageStatic.UseVisualStyleBackColor = True
        '
        'lbHardStatUpdates
        '
        Me.lbHardStatUpdates.AutoSize = True
        Me.lbHardStatUpdates.Location = New System.Drawing.Point(407, 382)
        Me.lbHardStatUpdates.Name = "lbHardStatUpdates"
        Me.lbHardStatUpdates.Size = New System.Drawing.Size(56, 13)
        Me.lbHardStatUpdates.TabIndex = 76
        Me.lbHardStatUpdates.Text = "0 Updates"
        '
        'lbStaticUpdates
        '
        Me.lbStaticUpdates.AutoSize = True
        Me.lbStaticUpdates.Location = New System.Drawing.Point(9, 382)
        Me.lbStaticUpdates.Name = "lbStaticUpdates"
        Me.lbStaticUpdates.Size = New System.Drawing.Size(56, 13)
        Me.lbStaticUpdates.TabIndex = 75
        Me.lbStaticUpdates.Text = "0 Updates"
        '
        'lbHardStat24
        '
        Me.lbHardStat24.AutoSize = True
        Me.lbHardStat24.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbHardStat24.Location = New System.Drawing.Point(805, 337)
        Me.lbHardStat24.Name = "lbHardStat24"
        Me.lbHardStat24.Size = New System.Drawing.Size(25, 17)
        Me.lbHardStat24.TabIndex = 74
        Me.lbHardStat24.Text = "nA"
        '
        'lbHardStat23
        '
        Me.lbHardStat23.AutoSize = True
        Me.lbHardStat23.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbHardStat23.Location = New System.Drawing.Point(805, 290)
        Me.lbHardStat23.Name = "lbHardStat23"
        Me.lbHardStat23.Size = New System.Drawing.Size(25, 17)
        Me.lbHardStat23.TabIndex = 73
        Me.lbHardStat23.Text = "nA"
        '
        'lbHardStat22
        '
        Me.lbHardStat22.AutoSize = True
        Me.lbHardStat22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbHardStat22.Location = New System.Drawing.Point(805, 243)
        Me.lbHardStat22.Name = "lbHardStat22"
        Me.lbHardStat22.Size = New System.Drawing.Size(25, 17)
        Me.lbHardStat22.TabIndex = 72
        Me.lbHardStat22.Text = "nA"
        '
        'lbHardStat21
        '
        Me.lbHardStat21.AutoSize = True
        Me.lbHardStat21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbHardStat21.Location = New System.Drawing.Point(805, 196)
        Me.lbHardStat21.Name = "lbHardStat21"
        Me.lbHardStat21.Size = New System.Drawing.Size(25, 17)
        Me.lbHardStat21.TabIndex = 71
        Me.lbHardStat21.Text = "nA"
        '
        'lbHardStat20
        '
        Me.lbHardStat20.AutoSize = True
        Me.lbHardStat20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbHardStat20.Location = New System.Drawing.Point(805, 149)
        Me.lbHardStat20.Name = "lbHardStat20"
        Me.lbHardStat20.Size = New System.Drawing.Size(25, 17)
        Me.lbHardStat20.TabIndex = 70
        Me.lbHardStat20.Text = "nA"
        '
        'lbHardStat19
        '
        Me.lbHardStat19.AutoSize = True
        Me.lbHardStat19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbHardStat19.Location = New System.Drawing.Point(805, 102)
        Me.lbHardStat19.Name = "lbHardStat19"
        Me.lbHardStat19.Size = New System.Drawing.Size(25, 17)
        Me.lbHardStat19.TabIndex = 69
        Me.lbHardStat19.Text = "nA"
        '
        'lbHardStat18
        '
        Me.lbHardStat18.AutoSize = True
        Me.lbHardStat18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbHardStat18.Location = New System.Drawing.Point(805, 55)
        Me.lbHardStat18.Name = "lbHardStat18"
        Me.lbHardStat18.Size = New System.Drawing.Size(25, 17)
        Me.lbHardStat18.TabIndex = 68
        Me.lbHardStat18.Text = "nA"
        '
        'lbHardStat17
        '
        Me.lbHardStat17.AutoSize = True
        Me.lbHardStat17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbHardStat17.Location = New System.Drawing.Point(805, 8)
        Me.lbHardStat17.Name = "lbHardStat17"
        Me.lbHardStat17.Size = New System.Drawing.Size(25, 17)
        Me.lbHardStat17.TabIndex = 67
        Me.lbHardStat17.Text = "nA"
        '
        'lbStaticT24
        '
        Me.lbStaticT24.AutoSize = True
        Me.lbStaticT24.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbStaticT24.Location = New System.Drawing.Point(641, 337)
        Me.lbStaticT24.Name = "lbStaticT24"
        Me.lbStaticT24.Size = New System.Drawing.Size(25, 17)
        Me.lbStaticT24.TabIndex = 66
        Me.lbStaticT24.Text = "nA"
        '
        'lbStaticT23
        '
        Me.lbStaticT23.AutoSize = True
        Me.lbStaticT23.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbStaticT23.Location = New System.Drawing.Point(641, 290)
        Me.lbStaticT23.Name = "lbStaticT23"
        Me.lbStaticT23.Size = New System.Drawing.Size(25, 17)
        Me.lbStaticT23.TabIndex = 65
        Me.lbStaticT23.Text = "nA"
        '
        'lbStaticT22
        '
        Me.lbStaticT22.AutoSize = True
        Me.lbStaticT22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbStaticT22.Location = New System.Drawing.Point(641, 243)
        Me.lbStaticT22.Name = "lbStaticT22"
        Me.lbStaticT22.Size = New System.Drawing.Size(25, 17)
        Me.lbStaticT22.TabIndex = 64
        Me.lbStaticT22.Text = "nA"
        '
        'lbStaticT21
        '
        Me.lbStaticT21.AutoSize = True
        Me.lbStaticT21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbStaticT21.Location = New System.Drawing.Point(641, 196)
        Me.lbStaticT21.Name = "lbStaticT21"
        Me.lbStaticT21.Size = New System.Drawing.Size(25, 17)
        Me.lbStaticT21.TabIndex = 63
        Me.lbStaticT21.Text = "nA"
        '
        'lbStaticT20
        '
        Me.lbStaticT20.AutoSize = True
        Me.lbStaticT20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbStaticT20.Location = New System.Drawing.Point(641, 149)
        Me.lbStaticT20.Name = "lbStaticT20"
        Me.lbStaticT20.Size = New System.Drawing.Size(25, 17)
        Me.lbStaticT20.TabIndex = 62
        Me.lbStaticT20.Text = "nA"
        '
        'lbStaticT19
        '
        Me.lbStaticT19.AutoSize = True
        Me.lbStaticT19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbStaticT19.Location = New System.Drawing.Point(641, 102)
        Me.lbStaticT19.Name = "lbStaticT19"
        Me.lbStaticT19.Size = New System.Drawing.Size(25, 17)
        Me.lbStaticT19.TabIndex = 61
        Me.lbStaticT19.Text = "nA"
        '
        'lbStaticT18
        '
        Me.lbStaticT18.AutoSize = True
        Me.lbStaticT18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbStaticT18.Location = New System.Drawing.Point(641, 55)
        Me.lbStaticT18.Name = "lbStaticT18"
        Me.lbStaticT18.Size = New System.Drawing.Size(25, 17)
        Me.lbStaticT18.TabIndex = 60
        Me.lbStaticT18.Text = "nA"
        '
        'lbStaticT17
        '
        Me.lbStaticT17.AutoSize = True
        Me.lbStaticT17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbStaticT17.Location = New System.Drawing.Point(641, 8)
        Me.lbStaticT17.Name = "lbStaticT17"
        Me.lbStaticT17.Size = New System.Drawing.Size(25, 17)
        Me.lbStaticT17.TabIndex = 59
        Me.lbStaticT17.Text = "nA"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(590, 337)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(33, 17)
        Me.Label49.TabIndex = 58
        Me.Label49.Text = "T24"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(590, 290)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(33, 17)
        Me.Label50.TabIndex = 57
        Me.Label50.Text = "T23"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(590, 243)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(33, 17)
        Me.Label51.TabIndex = 56
        Me.Label51.Text = "T22"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(590, 196)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(33, 17)
        Me.Label52.TabIndex = 55
        Me.Label52.Text = "T21"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(590, 149)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(33, 17)
        Me.Label53.TabIndex = 54
        Me.Label53.Text = "T20"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(590, 102)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(33, 17)
        Me.Label54.TabIndex = 53
        Me.Label54.Text = "T19"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(590, 55)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(33, 17)
        Me.Label55.TabIndex = 52
        Me.Label55.Text = "T18"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(590, 8)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(33, 17)
        Me.Label56.TabIndex = 51
        Me.Label56.Text = "T17"
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(570, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(10, 359)
        Me.GroupBox2.TabIndex = 27
        Me.GroupBox2.TabStop = False
        '
        'lbHardStat16
        '
        Me.lbHardStat16.AutoSize = True
        Me.lbHardStat16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbHardStat16.Location = New System.Drawing.Point(509, 337)
        Me.lbHardStat16.Name = "lbHardStat16"
        Me.lbHardStat16.Size = New System.Drawing.Size(25, 17)
        Me.lbHardStat16.TabIndex = 50
        Me.lbHardStat16.Text = "nA"
        '
        'lbHardStat15
        '
        Me.lbHardStat15.AutoSize = True
        Me.lbHardStat15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbHardStat15.Location = New System.Drawing.Point(509, 290)
        Me.lbHardStat15.Name = "lbHardStat15"
        Me.lbHardStat15.Size = New System.Drawing.Size(25, 17)
        Me.lbHardStat15.TabIndex = 49
        Me.lbHardStat15.Text = "nA"
        '
        'lbHardStat14
        '
        Me.lbHardStat14.AutoSize = True
        Me.lbHardStat14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbHardStat14.Location = New System.Drawing.Point(509, 243)
        Me.lbHardStat14.Name = "lbHardStat14"
        Me.lbHardStat14.Size = New System.Drawing.Size(25, 17)
        Me.lbHardStat14.TabIndex = 48
        Me.lbHardStat14.Text = "nA"
        '
        'lbHardStat13
        '
        Me.lbHardStat13.AutoSize = True
        Me.lbHardStat13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbHardStat13.Location = New System.Drawing.Point(509, 196)
        Me.lbHardStat13.Name = "lbHardStat13"
        Me.lbHardStat13.Size = New System.Drawing.Size(25, 17)
        Me.lbHardStat13.TabIndex = 47
        Me.lbHardStat13.Text = "nA"
        '
        'lbHardStat12
        '
        Me.lbHardStat12.AutoSize = True
        Me.lbHardStat12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbHardStat12.Location = New System.Drawing.Point(509, 149)
        Me.lbHardStat12.Name = "lbHardStat12"
        Me.lbHardStat12.Size = New System.Drawing.Size(25, 17)
        Me.lbHardStat12.TabIndex = 46
        Me.lbHardStat12.Text = "nA"
        '
        'lbHardStat11
        '
        Me.lbHardStat11.AutoSize = True
        Me.lbHardStat11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbHardStat11.Location = New System.Drawing.Point(509, 102)
        Me.lbHardStat11.Name = "lbHardStat11"
        Me.lbHardStat11.Size = New System.Drawing.Size(25, 17)
        Me.lbHardStat11.TabIndex = 45
        Me.lbHardStat11.Text = "nA"
        '
        'lbHardStat10
        '
        Me.lbHardStat10.AutoSize = True
        Me.lbHardStat10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbHardStat10.Location = New System.Drawing.Point(509, 55)
        Me.lbHardStat10.Name = "lbHardStat10"
        Me.lbHardStat10.Size = New System.Drawing.Size(25, 17)
        Me.lbHardStat10.TabIndex = 44
        Me.lbHardStat10.Text = "nA"
        '
        'lbHardStat9
        '
        Me.lbHardStat9.AutoSize = True
        Me.lbHardStat9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbHardStat9.Location = New System.Drawing.Point(509, 8)
        Me.lbHardStat9.Name = "lbHardStat9"
        Me.lbHardStat9.Size = New System.Drawing.Size(25, 17)
        Me.lbHardStat9.TabIndex = 43
        Me.lbHardStat9.Text = "nA"
        '
        'lbStaticT16
        '
        Me.lbStaticT16.AutoSize = True
        Me.lbStaticT16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbStaticT16.Location = New System.Drawing.Point(345, 337)
        Me.lbStaticT16.Name = "lbStaticT16"
        Me.lbStaticT16.Size = New System.Drawing.Size(25, 17)
        Me.lbStaticT16.TabIndex = 42
        Me.lbStaticT16.Text = "nA"
        '
        'lbStaticT15
        '
        Me.lbStaticT15.AutoSize = True
        Me.lbStaticT15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbStaticT15.Location = New System.Drawing.Point(345, 290)
        Me.lbStaticT15.Name = "lbStaticT15"
        Me.lbStaticT15.Size = New System.Drawing.Size(25, 17)
        Me.lbStaticT15.TabIndex = 41
        Me.lbStaticT15.Text = "nA"
        '
        'lbStaticT14
        '
        Me.lbStaticT14.AutoSize = True
        Me.lbStaticT14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbStaticT14.Location = New System.Drawing.Point(345, 243)
        Me.lbStaticT14.Name = "lbStaticT14"
        Me.lbStaticT14.Size = New System.Drawing.Size(25, 17)
        Me.lbStaticT14.TabIndex = 40
        Me.lbStaticT14.Text = "nA"
        '
        'lbStaticT13
        '
        Me.lbStaticT13.AutoSize = True
        Me.lbStaticT13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbStaticT13.Location = New System.Drawing.Point(345, 196)
        Me.lbStaticT13.Name = "lbStaticT13"
        Me.lbStaticT13.Size = New System.Drawing.Size(25, 17)
        Me.lbStaticT13.TabIndex = 39
        Me.lbStaticT13.Text = "nA"
        '
        'lbStaticT12
        '
        Me.lbStaticT12.AutoSize = True
        Me.lbStaticT12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbStaticT12.Location = New System.Drawing.Point(345, 149)
        Me.lbStaticT12.Name = "lbStaticT12"
        Me.lbStaticT12.Size = New System.Drawing.Size(25, 17)
        Me.lbStaticT12.TabIndex = 38
        Me.lbStaticT12.Text = "nA"
        '
        'lbStaticT11
        '
        Me.lbStaticT11.AutoSize = True
        Me.lbStaticT11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbStaticT11.Location = New System.Drawing.Point(345, 102)
        Me.lbStaticT11.Name = "lbStaticT11"
        Me.lbStaticT11.Size = New System.Drawing.Size(25, 17)
        Me.lbStaticT11.TabIndex = 37
        Me.lbStaticT11.Text = "nA"
        '
        'lbStaticT10
        '
        Me.lbStaticT10.AutoSize = True
        Me.lbStaticT10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbStaticT10.Location = New System.Drawing.Point(345, 55)
        Me.lbStaticT10.Name = "lbStaticT10"
        Me.lbStaticT10.Size = New System.Drawing.Size(25, 17)
        Me.lbStaticT10.TabIndex = 36
        Me.lbStaticT10.Text = "nA"
        '
        'lbStaticT9
        '
        Me.lbStaticT9.AutoSize = True
        Me.lbStaticT9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbStaticT9.Location = New System.Drawing.Point(345, 8)
        Me.lbStaticT9.Name = "lbStaticT9"
        Me.lbStaticT9.Size = New System.Drawing.Size(25, 17)
        Me.lbStaticT9.TabIndex = 35
        Me.lbStaticT9.Text = "nA"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(294, 337)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(33, 17)
        Me.Label25.TabIndex = 34
        Me.Label25.Text = "T16"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(294, 290)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(33, 17)
        Me.Label26.TabIndex = 33
        Me.Label26.Text = "T15"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(294, 243)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(33, 17)
        Me.Label27.TabIndex = 32
        Me.Label27.Text = "T14"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(294, 196)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(33, 17)
        Me.Label28.TabIndex = 31
        Me.Label28.Text = "T13"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(294, 149)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(33, 17)
        Me.Label29.TabIndex = 30
        Me.Label29.Text = "T12"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(294, 102)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(33, 17)
        Me.Label30.TabIndex = 29
        Me.Label30.Text = "T11"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(294, 55)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(33, 17)
        Me.Label31.TabIndex = 28
        Me.Label31.Text = "T10"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(294, 8)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(25, 17)
        Me.Label32.TabIndex = 27
        Me.Label32.Text = "T9"
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(278, 1)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(10, 359)
        Me.GroupBox1.TabIndex = 26
        Me.GroupBox1.TabStop = False
        '
        'lbHardStat8
        '
        Me.lbHardStat8.AutoSize = True
        Me.lbHardStat8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbHardStat8.Location = New System.Drawing.Point(221, 337)
        Me.lbHardStat8.Name = "lbHardStat8"
        Me.lbHardStat8.Size = New System.Drawing.Size(25, 17)
        Me.lbHardStat8.TabIndex = 25
        Me.lbHardStat8.Text = "nA"
        '
        'lbHardStat7
        '
        Me.lbHardStat7.AutoSize = True
        Me.lbHardStat7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbHardStat7.Location = New System.Drawing.Point(221, 290)
        Me.lbHardStat7.Name = "lbHardStat7"
        Me.lbHardStat7.Size = New System.Drawing.Size(25, 17)
        Me.lbHardStat7.TabIndex = 24
        Me.lbHardStat7.Text = "nA"
        '
        'lbHardStat6
        '
        Me.lbHardStat6.AutoSize = True
        Me.lbHardStat6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbHardStat6.Location = New System.Drawing.Point(221, 243)
        Me.lbHardStat6.Name = "lbHardStat6"
        Me.lbHardStat6.Size = New System.Drawing.Size(25, 17)
        Me.lbHardStat6.TabIndex = 23
        Me.lbHardStat6.Text = "nA"
        '
        'lbHardStat5
        '
        Me.lbHardStat5.AutoSize = True
        Me.lbHardStat5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbHardStat5.Location = New System.Drawing.Point(221, 196)
        Me.lbHardStat5.Name = "lbHardStat5"
        Me.lbHardStat5.Size = New System.Drawing.Size(25, 17)
        Me.lbHardStat5.TabIndex = 22
        Me.lbHardStat5.Text = "nA"
        '
        'lbHardStat4
        '
        Me.lbHardStat4.AutoSize = True
        Me.lbHardStat4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbHardStat4.Location = New System.Drawing.Point(221, 149)
        Me.lbHardStat4.Name = "lbHardStat4"
        Me.lbHardStat4.Size = New System.Drawing.Size(25, 17)
        Me.lbHardStat4.TabIndex = 21
        Me.lbHardStat4.Text = "nA"
        '
        'lbHardStat3
        '
        Me.lbHardStat3.AutoSize = True
        Me.lbHardStat3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbHardStat3.Location = New System.Drawing.Point(221, 102)
        Me.lbHardStat3.Name = "lbHardStat3"
        Me.lbHardStat3.Size = New System.Drawing.Size(25, 17)
        Me.lbHardStat3.TabIndex = 20
        Me.lbHardStat3.Text = "nA"
        '
        'lbHardStat2
        '
        Me.lbHardStat2.AutoSize = True
        Me.lbHardStat2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbHardStat2.Location = New System.Drawing.Point(221, 55)
        Me.lbHardStat2.Name = "lbHardStat2"
        Me.lbHardStat2.Size = New System.Drawing.Size(25, 17)
        Me.lbHardStat2.TabIndex = 19
        Me.lbHardStat2.Text = "nA"
        '
        'lbHardStat1
        '
        Me.lbHardStat1.AutoSize = True
        Me.lbHardStat1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbHardStat1.Location = New System.Drawing.Point(221, 8)
        Me.lbHardStat1.Name = "lbHardStat1"
        Me.lbHardStat1.Size = New System.Drawing.Size(25, 17)
        Me.lbHardStat1.TabIndex = 18
        Me.lbHardStat1.Text = "nA"
        '
        'lbStaticT8
        '
        Me.lbStaticT8.AutoSize = True
        Me.lbStaticT8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbStaticT8.Location = New System.Drawing.Point(57, 337)
        Me.lbStaticT8.Name = "lbStaticT8"
        Me.lbStaticT8.Size = New System.Drawing.Size(25, 17)
        Me.lbStaticT8.TabIndex = 17
        Me.lbStaticT8.Text = "nA"
        '
        'lbStaticT7
        '
        Me.lbStaticT7.AutoSize = True
        Me.lbStaticT7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbStaticT7.Location = New System.Drawing.Point(57, 290)
        Me.lbStaticT7.Name = "lbStaticT7"
        Me.lbStaticT7.Size = New System.Drawing.Size(25, 17)
        Me.lbStaticT7.TabIndex = 16
        Me.lbStaticT7.Text = "nA"
        '
        'lbStaticT6
        '
        Me.lbStaticT6.AutoSize = True
        Me.lbStaticT6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbStaticT6.Location = New System.Drawing.Point(57, 243)
        Me.lbStaticT6.Name = "lbStaticT6"
        Me.lbStaticT6.Size = New System.Drawing.Size(25, 17)
        Me.lbStaticT6.TabIndex = 15
        Me.lbStaticT6.Text = "nA"
        '
        'lbStaticT5
        '
        Me.lbStaticT5.AutoSize = True
        Me.lbStaticT5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbStaticT5.Location = New System.Drawing.Point(57, 196)
        Me.lbStaticT5.Name = "lbStaticT5"
        Me.lbStaticT5.Size = New System.Drawing.Size(25, 17)
        Me.lbStaticT5.TabIndex = 14
        Me.lbStaticT5.Text = "nA"
        '
        'lbStaticT4
        '
        Me.lbStaticT4.AutoSize = True
        Me.lbStaticT4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbStaticT4.Location = New System.Drawing.Point(57, 149)
        Me.lbStaticT4.Name = "lbStaticT4"
        Me.lbStaticT4.Size = New System.Drawing.Size(25, 17)
        Me.lbStaticT4.TabIndex = 13
        Me.lbStaticT4.Text = "nA"
        '
        'lbStaticT3
        '
        Me.lbStaticT3.AutoSize = True
        Me.lbStaticT3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbStaticT3.Location = New System.Drawing.Point(57, 102)
        Me.lbStaticT3.Name = "lbStaticT3"
        Me.lbStaticT3.Size = New System.Drawing.Size(25, 17)
        Me.lbStaticT3.TabIndex = 12
        Me.lbStaticT3.Text = "nA"
        '
        'lbStaticT2
        '
        Me.lbStaticT2.AutoSize = True
        Me.lbStaticT2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbStaticT2.Location = New System.Drawing.Point(57, 55)
        Me.lbStaticT2.Name = "lbStaticT2"
        Me.lbStaticT2.Size = New System.Drawing.Size(25, 17)
        Me.lbStaticT2.TabIndex = 11
        Me.lbStaticT2.Text = "nA"
        '
        'lbStaticT1
        '
        Me.lbStaticT1.AutoSize = True
        Me.lbStaticT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbStaticT1.Location = New System.Drawing.Point(57, 8)
        Me.lbStaticT1.Name = "lbStaticT1"
        Me.lbStaticT1.Size = New System.Drawing.Size(25, 17)
        Me.lbStaticT1.TabIndex = 10
        Me.lbStaticT1.Text = "nA"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 337)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(25, 17)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "T8"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 290)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(25, 17)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "T7"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 243)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(25, 17)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "T6"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 196)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(25, 17)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "T5"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 149)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(25, 17)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "T4"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 102)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(25, 17)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "T3"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(25, 17)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "T2"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(25, 17)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "T1"
        '
        'tabPageBitIO
        '
        Me.tabPageBitIO.Controls.Add(Me.lbBitIOUpdates)
        Me.tabPageBitIO.Controls.Add(Me.GroupBox4)
        Me.tabPageBitIO.Controls.Add(Me.GroupBox3)
        Me.tabPageBitIO.Location = New System.Drawing.Point(4, 22)
        Me.tabPageBitIO.Name = "tabPageBitIO"
        Me.tabPageBitIO.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPageBitIO.Size = New System.Drawing.Size(865, 401)
        Me.tabPageBitIO.TabIndex = 2
        Me.tabPageBitIO.Text = "Bit I/O"
        Me.tabPageBitIO.UseVisualStyleBackColor = True
        '
        'lbBitIOUpdates
        '
        Me.lbBitIOUpdates.AutoSize = True
        Me.lbBitIOUpdates.Location = New System.Drawing.Point(9, 385)
        Me.lbBitIOUpdates.Name = "lbBitIOUpdates"
        Me.lbBitIOUpdates.Size = New System.Drawing.Size(56, 13)
        Me.lbBitIOUpdates.TabIndex = 2
        Me.lbBitIOUpdates.Text = "0 Updates"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.cbOutput128)
        Me.GroupBox4.Controls.Add(Me.cbOutput127)
        Me.GroupBox4.Controls.Add(Me.cbOutput126)
        Me.GroupBox4.Controls.Add(Me.cbOutput125)
        Me.GroupBox4.Controls.Add(Me.cbOutput124)
        Me.GroupBox4.Controls.Add(Me.cbOutput123)
        Me.GroupBox4.Controls.Add(Me.cbOutput122)
        Me.GroupBox4.Controls.Add(Me.cbOutput121)
        Me.GroupBox4.Controls.Add(Me.cbOutput120)
        Me.GroupBox4.Controls.Add(Me.cbOutput119)
        Me.GroupBox4.Controls.Add(Me.cbOutput118)
        Me.GroupBox4.Controls.Add(Me.cbOutput117)
        Me.GroupBox4.Controls.Add(Me.cbOutput116)
        Me.GroupBox4.Controls.Add(Me.cbOutput115)
        Me.GroupBox4.Controls.Add(Me.cbOutput114)
        Me.GroupBox4.Controls.Add(Me.cbOutput113)
        Me.GroupBox4.Controls.Add(Me.cbOutput112)
        Me.GroupBox4.Controls.Add(Me.cbOutput111)
        Me.GroupBox4.Controls.Add(Me.cbOutput110)
        Me.GroupBox4.Controls.Add(Me.cbOutput109)
        Me.GroupBox4.Controls.Add(Me.cbOutput108)
        Me.GroupBox4.Controls.Add(Me.cbOutput107)
        Me.GroupBox4.Controls.Add(Me.cbOutput106)
        Me.GroupBox4.Controls.Add(Me.cbOutput105)
        Me.GroupBox4.Controls.Add(Me.cbOutput104)
        Me.GroupBox4.Controls.Add(Me.cbOutput103)
        Me.GroupBox4.Controls.Add(Me.cbOutput102)
        Me.GroupBox4.Controls.Add(Me.cbOutput101)
        Me.GroupBox4.Controls.Add(Me.cbOutput100)
        Me.GroupBox4.Controls.Add(Me.cbOutput99)
        Me.GroupBox4.Controls.Add(Me.cbOutput98)
        Me.GroupBox4.Controls.Add(Me.cbOutput97)
        Me.GroupBox4.Controls.Add(Me.cbOutput96)
        Me.GroupBox4.Controls.Add(Me.cbOutput95)
        Me.GroupBox4.Controls.Add(Me.cbOutput94)
        Me.GroupBox4.Controls.Add(Me.cbOutput93)
        Me.GroupBox4.Controls.Add(Me.cbOutput92)
        Me.GroupBox4.Controls.Add(Me.cbOutput91)
        Me.GroupBox4.Controls.Add(Me.cbOutput90)
        Me.GroupBox4.Controls.Add(Me.cbOutput89)
        Me.GroupBox4.Controls.Add(Me.cbOutput88)
        Me.GroupBox4.Controls.Add(Me.cbOutput87)
        Me.GroupBox4.Controls.Add(Me.cbOutput86)
        Me.GroupBox4.Controls.Add(Me.cbOutput85)
        Me.GroupBox4.Controls.Add(Me.cbOutput84)
        Me.GroupBox4.Controls.Add(Me.cbOutput83)
        Me.GroupBox4.Controls.Add(Me.cbOutput82)
        Me.GroupBox4.Controls.Add(Me.cbOutput81)
        Me.GroupBox4.Controls.Add(Me.cbOutput80)
        Me.GroupBox4.Controls.Add(Me.cbOutput79)
        Me.GroupBox4.Controls.Add(Me.cbOutput78)
        Me.GroupBox4.Controls.Add(Me.cbOutput77)
        Me.GroupBox4.Controls.Add(Me.cbOutput76)
        Me.GroupBox4.Controls.Add(Me.cbOutput75)
        Me.GroupBox4.Controls.Add(Me.cbOutput74)
        Me.GroupBox4.Controls.Add(Me.cbOutput73)
        Me.GroupBox4.Controls.Add(Me.cbOutput72)
        Me.GroupBox4.Controls.Add(Me.cbOutput71)
        Me.GroupBox4.Controls.Add(Me.cbOutput70)
        Me.GroupBox4.Controls.Add(Me.cbOutput69)
        Me.GroupBox4.Controls.Add(Me.cbOutput68)
        Me.GroupBox4.Controls.Add(Me.cbOutput67)
        Me.GroupBox4.Controls.Add(Me.cbOutput66)
        Me.GroupBox4.Controls.Add(Me.cbOutput65)
        Me.GroupBox4.Controls.Add(Me.cbOutput64)
        Me.GroupBox4.Controls.Add(Me.cbOutput63)
        Me.GroupBox4.Controls.Add(Me.cbOutput62)
        Me.GroupBox4.Controls.Add(Me.cbOutput61)
        Me.GroupBox4.Controls.Add(Me.cbOutput60)
        Me.GroupBox4.Controls.Add(Me.cbOutput59)
        Me.GroupBox4.Controls.Add(Me.cbOutput58)
        Me.GroupBox4.Controls.Add(Me.cbOutput57)
        Me.GroupBox4.Controls.Add(Me.cbOutput56)
        Me.GroupBox4.Controls.Add(Me.cbOutput55)
        Me.GroupBox4.Controls.Add(Me.cbOutput54)
        Me.GroupBox4.Controls.Add(Me.cbOutput53)
        Me.GroupBox4.Controls.Add(Me.cbOutput52)
        Me.GroupBox4.Controls.Add(Me.cbOutput51)
        Me.GroupBox4.Controls.Add(Me.cbOutput50)
        Me.GroupBox4.Controls.Add(Me.cbOutput49)
        Me.GroupBox4.Controls.Add(Me.cbOutput48)
        Me.GroupBox4.Controls.Add(Me.cbOutput47)
        Me.GroupBox4.Controls.Add(Me.cbOutput46)
        Me.GroupBox4.Controls.Add(Me.cbOutput45)
        Me.GroupBox4.Controls.Add(Me.cbOutput44)
        Me.GroupBox4.Controls.Add(Me.cbOutput43)
        Me.GroupBox4.Controls.Add(Me.cbOutput42)
        Me.GroupBox4.Controls.Add(Me.cbOutput41)
        Me.GroupBox4.Controls.Add(Me.cbOutput40)
        Me.GroupBox4.Controls.Add(Me.cbOutput39)
        Me.GroupBox4.Controls.Add(Me.cbOutput38)
        Me.GroupBox4.Controls.Add(Me.cbOutput37)
        Me.GroupBox4.Controls.Add(Me.cbOutput36)
        Me.GroupBox4.Controls.Add(Me.cbOutput35)
        Me.GroupBox4.Controls.Add(Me.cbOutput34)
        Me.GroupBox4.Controls.Add(Me.cbOutput33)
        Me.GroupBox4.Controls.Add(Me.cbOutput32)
        Me.GroupBox4.Controls.Add(Me.cbOutput31)
        Me.GroupBox4.Controls.Add(Me.cbOutput30)
        Me.GroupBox4.Controls.Add(Me.cbOutput29)
        Me.GroupBox4.Controls.Add(Me.cbOutput28)
        Me.GroupBox4.Controls.Add(Me.cbOutput27)
        Me.GroupBox4.Controls.Add(Me.cbOutput26)
        Me.GroupBox4.Controls.Add(Me.cbOutput25)
        Me.GroupBox4.Controls.Add(Me.cbOutput24)
        Me.GroupBox4.Controls.Add(Me.cbOutput23)
        Me.GroupBox4.Controls.Add(Me.cbOutput22)
        Me.GroupBox4.Controls.Add(Me.cbOutput21)
        Me.GroupBox4.Controls.Add(Me.cbOutput20)
        Me.GroupBox4.Controls.Add(Me.cbOutput19)
        Me.GroupBox4.Controls.Add(Me.cbOutput18)
        Me.GroupBox4.Controls.Add(Me.cbOutput17)
        Me.GroupBox4.Controls.Add(Me.cbOutput16)
        Me.GroupBox4.Controls.Add(Me.cbOutput15)
        Me.GroupBox4.Controls.Add(Me.cbOutput14)
        Me.GroupBox4.Controls.Add(Me.cbOutput13)
        Me.GroupBox4.Controls.Add(Me.cbOutput12)
        Me.GroupBox4.Controls.Add(Me.cbOutput11)
        Me.GroupBox4.Controls.Add(Me.cbOutput10)
        Me.GroupBox4.Controls.Add(Me.cbOutput9)
        Me.GroupBox4.Controls.Add(Me.cbOutput8)
        Me.GroupBox4.Controls.Add(Me.cbOutput7)
        Me.GroupBox4.Controls.Add(Me.cbOutput6)
        Me.GroupBox4.Controls.Add(Me.cbOutput5)
        Me.GroupBox4.Controls.Add(Me.cbOutput4)
        Me.GroupBox4.Controls.Add(Me.cbOutput3)
        Me.GroupBox4.Controls.Add(Me.cbOutput2)
        Me.GroupBox4.Controls.Add(Me.cbOutput1)
        Me.GroupBox4.Location = New System.Drawing.Point(435, 6)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(424, 356)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Digital Outputs"
        '
        'cbOutput128
        '
        Me.cbOutput128.AutoSize = True
        Me.cbOutput128.Location = New System.Drawing.Point(362, 324)
        Me.cbOutput128.Name = "cbOutput128"
        Me.cbOutput128.Size = New System.Drawing.Size(44, 17)
        Me.cbOutput128.TabIndex = 127
        Me.cbOutput128.Text = "128"
        Me.cbOutput128.UseVisualStyleBackColor = True
        '
        'cbOutput127
        '
        Me.cbOutput127.AutoSize = True
        Me.cbOutput127.Location = New System.Drawing.Point(362, 304)
        Me.cbOutput127.Name = "cbOutput127"
        Me.cbOutput127.Size = New System.Drawing.Size(44, 17)
        Me.cbOutput127.TabIndex = 126
        Me.cbOutput127.Text = "127"
        Me.cbOutput127.UseVisualStyleBackColor = True
        '
        'cbOutput126
        '
        Me.cbOutput126.AutoSize = True
        Me.cbOutput126.Location = New System.Drawing.Point(362, 284)
        Me.cbOutput126.Name = "cbOutput126"
        Me.cbOutput126.Size = New System.Drawing.Size(44, 17)
        Me.cbOutput126.TabIndex = 125
        Me.cbOutput126.Text = "126"
        Me.cbOutput126.UseVisualStyleBackColor = True
        '
        'cbOutput125
        '
        Me.cbOutput125.AutoSize = True
        Me.cbOutput125.Location = New System.Drawing.Point(362, 264)
        Me.cbOutput125.Name = "cbOutput125"
        Me.cbOutput125.Size = New System.Drawing.Size(44, 17)
        Me.cbOutput125.TabIndex = 124
        Me.cbOutput125.Text = "125"
        Me.cbOutput125.UseVisualStyleBackColor = True
        '
        'cbOutput124
        '
        Me.cbOutput124.AutoSize = True
        Me.cbOutput124.Location = New System.Drawing.Point(362, 244)
        Me.cbOutput124.Name = "cbOutput124"
        Me.cbOutput124.Size = New System.Drawing.Size(44, 17)
        Me.cbOutput124.TabIndex = 123
        Me.cbOutput124.Text = "124"
        Me.cbOutput124.UseVisualStyleBackColor = True
        '
        'cbOutput123
        '
        Me.cbOutput123.AutoSize = True
        Me.cbOutput123.Location = New System.Drawing.Point(362, 224)
        Me.cbOutput123.Name = "cbOutput123"
        Me.cbOutput123.Size = New System.Drawing.Size(44, 17)
        Me.cbOutput123.TabIndex = 122
        Me.cbOutput123.Text = "123"
        Me.cbOutput123.UseVisualStyleBackColor = True
        '
        'cbOutput122
        '
        Me.cbOutput122.AutoSize = True
        Me.cbOutput122.Location = New System.Drawing.Point(362, 204)
        Me.cbOutput122.Name = "cbOutput122"
        Me.cbOutput122.Size = New System.Drawing.Size(44, 17)
        Me.cbOutput122.TabIndex = 121
        Me.cbOutput122.Text = "122"
        Me.cbOutput122.UseVisualStyleBackColor = True
        '
        'cbOutput121
        '
        Me.cbOutput121.AutoSize = True
        Me.cbOutput121.Location = New System.Drawing.Point(362, 184)
        Me.cbOutput121.Name = "cbOutput121"
        Me.cbOutput121.Size = New System.Drawing.Size(44, 17)
        Me.cbOutput121.TabIndex = 120
        Me.cbOutput121.Text = "121"
        Me.cbOutput121.UseVisualStyleBackColor = True
        '
        'cbOutput120
        '
        Me.cbOutput120.AutoSize = True
        Me.cbOutput120.Location = New System.Drawing.Point(362, 164)
        Me.cbOutput120.Name = "cbOutput120"
        Me.cbOutput120.Size = New System.Drawing.Size(44, 17)
        Me.cbOutput120.TabIndex = 119
        Me.cbOutput120.Text = "120"
        Me.cbOutput120.UseVisualStyleBackColor = True
        '
        'cbOutput119
        '
        Me.cbOutput119.AutoSize = True
        Me.cbOutput119.Location = New System.Drawing.Point(362, 144)
        Me.cbOutput119.Name = "cbOutput119"
        Me.cbOutput119.Size = New System.Drawing.Size(44, 17)
        Me.cbOutput119.TabIndex = 118
        Me.cbOutput119.Text = "119"
        Me.cbOutput119.UseVisualStyleBackColor = True
        '
        'cbOutput118
        '
        Me.cbOutput118.AutoSize = True
        Me.cbOutput118.Location = New System.Drawing.Point(362, 124)
        Me.cbOutput118.Name = "cbOutput118"
        Me.cbOutput118.Size = New System.Drawing.Size(44, 17)
        Me.cbOutput118.TabIndex = 117
        Me.cbOutput118.Text = "118"
        Me.cbOutput118.UseVisualStyleBackColor = True
        '
        'cbOutput117
        '
        Me.cbOutput117.AutoSize = True
        Me.cbOutput117.Location = New System.Drawing.Point(362, 104)
        Me.cbOutput117.Name = "cbOutput117"
        Me.cbOutput117.Size = New System.Drawing.Size(44, 17)
        Me.cbOutput117.TabIndex = 116
        Me.cbOutput117.Text = "117"
        Me.cbOutput117.UseVisualStyleBackColor = True
        '
        'cbOutput116
        '
        Me.cbOutput116.AutoSize = True
        Me.cbOutput116.Location = New System.Drawing.Point(362, 84)
        Me.cbOutput116.Name = "cbOutput116"
        Me.cbOutput116.Size = New System.Drawing.Size(44, 17)
        Me.cbOutput116.TabIndex = 115
        Me.cbOutput116.Text = "116"
        Me.cbOutput116.UseVisualStyleBackColor = True
        '
        'cbOutput115
        '
        Me.cbOutput115.AutoSize = True
        Me.cbOutput115.Location = New System.Drawing.Point(362, 64)
        Me.cbOutput115.Name = "cbOutput115"
        Me.cbOutput115.Size = New System.Drawing.Size(44, 17)
        Me.cbOutput115.TabIndex = 114
        Me.cbOutput115.Text = "115"
        Me.cbOutput115.UseVisualStyleBackColor = True
        '
        'cbOutput114
        '
        Me.cbOutput114.AutoSize = True
        Me.cbOutput114.Location = New System.Drawing.Point(362, 44)
        Me.cbOutput114.Name = "cbOutput114"
        Me.cbOutput114.Size = New System.Drawing.Size(44, 17)
        Me.cbOutput114.TabIndex = 113
        Me.cbOutput114.Text = "114"
        Me.cbOutput114.UseVisualStyleBackColor = True
        '
        'cbOutput113
        '
        Me.cbOutput113.AutoSize = True
        Me.cbOutput113.Location = New System.Drawing.Point(362, 24)
        Me.cbOutput113.Name = "cbOutput113"
        Me.cbOutput113.Size = New System.Drawing.Size(44, 17)
        Me.cbOutput113.TabIndex = 112
        Me.cbOutput113.Text = "113"
        Me.cbOutput113.UseVisualStyleBackColor = True
        '
        'cbOutput112
        '
        Me.cbOutput112.AutoSize = True
        Me.cbOutput112.Location = New System.Drawing.Point(309, 324)
        Me.cbOutput112.Name = "cbOutput112"
        Me.cbOutput112.Size = New System.Drawing.Size(44, 17)
        Me.cbOutput112.TabIndex = 111
        Me.cbOutput112.Text = "112"
        Me.cbOutput112.UseVisualStyleBackColor = True
        '
        'cbOutput111
        '
        Me.cbOutput111.AutoSize = True
        Me.cbOutput111.Location = New System.Drawing.Point(309, 304)
        Me.cbOutput111.Name = "cbOutput111"
        Me.cbOutput111.Size = New System.Drawing.Size(44, 17)
        Me.cbOutput111.TabIndex = 110
        Me.cbOutput111.Text = "111"
        Me.cbOutput111.UseVisualStyleBackColor = True
        '
        'cbOutput110
        '
        Me.cbOutput110.AutoSize = True
        Me.cbOutput110.Location = New System.Drawing.Point(309, 284)
        Me.cbOutput110.Name = "cbOutput110"
        Me.cbOutput110.Size = New System.Drawing.Size(44, 17)
        Me.cbOutput110.TabIndex = 109
        Me.cbOutput110.Text = "110"
        Me.cbOutput110.UseVisualStyleBackColor = True
        '
        'cbOutput109
        '
        Me.cbOutput109.AutoSize = True
        Me.cbOutput109.Location = New System.Drawing.Point(309, 264)
        Me.cbOutput109.Name = "cbOutput109"
        Me.cbOutput109.Size = New System.Drawing.Size(44, 17)
        Me.cbOutput109.TabIndex = 108
        Me.cbOutput109.Text = "109"
        Me.cbOutput109.UseVisualStyleBackColor = True
        '
        'cbOutput108
        '
        Me.cbOutput108.AutoSize = True
        Me.cbOutput108.Location = New System.Drawing.Point(309, 244)
        Me.cbOutput108.Name = "cbOutput108"
        Me.cbOutput108.Size = New System.Drawing.Size(44, 17)
        Me.cbOutput108.TabIndex = 107
        Me.cbOutput108.Text = "108"
        Me.cbOutput108.UseVisualStyleBackColor = True
        '
        'cbOutput107
        '
        Me.cbOutput107.AutoSize = True
        Me.cbOutput107.Location = New System.Drawing.Point(309, 224)
        Me.cbOutput107.Name = "cbOutput107"
        Me.cbOutput107.Size = New System.Drawing.Size(44, 17)
        Me.cbOutput107.TabIndex = 106
        Me.cbOutput107.Text = "107"
        Me.cbOutput107.UseVisualStyleBackColor = True
        '
        'cbOutput106
        '
        Me.cbOutput106.AutoSize = True
        Me.cbOutput106.Location = New System.Drawing.Point(309, 204)
        Me.cbOutput106.Name = "cbOutput106"
        Me.cbOutput106.Size = New System.Drawing.Size(44, 17)
        Me.cbOutput106.TabIndex = 105
        Me.cbOutput106.Text = "106"
        Me.cbOutput106.UseVisualStyleBackColor = True
        '
        'cbOutput105
        '
        Me.cbOutput105.AutoSize = True
        Me.cbOutput105.Location = New System.Drawing.Point(309, 184)
        Me.cbOutput105.Name = "cbOutput105"
        Me.cbOutput105.Size = New System.Drawing.Size(44, 17)
        Me.cbOutput105.TabIndex = 104
        Me.cbOutput105.Text = "105"
        Me.cbOutput105.UseVisualStyleBackColor = True
        '
        'cbOutput104
        '
        Me.cbOutput104.AutoSize = True
        Me.cbOutput104.Location = New System.Drawing.Point(309, 164)
        Me.cbOutput104.Name = "cbOutput104"
        Me.cbOutput104.Size = New System.Drawing.Size(44, 17)
        Me.cbOutput104.TabIndex = 103
        Me.cbOutput104.Text = "104"
        Me.cbOutput104.UseVisualStyleBackColor = True
        '
        'cbOutput103
        '
        Me.cbOutput103.AutoSize = True
        Me.cbOutput103.Location = New System.Drawing.Point(309, 144)
        Me.cbOutput103.Name = "cbOutput103"
        Me.cbOutput103.Size = New System.Drawing.Size(44, 17)
        Me.cbOutput103.TabIndex = 102
        Me.cbOutput103.Text = "103"
        Me.cbOutput103.UseVisualStyleBackColor = True
        '
        'cbOutput102
        '
        Me.cbOutput102.AutoSize = True
        Me.cbOutput102.Location = New System.Drawing.Point(309, 124)
        Me.cbOutput102.Name = "cbOutput102"
        Me.cbOutput102.Size = New System.Drawing.Size(44, 17)
        Me.cbOutput102.TabIndex = 101
        Me.cbOutput102.Text = "102"
        Me.cbOutput102.UseVisualStyleBackColor = True
        '
        'cbOutput101
        '
        Me.cbOutput101.AutoSize = True
        Me.cbOutput101.Location = New System.Drawing.Point(309, 104)
        Me.cbOutput101.Name = "cbOutput101"
        Me.cbOutput101.Size = New System.Drawing.Size(44, 17)
        Me.cbOutput101.TabIndex = 100
        Me.cbOutput101.Text = "101"
        Me.cbOutput101.UseVisualStyleBackColor = True
        '
        'cbOutput100
        '
        Me.cbOutput100.AutoSize = True
        Me.cbOutput100.Location = New System.Drawing.Point(309, 84)
        Me.cbOutput100.Name = "cbOutput100"
        Me.cbOutput100.Size = New System.Drawing.Size(44, 17)
        Me.cbOutput100.TabIndex = 99
        Me.cbOutput100.Text = "100"
        Me.cbOutput100.UseVisualStyleBackColor = True
        '
        'cbOutput99
        '
        Me.cbOutput99.AutoSize = True
        Me.cbOutput99.Location = New System.Drawing.Point(309, 64)
        Me.cbOutput99.Name = "cbOutput99"
        Me.cbOutput99.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput99.TabIndex = 98
        Me.cbOutput99.Text = "99"
        Me.cbOutput99.UseVisualStyleBackColor = True
        '
        'cbOutput98
        '
        Me.cbOutput98.AutoSize = True
        Me.cbOutput98.Location = New System.Drawing.Point(309, 44)
        Me.cbOutput98.Name = "cbOutput98"
        Me.cbOutput98.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput98.TabIndex = 97
        Me.cbOutput98.Text = "98"
        Me.cbOutput98.UseVisualStyleBackColor = True
        '
        'cbOutput97
        '
        Me.cbOutput97.AutoSize = True
        Me.cbOutput97.Location = New System.Drawing.Point(309, 24)
        Me.cbOutput97.Name = "cbOutput97"
        Me.cbOutput97.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput97.TabIndex = 96
        Me.cbOutput97.Text = "97"
        Me.cbOutput97.UseVisualStyleBackColor = True
        '
        'cbOutput96
        '
        Me.cbOutput96.AutoSize = True
        Me.cbOutput96.Location = New System.Drawing.Point(265, 324)
        Me.cbOutput96.Name = "cbOutput96"
        Me.cbOutput96.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput96.TabIndex = 95
        Me.cbOutput96.Text = "96"
        Me.cbOutput96.UseVisualStyleBackColor = True
        '
        'cbOutput95
        '
        Me.cbOutput95.AutoSize = True
        Me.cbOutput95.Location = New System.Drawing.Point(265, 304)
        Me.cbOutput95.Name = "cbOutput95"
        Me.cbOutput95.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput95.TabIndex = 94
        Me.cbOutput95.Text = "95"
        Me.cbOutput95.UseVisualStyleBackColor = True
        '
        'cbOutput94
        '
        Me.cbOutput94.AutoSize = True
        Me.cbOutput94.Location = New System.Drawing.Point(265, 284)
        Me.cbOutput94.Name = "cbOutput94"
        Me.cbOutput94.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput94.TabIndex = 93
        Me.cbOutput94.Text = "94"
        Me.cbOutput94.UseVisualStyleBackColor = True
        '
        'cbOutput93
        '
        Me.cbOutput93.AutoSize = True
        Me.cbOutput93.Location = New System.Drawing.Point(265, 264)
        Me.cbOutput93.Name = "cbOutput93"
        Me.cbOutput93.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput93.TabIndex = 92
        Me.cbOutput93.Text = "93"
        Me.cbOutput93.UseVisualStyleBackColor = True
        '
        'cbOutput92
        '
        Me.cbOutput92.AutoSize = True
        Me.cbOutput92.Location = New System.Drawing.Point(265, 244)
        Me.cbOutput92.Name = "cbOutput92"
        Me.cbOutput92.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput92.TabIndex = 91
        Me.cbOutput92.Text = "92"
        Me.cbOutput92.UseVisualStyleBackColor = True
        '
        'cbOutput91
        '
        Me.cbOutput91.AutoSize = True
        Me.cbOutput91.Location = New System.Drawing.Point(265, 224)
        Me.cbOutput91.Name = "cbOutput91"
        Me.cbOutput91.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput91.TabIndex = 90
        Me.cbOutput91.Text = "91"
        Me.cbOutput91.UseVisualStyleBackColor = True
        '
        'cbOutput90
        '
        Me.cbOutput90.AutoSize = True
        Me.cbOutput90.Location = New System.Drawing.Point(265, 204)
        Me.cbOutput90.Name = "cbOutput90"
        Me.cbOutput90.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput90.TabIndex = 89
        Me.cbOutput90.Text = "90"
        Me.cbOutput90.UseVisualStyleBackColor = True
        '
        'cbOutput89
        '
        Me.cbOutput89.AutoSize = True
        Me.cbOutput89.Location = New System.Drawing.Point(265, 184)
        Me.cbOutput89.Name = "cbOutput89"
        Me.cbOutput89.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput89.TabIndex = 88
        Me.cbOutput89.Text = "89"
        Me.cbOutput89.UseVisualStyleBackColor = True
        '
        'cbOutput88
        '
        Me.cbOutput88.AutoSize = True
        Me.cbOutput88.Location = New System.Drawing.Point(265, 164)
        Me.cbOutput88.Name = "cbOutput88"
        Me.cbOutput88.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput88.TabIndex = 87
        Me.cbOutput88.Text = "88"
        Me.cbOutput88.UseVisualStyleBackColor = True
        '
        'cbOutput87
        '
        Me.cbOutput87.AutoSize = True
        Me.cbOutput87.Location = New System.Drawing.Point(265, 144)
        Me.cbOutput87.Name = "cbOutput87"
        Me.cbOutput87.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput87.TabIndex = 86
        Me.cbOutput87.Text = "87"
        Me.cbOutput87.UseVisualStyleBackColor = True
        '
        'cbOutput86
        '
        Me.cbOutput86.AutoSize = True
        Me.cbOutput86.Location = New System.Drawing.Point(265, 124)
        Me.cbOutput86.Name = "cbOutput86"
        Me.cbOutput86.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput86.TabIndex = 85
        Me.cbOutput86.Text = "86"
        Me.cbOutput86.UseVisualStyleBackColor = True
        '
        'cbOutput85
        '
        Me.cbOutput85.AutoSize = True
        Me.cbOutput85.Location = New System.Drawing.Point(265, 104)
        Me.cbOutput85.Name = "cbOutput85"
        Me.cbOutput85.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput85.TabIndex = 84
        Me.cbOutput85.Text = "85"
        Me.cbOutput85.UseVisualStyleBackColor = True
        '
        'cbOutput84
        '
        Me.cbOutput84.AutoSize = True
        Me.cbOutput84.Location = New System.Drawing.Point(265, 84)
        Me.cbOutput84.Name = "cbOutput84"
        Me.cbOutput84.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput84.TabIndex = 83
        Me.cbOutput84.Text = "84"
        Me.cbOutput84.UseVisualStyleBackColor = True
        '
        'cbOutput83
        '
        Me.cbOutput83.AutoSize = True
        Me.cbOutput83.Location = New System.Drawing.Point(265, 64)
        Me.cbOutput83.Name = "cbOutput83"
        Me.cbOutput83.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput83.TabIndex = 82
        Me.cbOutput83.Text = "83"
        Me.cbOutput83.UseVisualStyleBackColor = True
        '
        'cbOutput82
        '
        Me.cbOutput82.AutoSize = True
        Me.cbOutput82.Location = New System.Drawing.Point(265, 44)
        Me.cbOutput82.Name = "cbOutput82"
        Me.cbOutput82.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput82.TabIndex = 81
        Me.cbOutput82.Text = "82"
        Me.cbOutput82.UseVisualStyleBackColor = True
        '
        'cbOutput81
        '
        Me.cbOutput81.AutoSize = True
        Me.cbOutput81.Location = New System.Drawing.Point(265, 24)
        Me.cbOutput81.Name = "cbOutput81"
        Me.cbOutput81.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput81.TabIndex = 80
        Me.cbOutput81.Text = "81"
        Me.cbOutput81.UseVisualStyleBackColor = True
        '
        'cbOutput80
        '
        Me.cbOutput80.AutoSize = True
        Me.cbOutput80.Location = New System.Drawing.Point(217, 324)
        Me.cbOutput80.Name = "cbOutput80"
        Me.cbOutput80.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput80.TabIndex = 79
        Me.cbOutput80.Text = "80"
        Me.cbOutput80.UseVisualStyleBackColor = True
        '
        'cbOutput79
        '
        Me.cbOutput79.AutoSize = True
        Me.cbOutput79.Location = New System.Drawing.Point(217, 304)
        Me.cbOutput79.Name = "cbOutput79"
        Me.cbOutput79.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput79.TabIndex = 78
        Me.cbOutput79.Text = "79"
        Me.cbOutput79.UseVisualStyleBackColor = True
        '
        'cbOutput78
        '
        Me.cbOutput78.AutoSize = True
        Me.cbOutput78.Location = New System.Drawing.Point(217, 284)
        Me.cbOutput78.Name = "cbOutput78"
        Me.cbOutput78.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput78.TabIndex = 77
        Me.cbOutput78.Text = "78"
        Me.cbOutput78.UseVisualStyleBackColor = True
        '
        'cbOutput77
        '
        Me.cbOutput77.AutoSize = True
        Me.cbOutput77.Location = New System.Drawing.Point(217, 264)
        Me.cbOutput77.Name = "cbOutput77"
        Me.cbOutput77.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput77.TabIndex = 76
        Me.cbOutput77.Text = "77"
        Me.cbOutput77.UseVisualStyleBackColor = True
        '
        'cbOutput76
        '
        Me.cbOutput76.AutoSize = True
        Me.cbOutput76.Location = New System.Drawing.Point(217, 244)
        Me.cbOutput76.Name = "cbOutput76"
        Me.cbOutput76.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput76.TabIndex = 75
        Me.cbOutput76.Text = "76"
        Me.cbOutput76.UseVisualStyleBackColor = True
        '
        'cbOutput75
        '
        Me.cbOutput75.AutoSize = True
        Me.cbOutput75.Location = New System.Drawing.Point(217, 224)
        Me.cbOutput75.Name = "cbOutput75"
        Me.cbOutput75.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput75.TabIndex = 74
        Me.cbOutput75.Text = "75"
        Me.cbOutput75.UseVisualStyleBackColor = True
        '
        'cbOutput74
        '
        Me.cbOutput74.AutoSize = True
        Me.cbOutput74.Location = New System.Drawing.Point(217, 204)
        Me.cbOutput74.Name = "cbOutput74"
        Me.cbOutput74.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput74.TabIndex = 73
        Me.cbOutput74.Text = "74"
        Me.cbOutput74.UseVisualStyleBackColor = True
        '
        'cbOutput73
        '
        Me.cbOutput73.AutoSize = True
        Me.cbOutput73.Location = New System.Drawing.Point(217, 184)
        Me.cbOutput73.Name = "cbOutput73"
        Me.cbOutput73.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput73.TabIndex = 72
        Me.cbOutput73.Text = "73"
        Me.cbOutput73.UseVisualStyleBackColor = True
        '
        'cbOutput72
        '
        Me.cbOutput72.AutoSize = True
        Me.cbOutput72.Location = New System.Drawing.Point(217, 164)
        Me.cbOutput72.Name = "cbOutput72"
        Me.cbOutput72.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput72.TabIndex = 71
        Me.cbOutput72.Text = "72"
        Me.cbOutput72.UseVisualStyleBackColor = True
        '
        'cbOutput71
        '
        Me.cbOutput71.AutoSize = True
        Me.cbOutput71.Location = New System.Drawing.Point(217, 144)
        Me.cbOutput71.Name = "cbOutput71"
        Me.cbOutput71.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput71.TabIndex = 70
        Me.cbOutput71.Text = "71"
        Me.cbOutput71.UseVisualStyleBackColor = True
        '
        'cbOutput70
        '
        Me.cbOutput70.AutoSize = True
        Me.cbOutput70.Location = New System.Drawing.Point(217, 124)
        Me.cbOutput70.Name = "cbOutput70"
        Me.cbOutput70.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput70.TabIndex = 69
        Me.cbOutput70.Text = "70"
        Me.cbOutput70.UseVisualStyleBackColor = True
        '
        'cbOutput69
        '
        Me.cbOutput69.AutoSize = True
        Me.cbOutput69.Location = New System.Drawing.Point(217, 104)
        Me.cbOutput69.Name = "cbOutput69"
        Me.cbOutput69.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput69.TabIndex = 68
        Me.cbOutput69.Text = "69"
        Me.cbOutput69.UseVisualStyleBackColor = True
        '
        'cbOutput68
        '
        Me.cbOutput68.AutoSize = True
        Me.cbOutput68.Location = New System.Drawing.Point(217, 84)
        Me.cbOutput68.Name = "cbOutput68"
        Me.cbOutput68.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput68.TabIndex = 67
        Me.cbOutput68.Text = "68"
        Me.cbOutput68.UseVisualStyleBackColor = True
        '
        'cbOutput67
        '
        Me.cbOutput67.AutoSize = True
        Me.cbOutput67.Location = New System.Drawing.Point(217, 64)
        Me.cbOutput67.Name = "cbOutput67"
        Me.cbOutput67.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput67.TabIndex = 66
        Me.cbOutput67.Text = "67"
        Me.cbOutput67.UseVisualStyleBackColor = True
        '
        'cbOutput66
        '
        Me.cbOutput66.AutoSize = True
        Me.cbOutput66.Location = New System.Drawing.Point(217, 44)
        Me.cbOutput66.Name = "cbOutput66"
        Me.cbOutput66.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput66.TabIndex = 65
        Me.cbOutput66.Text = "66"
        Me.cbOutput66.UseVisualStyleBackColor = True
        '
        'cbOutput65
        '
        Me.cbOutput65.AutoSize = True
        Me.cbOutput65.Location = New System.Drawing.Point(217, 24)
        Me.cbOutput65.Name = "cbOutput65"
        Me.cbOutput65.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput65.TabIndex = 64
        Me.cbOutput65.Text = "65"
        Me.cbOutput65.UseVisualStyleBackColor = True
        '
        'cbOutput64
        '
        Me.cbOutput64.AutoSize = True
        Me.cbOutput64.Location = New System.Drawing.Point(166, 324)
        Me.cbOutput64.Name = "cbOutput64"
        Me.cbOutput64.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput64.TabIndex = 63
        Me.cbOutput64.Text = "64"
        Me.cbOutput64.UseVisualStyleBackColor = True
        '
        'cbOutput63
        '
        Me.cbOutput63.AutoSize = True
        Me.cbOutput63.Location = New System.Drawing.Point(166, 304)
        Me.cbOutput63.Name = "cbOutput63"
        Me.cbOutput63.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput63.TabIndex = 62
        Me.cbOutput63.Text = "63"
        Me.cbOutput63.UseVisualStyleBackColor = True
        '
        'cbOutput62
        '
        Me.cbOutput62.AutoSize = True
        Me.cbOutput62.Location = New System.Drawing.Point(166, 284)
        Me.cbOutput62.Name = "cbOutput62"
        Me.cbOutput62.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput62.TabIndex = 61
        Me.cbOutput62.Text = "62"
        Me.cbOutput62.UseVisualStyleBackColor = True
        '
        'cbOutput61
        '
        Me.cbOutput61.AutoSize = True
        Me.cbOutput61.Location = New System.Drawing.Point(166, 264)
        Me.cbOutput61.Name = "cbOutput61"
        Me.cbOutput61.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput61.TabIndex = 60
        Me.cbOutput61.Text = "61"
        Me.cbOutput61.UseVisualStyleBackColor = True
        '
        'cbOutput60
        '
        Me.cbOutput60.AutoSize = True
        Me.cbOutput60.Location = New System.Drawing.Point(166, 244)
        Me.cbOutput60.Name = "cbOutput60"
        Me.cbOutput60.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput60.TabIndex = 59
        Me.cbOutput60.Text = "60"
        Me.cbOutput60.UseVisualStyleBackColor = True
        '
        'cbOutput59
        '
        Me.cbOutput59.AutoSize = True
        Me.cbOutput59.Location = New System.Drawing.Point(166, 224)
        Me.cbOutput59.Name = "cbOutput59"
        Me.cbOutput59.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput59.TabIndex = 58
        Me.cbOutput59.Text = "59"
        Me.cbOutput59.UseVisualStyleBackColor = True
        '
        'cbOutput58
        '
        Me.cbOutput58.AutoSize = True
        Me.cbOutput58.Location = New System.Drawing.Point(166, 204)
        Me.cbOutput58.Name = "cbOutput58"
        Me.cbOutput58.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput58.TabIndex = 57
        Me.cbOutput58.Text = "58"
        Me.cbOutput58.UseVisualStyleBackColor = True
        '
        'cbOutput57
        '
        Me.cbOutput57.AutoSize = True
        Me.cbOutput57.Location = New System.Drawing.Point(166, 184)
        Me.cbOutput57.Name = "cbOutput57"
        Me.cbOutput57.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput57.TabIndex = 56
        Me.cbOutput57.Text = "57"
        Me.cbOutput57.UseVisualStyleBackColor = True
        '
        'cbOutput56
        '
        Me.cbOutput56.AutoSize = True
        Me.cbOutput56.Location = New System.Drawing.Point(166, 164)
        Me.cbOutput56.Name = "cbOutput56"
        Me.cbOutput56.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput56.TabIndex = 55
        Me.cbOutput56.Text = "56"
        Me.cbOutput56.UseVisualStyleBackColor = True
        '
        'cbOutput55
        '
        Me.cbOutput55.AutoSize = True
        Me.cbOutput55.Location = New System.Drawing.Point(166, 144)
        Me.cbOutput55.Name = "cbOutput55"
        Me.cbOutput55.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput55.TabIndex = 54
        Me.cbOutput55.Text = "55"
        Me.cbOutput55.UseVisualStyleBackColor = True
        '
        'cbOutput54
        '
        Me.cbOutput54.AutoSize = True
        Me.cbOutput54.Location = New System.Drawing.Point(166, 124)
        Me.cbOutput54.Name = "cbOutput54"
        Me.cbOutput54.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput54.TabIndex = 53
        Me.cbOutput54.Text = "54"
        Me.cbOutput54.UseVisualStyleBackColor = True
        '
        'cbOutput53
        '
        Me.cbOutput53.AutoSize = True
        Me.cbOutput53.Location = New System.Drawing.Point(166, 104)
        Me.cbOutput53.Name = "cbOutput53"
        Me.cbOutput53.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput53.TabIndex = 52
        Me.cbOutput53.Text = "53"
        Me.cbOutput53.UseVisualStyleBackColor = True
        '
        'cbOutput52
        '
        Me.cbOutput52.AutoSize = True
        Me.cbOutput52.Location = New System.Drawing.Point(166, 84)
        Me.cbOutput52.Name = "cbOutput52"
        Me.cbOutput52.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput52.TabIndex = 51
        Me.cbOutput52.Text = "52"
        Me.cbOutput52.UseVisualStyleBackColor = True
        '
        'cbOutput51
        '
        Me.cbOutput51.AutoSize = True
        Me.cbOutput51.Location = New System.Drawing.Point(166, 64)
        Me.cbOutput51.Name = "cbOutput51"
        Me.cbOutput51.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput51.TabIndex = 50
        Me.cbOutput51.Text = "51"
        Me.cbOutput51.UseVisualStyleBackColor = True
        '
        'cbOutput50
        '
        Me.cbOutput50.AutoSize = True
        Me.cbOutput50.Location = New System.Drawing.Point(166, 44)
        Me.cbOutput50.Name = "cbOutput50"
        Me.cbOutput50.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput50.TabIndex = 49
        Me.cbOutput50.Text = "50"
        Me.cbOutput50.UseVisualStyleBackColor = True
        '
        'cbOutput49
        '
        Me.cbOutput49.AutoSize = True
        Me.cbOutput49.Location = New System.Drawing.Point(166, 24)
        Me.cbOutput49.Name = "cbOutput49"
        Me.cbOutput49.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput49.TabIndex = 48
        Me.cbOutput49.Text = "49"
        Me.cbOutput49.UseVisualStyleBackColor = True
        '
        'cbOutput48
        '
        Me.cbOutput48.AutoSize = True
        Me.cbOutput48.Location = New System.Drawing.Point(118, 324)
        Me.cbOutput48.Name = "cbOutput48"
        Me.cbOutput48.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput48.TabIndex = 47
        Me.cbOutput48.Text = "48"
        Me.cbOutput48.UseVisualStyleBackColor = True
        '
        'cbOutput47
        '
        Me.cbOutput47.AutoSize = True
        Me.cbOutput47.Location = New System.Drawing.Point(118, 304)
        Me.cbOutput47.Name = "cbOutput47"
        Me.cbOutput47.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput47.TabIndex = 46
        Me.cbOutput47.Text = "47"
        Me.cbOutput47.UseVisualStyleBackColor = True
        '
        'cbOutput46
        '
        Me.cbOutput46.AutoSize = True
        Me.cbOutput46.Location = New System.Drawing.Point(118, 284)
        Me.cbOutput46.Name = "cbOutput46"
        Me.cbOutput46.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput46.TabIndex = 45
        Me.cbOutput46.Text = "46"
        Me.cbOutput46.UseVisualStyleBackColor = True
        '
        'cbOutput45
        '
        Me.cbOutput45.AutoSize = True
        Me.cbOutput45.Location = New System.Drawing.Point(118, 264)
        Me.cbOutput45.Name = "cbOutput45"
        Me.cbOutput45.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput45.TabIndex = 44
        Me.cbOutput45.Text = "45"
        Me.cbOutput45.UseVisualStyleBackColor = True
        '
        'cbOutput44
        '
        Me.cbOutput44.AutoSize = True
        Me.cbOutput44.Location = New System.Drawing.Point(118, 244)
        Me.cbOutput44.Name = "cbOutput44"
        Me.cbOutput44.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput44.TabIndex = 43
        Me.cbOutput44.Text = "44"
        Me.cbOutput44.UseVisualStyleBackColor = True
        '
        'cbOutput43
        '
        Me.cbOutput43.AutoSize = True
        Me.cbOutput43.Location = New System.Drawing.Point(118, 224)
        Me.cbOutput43.Name = "cbOutput43"
        Me.cbOutput43.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput43.TabIndex = 42
        Me.cbOutput43.Text = "43"
        Me.cbOutput43.UseVisualStyleBackColor = True
        '
        'cbOutput42
        '
        Me.cbOutput42.AutoSize = True
        Me.cbOutput42.Location = New System.Drawing.Point(118, 204)
        Me.cbOutput42.Name = "cbOutput42"
        Me.cbOutput42.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput42.TabIndex = 41
        Me.cbOutput42.Text = "42"
        Me.cbOutput42.UseVisualStyleBackColor = True
        '
        'cbOutput41
        '
        Me.cbOutput41.AutoSize = True
        Me.cbOutput41.Location = New System.Drawing.Point(118, 184)
        Me.cbOutput41.Name = "cbOutput41"
        Me.cbOutput41.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput41.TabIndex = 40
        Me.cbOutput41.Text = "41"
        Me.cbOutput41.UseVisualStyleBackColor = True
        '
        'cbOutput40
        '
        Me.cbOutput40.AutoSize = True
        Me.cbOutput40.Location = New System.Drawing.Point(118, 164)
        Me.cbOutput40.Name = "cbOutput40"
        Me.cbOutput40.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput40.TabIndex = 39
        Me.cbOutput40.Text = "40"
        Me.cbOutput40.UseVisualStyleBackColor = True
        '
        'cbOutput39
        '
        Me.cbOutput39.AutoSize = True
        Me.cbOutput39.Location = New System.Drawing.Point(118, 144)
        Me.cbOutput39.Name = "cbOutput39"
        Me.cbOutput39.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput39.TabIndex = 38
        Me.cbOutput39.Text = "39"
        Me.cbOutput39.UseVisualStyleBackColor = True
        '
        'cbOutput38
        '
        Me.cbOutput38.AutoSize = True
        Me.cbOutput38.Location = New System.Drawing.Point(118, 124)
        Me.cbOutput38.Name = "cbOutput38"
        Me.cbOutput38.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput38.TabIndex = 37
        Me.cbOutput38.Text = "38"
        Me.cbOutput38.UseVisualStyleBackColor = True
        '
        'cbOutput37
        '
        Me.cbOutput37.AutoSize = True
        Me.cbOutput37.Location = New System.Drawing.Point(118, 104)
        Me.cbOutput37.Name = "cbOutput37"
        Me.cbOutput37.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput37.TabIndex = 36
        Me.cbOutput37.Text = "37"
        Me.cbOutput37.UseVisualStyleBackColor = True
        '
        'cbOutput36
        '
        Me.cbOutput36.AutoSize = True
        Me.cbOutput36.Location = New System.Drawing.Point(118, 84)
        Me.cbOutput36.Name = "cbOutput36"
        Me.cbOutput36.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput36.TabIndex = 35
        Me.cbOutput36.Text = "36"
        Me.cbOutput36.UseVisualStyleBackColor = True
        '
        'cbOutput35
        '
        Me.cbOutput35.AutoSize = True
        Me.cbOutput35.Location = New System.Drawing.Point(118, 64)
        Me.cbOutput35.Name = "cbOutput35"
        Me.cbOutput35.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput35.TabIndex = 34
        Me.cbOutput35.Text = "35"
        Me.cbOutput35.UseVisualStyleBackColor = True
        '
        'cbOutput34
        '
        Me.cbOutput34.AutoSize = True
        Me.cbOutput34.Location = New System.Drawing.Point(118, 44)
        Me.cbOutput34.Name = "cbOutput34"
        Me.cbOutput34.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput34.TabIndex = 33
        Me.cbOutput34.Text = "34"
        Me.cbOutput34.UseVisualStyleBackColor = True
        '
        'cbOutput33
        '
        Me.cbOutput33.AutoSize = True
        Me.cbOutput33.Location = New System.Drawing.Point(118, 24)
        Me.cbOutput33.Name = "cbOutput33"
        Me.cbOutput33.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput33.TabIndex = 32
        Me.cbOutput33.Text = "33"
        Me.cbOutput33.UseVisualStyleBackColor = True
        '
        'cbOutput32
        '
        Me.cbOutput32.AutoSize = True
        Me.cbOutput32.Location = New System.Drawing.Point(68, 324)
        Me.cbOutput32.Name = "cbOutput32"
        Me.cbOutput32.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput32.TabIndex = 31
        Me.cbOutput32.Text = "32"
        Me.cbOutput32.UseVisualStyleBackColor = True
        '
        'cbOutput31
        '
        Me.cbOutput31.AutoSize = True
        Me.cbOutput31.Location = New System.Drawing.Point(68, 304)
        Me.cbOutput31.Name = "cbOutput31"
        Me.cbOutput31.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput31.TabIndex = 30
        Me.cbOutput31.Text = "31"
        Me.cbOutput31.UseVisualStyleBackColor = True
        '
        'cbOutput30
        '
        Me.cbOutput30.AutoSize = True
        Me.cbOutput30.Location = New System.Drawing.Point(68, 284)
        Me.cbOutput30.Name = "cbOutput30"
        Me.cbOutput30.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput30.TabIndex = 29
        Me.cbOutput30.Text = "30"
        Me.cbOutput30.UseVisualStyleBackColor = True
        '
        'cbOutput29
        '
        Me.cbOutput29.AutoSize = True
        Me.cbOutput29.Location = New System.Drawing.Point(68, 264)
        Me.cbOutput29.Name = "cbOutput29"
        Me.cbOutput29.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput29.TabIndex = 28
        Me.cbOutput29.Text = "29"
        Me.cbOutput29.UseVisualStyleBackColor = True
        '
        'cbOutput28
        '
        Me.cbOutput28.AutoSize = True
        Me.cbOutput28.Location = New System.Drawing.Point(68, 244)
        Me.cbOutput28.Name = "cbOutput28"
        Me.cbOutput28.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput28.TabIndex = 27
        Me.cbOutput28.Text = "28"
        Me.cbOutput28.UseVisualStyleBackColor = True
        '
        'cbOutput27
        '
        Me.cbOutput27.AutoSize = True
        Me.cbOutput27.Location = New System.Drawing.Point(68, 224)
        Me.cbOutput27.Name = "cbOutput27"
        Me.cbOutput27.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput27.TabIndex = 26
        Me.cbOutput27.Text = "27"
        Me.cbOutput27.UseVisualStyleBackColor = True
        '
        'cbOutput26
        '
        Me.cbOutput26.AutoSize = True
        Me.cbOutput26.Location = New System.Drawing.Point(68, 204)
        Me.cbOutput26.Name = "cbOutput26"
        Me.cbOutput26.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput26.TabIndex = 25
        Me.cbOutput26.Text = "26"
        Me.cbOutput26.UseVisualStyleBackColor = True
        '
        'cbOutput25
        '
        Me.cbOutput25.AutoSize = True
        Me.cbOutput25.Location = New System.Drawing.Point(68, 184)
        Me.cbOutput25.Name = "cbOutput25"
        Me.cbOutput25.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput25.TabIndex = 24
        Me.cbOutput25.Text = "25"
        Me.cbOutput25.UseVisualStyleBackColor = True
        '
        'cbOutput24
        '
        Me.cbOutput24.AutoSize = True
        Me.cbOutput24.Location = New System.Drawing.Point(68, 164)
        Me.cbOutput24.Name = "cbOutput24"
        Me.cbOutput24.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput24.TabIndex = 23
        Me.cbOutput24.Text = "24"
        Me.cbOutput24.UseVisualStyleBackColor = True
        '
        'cbOutput23
        '
        Me.cbOutput23.AutoSize = True
        Me.cbOutput23.Location = New System.Drawing.Point(68, 144)
        Me.cbOutput23.Name = "cbOutput23"
        Me.cbOutput23.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput23.TabIndex = 22
        Me.cbOutput23.Text = "23"
        Me.cbOutput23.UseVisualStyleBackColor = True
        '
        'cbOutput22
        '
        Me.cbOutput22.AutoSize = True
        Me.cbOutput22.Location = New System.Drawing.Point(68, 124)
        Me.cbOutput22.Name = "cbOutput22"
        Me.cbOutput22.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput22.TabIndex = 21
        Me.cbOutput22.Text = "22"
        Me.cbOutput22.UseVisualStyleBackColor = True
        '
        'cbOutput21
        '
        Me.cbOutput21.AutoSize = True
        Me.cbOutput21.Location = New System.Drawing.Point(68, 104)
        Me.cbOutput21.Name = "cbOutput21"
        Me.cbOutput21.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput21.TabIndex = 20
        Me.cbOutput21.Text = "21"
        Me.cbOutput21.UseVisualStyleBackColor = True
        '
        'cbOutput20
        '
        Me.cbOutput20.AutoSize = True
        Me.cbOutput20.Location = New System.Drawing.Point(68, 84)
        Me.cbOutput20.Name = "cbOutput20"
        Me.cbOutput20.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput20.TabIndex = 19
        Me.cbOutput20.Text = "20"
        Me.cbOutput20.UseVisualStyleBackColor = True
        '
        'cbOutput19
        '
        Me.cbOutput19.AutoSize = True
        Me.cbOutput19.Location = New System.Drawing.Point(68, 64)
        Me.cbOutput19.Name = "cbOutput19"
        Me.cbOutput19.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput19.TabIndex = 18
        Me.cbOutput19.Text = "19"
        Me.cbOutput19.UseVisualStyleBackColor = True
        '
        'cbOutput18
        '
        Me.cbOutput18.AutoSize = True
        Me.cbOutput18.Location = New System.Drawing.Point(68, 44)
        Me.cbOutput18.Name = "cbOutput18"
        Me.cbOutput18.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput18.TabIndex = 17
        Me.cbOutput18.Text = "18"
        Me.cbOutput18.UseVisualStyleBackColor = True
        '
        'cbOutput17
        '
        Me.cbOutput17.AutoSize = True
        Me.cbOutput17.Location = New System.Drawing.Point(68, 24)
        Me.cbOutput17.Name = "cbOutput17"
        Me.cbOutput17.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput17.TabIndex = 16
        Me.cbOutput17.Text = "17"
        Me.cbOutput17.UseVisualStyleBackColor = True
        '
        'cbOutput16
        '
        Me.cbOutput16.AutoSize = True
        Me.cbOutput16.Location = New System.Drawing.Point(17, 324)
        Me.cbOutput16.Name = "cbOutput16"
        Me.cbOutput16.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput16.TabIndex = 15
        Me.cbOutput16.Text = "16"
        Me.cbOutput16.UseVisualStyleBackColor = True
        '
        'cbOutput15
        '
        Me.cbOutput15.AutoSize = True
        Me.cbOutput15.Location = New System.Drawing.Point(17, 304)
        Me.cbOutput15.Name = "cbOutput15"
        Me.cbOutput15.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput15.TabIndex = 14
        Me.cbOutput15.Text = "15"
        Me.cbOutput15.UseVisualStyleBackColor = True
        '
        'cbOutput14
        '
        Me.cbOutput14.AutoSize = True
        Me.cbOutput14.Location = New System.Drawing.Point(17, 284)
        Me.cbOutput14.Name = "cbOutput14"
        Me.cbOutput14.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput14.TabIndex = 13
        Me.cbOutput14.Text = "14"
        Me.cbOutput14.UseVisualStyleBackColor = True
        '
        'cbOutput13
        '
        Me.cbOutput13.AutoSize = True
        Me.cbOutput13.Location = New System.Drawing.Point(17, 264)
        Me.cbOutput13.Name = "cbOutput13"
        Me.cbOutput13.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput13.TabIndex = 12
        Me.cbOutput13.Text = "13"
        Me.cbOutput13.UseVisualStyleBackColor = True
        '
        'cbOutput12
        '
        Me.cbOutput12.AutoSize = True
        Me.cbOutput12.Location = New System.Drawing.Point(17, 244)
        Me.cbOutput12.Name = "cbOutput12"
        Me.cbOutput12.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput12.TabIndex = 11
        Me.cbOutput12.Text = "12"
        Me.cbOutput12.UseVisualStyleBackColor = True
        '
        'cbOutput11
        '
        Me.cbOutput11.AutoSize = True
        Me.cbOutput11.Location = New System.Drawing.Point(17, 224)
        Me.cbOutput11.Name = "cbOutput11"
        Me.cbOutput11.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput11.TabIndex = 10
        Me.cbOutput11.Text = "11"
        Me.cbOutput11.UseVisualStyleBackColor = True
        '
        'cbOutput10
        '
        Me.cbOutput10.AutoSize = True
        Me.cbOutput10.Location = New System.Drawing.Point(17, 204)
        Me.cbOutput10.Name = "cbOutput10"
        Me.cbOutput10.Size = New System.Drawing.Size(38, 17)
        Me.cbOutput10.TabIndex = 9
        Me.cbOutput10.Text = "10"
        Me.cbOutput10.UseVisualStyleBackColor = True
        '
        'cbOutput9
        '
        Me.cbOutput9.AutoSize = True
        Me.cbOutput9.Location = New System.Drawing.Point(17, 184)
        Me.cbOutput9.Name = "cbOutput9"
        Me.cbOutput9.Size = New System.Drawing.Size(32, 17)
        Me.cbOutput9.TabIndex = 8
        Me.cbOutput9.Text = "9"
        Me.cbOutput9.UseVisualStyleBackColor = True
        '
        'cbOutput8
        '
        Me.cbOutput8.AutoSize = True
        Me.cbOutput8.Location = New System.Drawing.Point(17, 164)
        Me.cbOutput8.Name = "cbOutput8"
        Me.cbOutput8.Size = New System.Drawing.Size(32, 17)
        Me.cbOutput8.TabIndex = 7
        Me.cbOutput8.Text = "8"
        Me.cbOutput8.UseVisualStyleBackColor = True
        '
        'cbOutput7
        '
        Me.cbOutput7.AutoSize = True
        Me.cbOutput7.Location = New System.Drawing.Point(17, 144)
        Me.cbOutput7.Name = "cbOutput7"
        Me.cbOutput7.Size = New System.Drawing.Size(32, 17)
        Me.cbOutput7.TabIndex = 6
        Me.cbOutput7.Text = "7"
        Me.cbOutput7.UseVisualStyleBackColor = True
        '
        'cbOutput6
        '
        Me.cbOutput6.AutoSize = True
        Me.cbOutput6.Location = New System.Drawing.Point(17, 124)
        Me.cbOutput6.Name = "cbOutput6"
        Me.cbOutput6.Size = New System.Drawing.Size(32, 17)
        Me.cbOutput6.TabIndex = 5
        Me.cbOutput6.Text = "6"
        Me.cbOutput6.UseVisualStyleBackColor = True
        '
        'cbOutput5
        '
        Me.cbOutput5.AutoSize = True
        Me.cbOutput5.Location = New System.Drawing.Point(17, 104)
        Me.cbOutput5.Name = "cbOutput5"
        Me.cbOutput5.Size = New System.Drawing.Size(32, 17)
        Me.cbOutput5.TabIndex = 4
        Me.cbOutput5.Text = "5"
        Me.cbOutput5.UseVisualStyleBackColor = True
        '
        'cbOutput4
        '
        Me.cbOutput4.AutoSize = True
        Me.cbOutput4.Location = New System.Drawing.Point(17, 84)
        Me.cbOutput4.Name = "cbOutput4"
        Me.cbOutput4.Size = New System.Drawing.Size(32, 17)
        Me.cbOutput4.TabIndex = 3
        Me.cbOutput4.Text = "4"
        Me.cbOutput4.UseVisualStyleBackColor = True
        '
        'cbOutput3
        '
        Me.cbOutput3.AutoSize = True
        Me.cbOutput3.Location = New System.Drawing.Point(17, 64)
        Me.cbOutput3.Name = "cbOutput3"
        Me.cbOutput3.Size = New System.Drawing.Size(32, 17)
        Me.cbOutput3.TabIndex = 2
        Me.cbOutput3.Text = "3"
        Me.cbOutput3.UseVisualStyleBackColor = True
        '
        'cbOutput2
        '
        Me.cbOutput2.AutoSize = True
        Me.cbOutput2.Location = New System.Drawing.Point(17, 44)
        Me.cbOutput2.Name = "cbOutput2"
        Me.cbOutput2.Size = New System.Drawing.Size(32, 17)
        Me.cbOutput2.TabIndex = 1
        Me.cbOutput2.Text = "2"
        Me.cbOutput2.UseVisualStyleBackColor = True
        '
        'cbOutput1
        '
        Me.cbOutput1.AutoSize = True
        Me.cbOutput1.Location = New System.Drawing.Point(17, 24)
        Me.cbOutput1.Name = "cbOutput1"
        Me.cbOutput1.Size = New System.Drawing.Size(32, 17)
        Me.cbOutput1.TabIndex = 0
        Me.cbOutput1.Text = "1"
        Me.cbOutput1.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.dataGridViewInputs)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(424, 356)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Digital Inputs"
        '
        'dataGridViewInputs
        '
        Me.dataGridViewInputs.AllowUserToAddRows = False
        Me.dataGridViewInputs.AllowUserToDeleteRows = False
        Me.dataGridViewInputs.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dataGridViewInputs.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnInputs1_16, Me.ColumnInputs17_32, Me.ColumnInputs33_48, Me.Column49_64, Me.Column65_80, Me.Column81_96, Me.Column97_112, Me.Column113_128})
        Me.dataGridViewInputs.Location = New System.Drawing.Point(6, 19)
        Me.dataGridViewInputs.Name = "dataGridViewInputs"
        Me.dataGridViewInputs.ReadOnly = True
        Me.dataGridViewInputs.RowTemplate.Height = 18
        Me.dataGridViewInputs.Size = New System.Drawing.Size(412, 326)
        Me.dataGridViewInputs.TabIndex = 0
        '
        'ColumnInputs1_16
        '
        Me.ColumnInputs1_16.HeaderText = "1"
        Me.ColumnInputs1_16.Name = "ColumnInputs1_16"
        Me.ColumnInputs1_16.ReadOnly = True
        Me.ColumnInputs1_16.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ColumnInputs1_16.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.ColumnInputs1_16.Width = 40
        '
        'ColumnInputs17_32
        '
        Me.ColumnInputs17_32.HeaderText = "17"
        Me.ColumnInputs17_32.Name = "ColumnInputs17_32"
        Me.ColumnInputs17_32.ReadOnly = True
        Me.ColumnInputs17_32.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ColumnInputs17_32.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.ColumnInputs17_32.Width = 40
        '
        'ColumnInputs33_48
        '
        Me.ColumnInputs33_48.HeaderText = "33"
        Me.ColumnInputs33_48.Name = "ColumnInputs33_48"
        Me.ColumnInputs33_48.ReadOnly = True
        Me.ColumnInputs33_48.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ColumnInputs33_48.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.ColumnInputs33_48.Width = 40
        '
        'Column49_64
        '
        Me.Column49_64.HeaderText = "49"
        Me.Column49_64.Name = "Column49_64"
        Me.Column49_64.ReadOnly = True
        Me.Column49_64.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column49_64.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column49_64.Width = 40
        '
        'Column65_80
        '
        Me.Column65_80.HeaderText = "65"
        Me.Column65_80.Name = "Column65_80"
        Me.Column65_80.ReadOnly = True
        Me.Column65_80.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column65_80.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column65_80.Width = 40
        '
        'Column81_96
        '
        Me.Column81_96.HeaderText = "81"
        Me.Column81_96.Name = "Column81_96"
        Me.Column81_96.ReadOnly = True
        Me.Column81_96.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column81_96.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column81_96.Width = 40
        '
        'Column97_112
        '
        Me.Column97_112.HeaderText = "97"
        Me.Column97_112.Name = "Column97_112"
        Me.Column97_112.ReadOnly = True
        Me.Column97_112.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column97_112.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column97_112.Width = 40
        '
        'Column113_128
        '
        Me.Column113_128.HeaderText = "113"
        Me.Column113_128.Name = "Column113_128"
        Me.Column113_128.ReadOnly = True
        Me.Column113_128.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column113_128.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column113_128.Width = 40
        '
        'tabPageDynamic
        '
        Me.tabPageDynamic.Controls.Add(Me.GroupBox8)
        Me.tabPageDynamic.Controls.Add(Me.GroupBox7)
        Me.tabPageDynamic.Controls.Add(Me.GroupBox6)
        Me.tabPageDynamic.Controls.Add(Me.GroupBox5)
        Me.tabPageDynamic.Controls.Add(Me.cbDynProbeUsedT32)
        Me.tabPageDynamic.Controls.Add(Me.cbDynProbeUsedT31)
        Me.tabPageDynamic.Controls.Add(Me.cbDynProbeUsedT30)
        Me.tabPageDynamic.Controls.Add(Me.cbDynProbeUsedT29)
        Me.tabPageDynamic.Controls.Add(Me.cbDynProbeUsedT28)
        Me.tabPageDynamic.Controls.Add(Me.cbDynProbeUsedT27)
        Me.tabPageDynamic.Controls.Add(Me.cbDynProbeUsedT26)
        Me.tabPageDynamic.Controls.Add(Me.cbDynProbeUsedT25)
        Me.tabPageDynamic.Controls.Add(Me.cbDynProbeUsedT24)
        Me.tabPageDynamic.Controls.Add(Me.cbDynProbeUsedT23)
        Me.tabPageDynamic.Controls.Add(Me.cbDynProbeUsedT22)
        Me.tabPageDynamic.Controls.Add(Me.cbDynProbeUsedT21)
        Me.tabPageDynamic.Controls.Add(Me.cbDynProbeUsedT20)
        Me.tabPageDynamic.Controls.Add(Me.cbDynProbeUsedT19)
        Me.tabPageDynamic.Controls.Add(Me.cbDynProbeUsedT18)
        Me.tabPageDynamic.Controls.Add(Me.cbDynProbeUsedT17)
        Me.tabPageDynamic.Controls.Add(Me.cbDynProbeUsedT16)
        Me.tabPageDynamic.Controls.Add(Me.cbDynProbeUsedT15)
        Me.tabPageDynamic.Controls.Add(Me.cbDynProbeUsedT14)
        Me.tabPageDynamic.Controls.Add(Me.cbDynProbeUsedT13)
        Me.tabPageDynamic.Controls.Add(Me.cbDynProbeUsedT12)
        Me.tabPageDynamic.Controls.Add(Me.cbDynProbeUsedT11)
        Me.tabPageDynamic.Controls.Add(Me.cbDynProbeUsedT10)
        Me.tabPageDynamic.Controls.Add(Me.cbDynProbeUsedT9)
        Me.tabPageDynamic.Controls.Add(Me.cbDynProbeUsedT8)
        Me.tabPageDynamic.Controls.Add(Me.cbDynProbeUsedT7)
        Me.tabPageDynamic.Controls.Add(Me.cbDynProbeUsedT6)
        Me.tabPageDynamic.Controls.Add(Me.cbDynProbeUsedT5)
        Me.tabPageDynamic.Controls.Add(Me.cbDynProbeUsedT4)
        Me.tabPageDynamic.Controls.Add(Me.cbDynProbeUsedT3)
        Me.tabPageDynamic.Controls.Add(Me.cbDynProbeUsedT2)
        Me.tabPageDynamic.Controls.Add(Me.cbDynProbeUsedT1)
        Me.tabPageDynamic.Controls.Add(Me.Label9)
        Me.tabPageDynamic.Location = New System.Drawing.Point(4, 22)
        Me.tabPageDynamic.Name = "tabPageDynamic"
        Me.tabPageDynamic.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPageDynamic.Size = New System.Drawing.Size(865, 401)
        Me.tabPageDynamic.TabIndex = 3
        Me.tabPageDynamic.Text = "Dynamic Measurement"
        Me.tabPageDynamic.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.btnDynValuesStore)
        Me.GroupBox8.Controls.Add(Me.lbDynBytesReceived)
        Me.GroupBox8.Controls.Add(Me.lbDynValuesReceived)
        Me.GroupBox8.Controls.Add(Me.lbDynBytesPerChannelReceived)
        Me.GroupBox8.Controls.Add(Me.lbDynValuesPerChannelReceived)
        Me.GroupBox8.Location = New System.Drawing.Point(580, 246)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(265, 149)
        Me.GroupBox8.TabIndex = 36
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Measurement values"
        '
        'btnDynValuesStore
        '
        Me.btnDynValuesStore.Enabled = False
        Me.btnDynValuesStore.Location = New System.Drawing.Point(13, 115)
        Me.btnDynValuesStore.Name = "btnDynValuesStore"
        Me.btnDynValuesStore.Size = New System.Drawing.Size(240, 23)
        Me.btnDynValuesStore.TabIndex = 7
        Me.btnDynValuesStore.Text = "Store to DynValues.csv"
        Me.btnDynValuesStore.UseVisualStyleBackColor = True
        '
        'lbDynBytesReceived
        '
        Me.lbDynBytesReceived.AutoSize = True
        Me.lbDynBytesReceived.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbDynBytesReceived.Location = New System.Drawing.Point(10, 86)
        Me.lbDynBytesReceived.Name = "lbDynBytesReceived"
        Me.lbDynBytesReceived.Size = New System.Drawing.Size(112, 17)
        Me.lbDynBytesReceived.TabIndex = 6
        Me.lbDynBytesReceived.Text = "0 bytes received"
        '
        'lbDynValuesReceived
        '
        Me.lbDynValuesReceived.AutoSize = True
        Me.lbDynValuesReceived.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbDynValuesReceived.Location = New System.Drawing.Point(10, 65)
        Me.lbDynValuesReceived.Name = "lbDynValuesReceived"
        Me.lbDynValuesReceived.Size = New System.Drawing.Size(119, 17)
        Me.lbDynValuesReceived.TabIndex = 5
        Me.lbDynValuesReceived.Text = "0 values received"
        '
        'lbDynBytesPerChannelReceived
        '
        Me.lbDynBytesPerChannelReceived.AutoSize = True
        Me.lbDynBytesPerChannelReceived.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbDynBytesPerChannelReceived.Location = New System.Drawing.Point(10, 42)
        Me.lbDynBytesPerChannelReceived.Name = "lbDynBytesPerChannelReceived"
        Me.lbDynBytesPerChannelReceived.Size = New System.Drawing.Size(191, 17)
        Me.lbDynBytesPerChannelReceived.TabIndex = 4
        Me.lbDynBytesPerChannelReceived.Text = "0 bytes per channel received"
        '
        'lbDynValuesPerChannelReceived
        '
        Me.lbDynValuesPerChannelReceived.AutoSize = True
        Me.lbDynValuesPerChannelReceived.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbDynValuesPerChannelReceived.Location = New System.Drawing.Point(10, 20)
        Me.lbDynValuesPerChannelReceived.Name = "lbDynValuesPerChannelReceived"
        Me.lbDynValuesPerChannelReceived.Size = New System.Drawing.Size(198, 17)
        Me.lbDynValuesPerChannelReceived.TabIndex = 3
        Me.lbDynValuesPerChannelReceived.Text = "0 values per channel received"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.cbDyn1BufferFull)
        Me.GroupBox7.Controls.Add(Me.cbDyn1ReadActive)
        Me.GroupBox7.Controls.Add(Me.cbDyn1ValueStored)
        Me.GroupBox7.Controls.Add(Me.cbDyn1WasActive)
        Me.GroupBox7.Controls.Add(Me.cbDyn1Active)
        Me.GroupBox7.Controls.Add(Me.cbDynTrg1EventOccured)
        Me.GroupBox7.Controls.Add(Me.cbDynTrg1WasActive)
        Me.GroupBox7.Controls.Add(Me.cbDynTrg1Active)
        Me.GroupBox7.Location = New System.Drawing.Point(580, 8)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(265, 228)
        Me.GroupBox7.TabIndex = 35
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Measurement status"
        '
        'cbDyn1BufferFull
        '
        Me.cbDyn1BufferFull.AutoSize = True
        Me.cbDyn1BufferFull.Location = New System.Drawing.Point(13, 188)
        Me.cbDyn1BufferFull.Name = "cbDyn1BufferFull"
        Me.cbDyn1BufferFull.Size = New System.Drawing.Size(191, 17)
        Me.cbDyn1BufferFull.TabIndex = 7
        Me.cbDyn1BufferFull.Text = "Dynamic measurement 1: buffer full"
        Me.cbDyn1BufferFull.UseVisualStyleBackColor = True
        '
        'cbDyn1ReadActive
        '
        Me.cbDyn1ReadActive.AutoSize = True
        Me.cbDyn1ReadActive.Location = New System.Drawing.Point(13, 165)
        Me.cbDyn1ReadActive.Name = "cbDyn1ReadActive"
        Me.cbDyn1ReadActive.Size = New System.Drawing.Size(249, 17)
        Me.cbDyn1ReadActive.TabIndex = 6
        Me.cbDyn1ReadActive.Text = "Dynamic measurement 1: reading values active"
        Me.cbDyn1ReadActive.UseVisualStyleBackColor = True
        '
        'cbDyn1ValueStored
        '
        Me.cbDyn1ValueStored.AutoSize = True
        Me.cbDyn1ValueStored.Location = New System.Drawing.Point(13, 142)
        Me.cbDyn1ValueStored.Name = "cbDyn1ValueStored"
        Me.cbDyn1ValueStored.Size = New System.Drawing.Size(251, 17)
        Me.cbDyn1ValueStored.TabIndex = 5
        Me.cbDyn1ValueStored.Text = "Dynamic measurement 1: min 1 value measured"
        Me.cbDyn1ValueStored.UseVisualStyleBackColor = True
        '
        'cbDyn1WasActive
        '
        Me.cbDyn1WasActive.AutoSize = True
        Me.cbDyn1WasActive.Location = New System.Drawing.Point(13, 119)
        Me.cbDyn1WasActive.Name = "cbDyn1WasActive"
        Me.cbDyn1WasActive.Size = New System.Drawing.Size(196, 17)
        Me.cbDyn1WasActive.TabIndex = 4
        Me.cbDyn1WasActive.Text = "Dynamic measurement 1 was active"
        Me.cbDyn1WasActive.UseVisualStyleBackColor = True
        '
        'cbDyn1Active
        '
        Me.cbDyn1Active.AutoSize = True
        Me.cbDyn1Active.Location = New System.Drawing.Point(13, 96)
        Me.cbDyn1Active.Name = "cbDyn1Active"
        Me.cbDyn1Active.Size = New System.Drawing.Size(174, 17)
        Me.cbDyn1Active.TabIndex = 3
        Me.cbDyn1Active.Text = "Dynamic measurement 1 active"
        Me.cbDyn1Active.UseVisualStyleBackColor = True
        '
        'cbDynTrg1EventOccured
        '
        Me.cbDynTrg1EventOccured.AutoSize = True
        Me.cbDynTrg1EventOccured.Location = New System.Drawing.Point(13, 73)
        Me.cbDynTrg1EventOccured.Name = "cbDynTrg1EventOccured"
        Me.cbDynTrg1EventOccured.Size = New System.Drawing.Size(208, 17)
        Me.cbDynTrg1EventOccured.TabIndex = 2
        Me.cbDynTrg1EventOccured.Text = "Trigger 1: min 1 Trigger-Event occured"
        Me.cbDynTrg1EventOccured.UseVisualStyleBackColor = True
        '
        'cbDynTrg1WasActive
        '
        Me.cbDynTrg1WasActive.AutoSize = True
        Me.cbDynTrg1WasActive.Location = New System.Drawing.Point(13, 50)
        Me.cbDynTrg1WasActive.Name = "cbDynTrg1WasActive"
        Me.cbDynTrg1WasActive.Size = New System.Drawing.Size(122, 17)
        Me.cbDynTrg1WasActive.TabIndex = 1
        Me.cbDynTrg1WasActive.Text = "Trigger 1 was active"
        Me.cbDynTrg1WasActive.UseVisualStyleBackColor = True
        '
        'cbDynTrg1Active
        '
        Me.cbDynTrg1Active.AutoSize = True
        Me.cbDynTrg1Active.Location = New System.Drawing.Point(13, 26)
        Me.cbDynTrg1Active.Name = "cbDynTrg1Active"
        Me.cbDynTrg1Active.Size = New System.Drawing.Size(100, 17)
        Me.cbDynTrg1Active.TabIndex = 0
        Me.cbDynTrg1Active.Text = "Trigger 1 active"
        Me.cbDynTrg1Active.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.btnDynPosStart)
        Me.GroupBox6.Controls.Add(Me.nuDynPosTriggerStop)
        Me.GroupBox6.Controls.Add(Me.nuDynPosTriggerDistance)
        Me.GroupBox6.Controls.Add(Me.nuDynPosTriggerStart)
        Me.GroupBox6.Controls.Add(Me.nudDynPosDivisor)
        Me.GroupBox6.Controls.Add(Me.cbDynPositionTrgChannel)
        Me.GroupBox6.Controls.Add(Me.nudDynPositionNValues)
        Me.GroupBox6.Controls.Add(Me.Label18)
        Me.GroupBox6.Controls.Add(Me.Label17)
        Me.GroupBox6.Controls.Add(Me.Label16)
        Me.GroupBox6.Controls.Add(Me.Label15)
        Me.GroupBox6.Controls.Add(Me.Label14)
        Me.GroupBox6.Controls.Add(Me.Label13)
        Me.GroupBox6.Location = New System.Drawing.Point(160, 205)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(395, 190)
        Me.GroupBox6.TabIndex = 34
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Position controlled"
        '
        'btnDynPosStart
        '
        Me.btnDynPosStart.Location = New System.Drawing.Point(302, 157)
        Me.btnDynPosStart.Name = "btnDynPosStart"
        Me.btnDynPosStart.Size = New System.Drawing.Size(87, 23)
        Me.btnDynPosStart.TabIndex = 14
        Me.btnDynPosStart.Text = "Start"
        Me.btnDynPosStart.UseVisualStyleBackColor = True
        '
        'nuDynPosTriggerStop
        '
        Me.nuDynPosTriggerStop.DecimalPlaces = 2
        Me.nuDynPosTriggerStop.Location = New System.Drawing.Point(167, 160)
        Me.nuDynPosTriggerStop.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nuDynPosTriggerStop.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nuDynPosTriggerStop.Name = "nuDynPosTriggerStop"
        Me.nuDynPosTriggerStop.Size = New System.Drawing.Size(120, 20)
        Me.nuDynPosTriggerStop.TabIndex = 13
        Me.nuDynPosTriggerStop.Value = New Decimal(New Integer() {20000, 0, 0, 0})
        '
        'nuDynPosTriggerDistance
        '
        Me.nuDynPosTriggerDistance.DecimalPlaces = 2
        Me.nuDynPosTriggerDistance.Location = New System.Drawing.Point(167, 134)
        Me.nuDynPosTriggerDistance.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nuDynPosTriggerDistance.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nuDynPosTriggerDistance.Name = "nuDynPosTriggerDistance"
        Me.nuDynPosTriggerDistance.Size = New System.Drawing.Size(120, 20)
        Me.nuDynPosTriggerDistance.TabIndex = 12
        Me.nuDynPosTriggerDistance.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'nuDynPosTriggerStart
        '
        Me.nuDynPosTriggerStart.DecimalPlaces = 2
        Me.nuDynPosTriggerStart.Location = New System.Drawing.Point(167, 108)
        Me.nuDynPosTriggerStart.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nuDynPosTriggerStart.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nuDynPosTriggerStart.Name = "nuDynPosTriggerStart"
        Me.nuDynPosTriggerStart.Size = New System.Drawing.Size(120, 20)
        Me.nuDynPosTriggerStart.TabIndex = 11
        '
        'nudDynPosDivisor
        '
        Me.nudDynPosDivisor.DecimalPlaces = 2
        Me.nudDynPosDivisor.Location = New System.Drawing.Point(167, 82)
        Me.nudDynPosDivisor.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nudDynPosDivisor.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.nudDynPosDivisor.Name = "nudDynPosDivisor"
        Me.nudDynPosDivisor.Size = New System.Drawing.Size(120, 20)
        Me.nudDynPosDivisor.TabIndex = 10
        Me.nudDynPosDivisor.Value = New Decimal(New Integer() {100, 0, 0, 131072})
        '
        'cbDynPositionTrgChannel
        '
        Me.cbDynPositionTrgChannel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbDynPositionTrgChannel.FormattingEnabled = True
        Me.cbDynPositionTrgChannel.Location = New System.Drawing.Point(167, 55)
        Me.cbDynPositionTrgChannel.Name = "cbDynPositionTrgChannel"
        Me.cbDynPositionTrgChannel.Size = New System.Drawing.Size(120, 21)
        Me.cbDynPositionTrgChannel.TabIndex = 9
        '
        'nudDynPositionNValues
        '
        Me.nudDynPositionNValues.Location = New System.Drawing.Point(167, 27)
        Me.nudDynPositionNValues.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nudDynPositionNValues.Name = "nudDynPositionNValues"
        Me.nudDynPositionNValues.Size = New System.Drawing.Size(120, 20)
        Me.nudDynPositionNValues.TabIndex = 8
        Me.nudDynPositionNValues.Value = New Decimal(New Integer() {10000, 0, 0, 0})
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(6, 160)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(85, 17)
        Me.Label18.TabIndex = 7
        Me.Label18.Text = "Trigger stop"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(6, 134)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(111, 17)
        Me.Label17.TabIndex = 6
        Me.Label17.Text = "Trigger distance"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(6, 108)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(86, 17)
        Me.Label16.TabIndex = 5
        Me.Label16.Text = "Trigger start"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(6, 82)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(99, 17)
        Me.Label15.TabIndex = 4
        Me.Label15.Text = "Trigger divisor"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(6, 54)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(108, 17)
        Me.Label14.TabIndex = 3
        Me.Label14.Text = "Trigger channel"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(6, 27)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(146, 17)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "Max number of values"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.btnDynTimeStart)
        Me.GroupBox5.Controls.Add(Me.Label12)
        Me.GroupBox5.Controls.Add(Me.Label11)
        Me.GroupBox5.Controls.Add(Me.rbDynTime10ms)
        Me.GroupBox5.Controls.Add(Me.rbDynTime1ms)
        Me.GroupBox5.Controls.Add(Me.rbDynTime100us)
        Me.GroupBox5.Controls.Add(Me.nudDynTimeNValues)
        Me.GroupBox5.Controls.Add(Me.Label10)
        Me.GroupBox5.Location = New System.Drawing.Point(160, 6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(395, 190)
        Me.GroupBox5.TabIndex = 33
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Time controlled"
        '
        'btnDynTimeStart
        '
        Me.btnDynTimeStart.Location = New System.Drawing.Point(302, 131)
        Me.btnDynTimeStart.Name = "btnDynTimeStart"
        Me.btnDynTimeStart.Size = New System.Drawing.Size(87, 23)
        Me.btnDynTimeStart.TabIndex = 8
        Me.btnDynTimeStart.Text = "Start"
        Me.btnDynTimeStart.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(11, 167)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(356, 13)
        Me.Label12.TabIndex = 7
        Me.Label12.Text = "Trigger stop is disabled. Its use makes no sense in ""time controlled"" mode."
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(11, 147)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(256, 13)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "Trigger start is set to 0. Can be adjusted if necessary."
        '
        'rbDynTime10ms
        '
        Me.rbDynTime10ms.AutoSize = True
        Me.rbDynTime10ms.Location = New System.Drawing.Point(11, 109)
        Me.rbDynTime10ms.Name = "rbDynTime10ms"
        Me.rbDynTime10ms.Size = New System.Drawing.Size(150, 17)
        Me.rbDynTime10ms.TabIndex = 5
        Me.rbDynTime10ms.TabStop = True
        Me.rbDynTime10ms.Text = "10 ms    |    100 Samples/s"
        Me.rbDynTime10ms.UseVisualStyleBackColor = True
        '
        'rbDynTime1ms
        '
        Me.rbDynTime1ms.AutoSize = True
        Me.rbDynTime1ms.Checked = True
        Me.rbDynTime1ms.Location = New System.Drawing.Point(11, 85)
        Me.rbDynTime1ms.Name = "rbDynTime1ms"
        Me.rbDynTime1ms.Size = New System.Drawing.Size(153, 17)
        Me.rbDynTime1ms.TabIndex = 4
        Me.rbDynTime1ms.TabStop = True
        Me.rbDynTime1ms.Text = "1 ms    |    1.000 Samples/s"
        Me.rbDynTime1ms.UseVisualStyleBackColor = True
        '
        'rbDynTime100us
        '
        Me.rbDynTime100us.AutoSize = True
        Me.rbDynTime100us.Location = New System.Drawing.Point(11, 62)
        Me.rbDynTime100us.Name = "rbDynTime100us"
        Me.rbDynTime100us.Size = New System.Drawing.Size(168, 17)
        Me.rbDynTime100us.TabIndex = 3
        Me.rbDynTime100us.Text = "0,1 ms    |    10.000 Samples/s"
        Me.rbDynTime100us.UseVisualStyleBackColor = True
        '
        'nudDynTimeNValues
        '
        Me.nudDynTimeNValues.Location = New System.Drawing.Point(167, 28)
        Me.nudDynTimeNValues.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nudDynTimeNValues.Name = "nudDynTimeNValues"
        Me.nudDynTimeNValues.Size = New System.Drawing.Size(120, 20)
        Me.nudDynTimeNValues.TabIndex = 2
        Me.nudDynTimeNValues.Value = New Decimal(New Integer() {10000, 0, 0, 0})
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(6, 28)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(146, 17)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Max number of values"
        '
        'cbDynProbeUsedT32
        '
        Me.cbDynProbeUsedT32.AutoSize = True
        Me.cbDynProbeUsedT32.Location = New System.Drawing.Point(65, 380)
        Me.cbDynProbeUsedT32.Name = "cbDynProbeUsedT32"
        Me.cbDynProbeUsedT32.Size = New System.Drawing.Size(45, 17)
        Me.cbDynProbeUsedT32.TabIndex = 32
        Me.cbDynProbeUsedT32.Text = "T32"
        Me.cbDynProbeUsedT32.UseVisualStyleBackColor = True
        '
        'cbDynProbeUsedT31
        '
        Me.cbDynProbeUsedT31.AutoSize = True
        Me.cbDynProbeUsedT31.Location = New System.Drawing.Point(65, 357)
        Me.cbDynProbeUsedT31.Name = "cbDynProbeUsedT31"
        Me.cbDynProbeUsedT31.Size = New System.Drawing.Size(45, 17)
        Me.cbDynProbeUsedT31.TabIndex = 31
        Me.cbDynProbeUsedT31.Text = "T31"
        Me.cbDynProbeUsedT31.UseVisualStyleBackColor = True
        '
        'cbDynProbeUsedT30
        '
        Me.cbDynProbeUsedT30.AutoSize = True
        Me.cbDynProbeUsedT30.Location = New System.Drawing.Point(65, 334)
        Me.cbDynProbeUsedT30.Name = "cbDynProbeUsedT30"
        Me.cbDynProbeUsedT30.Size = New System.Drawing.Size(45, 17)
        Me.cbDynProbeUsedT30.TabIndex = 30
        Me.cbDynProbeUsedT30.Text = "T30"
        Me.cbDynProbeUsedT30.UseVisualStyleBackColor = True
        '
        'cbDynProbeUsedT29
        '
        Me.cbDynProbeUsedT29.AutoSize = True
        Me.cbDynProbeUsedT29.Location = New System.Drawing.Point(65, 311)
        Me.cbDynProbeUsedT29.Name = "cbDynProbeUsedT29"
        Me.cbDynProbeUsedT29.Size = New System.Drawing.Size(45, 17)
        Me.cbDynProbeUsedT29.TabIndex = 29
        Me.cbDynProbeUsedT29.Text = "T29"
        Me.cbDynProbeUsedT29.UseVisualStyleBackColor = True
        '
        'cbDynProbeUsedT28
        '
        Me.cbDynProbeUsedT28.AutoSize = True
        Me.cbDynProbeUsedT28.Location = New System.Drawing.Point(65, 288)
        Me.cbDynProbeUsedT28.Name = "cbDynProbeUsedT28"
        Me.cbDynProbeUsedT28.Size = New System.Drawing.Size(45, 17)
        Me.cbDynProbeUsedT28.TabIndex = 28
        Me.cbDynProbeUsedT28.Text = "T28"
        Me.cbDynProbeUsedT28.UseVisualStyleBackColor = True
        '
        'cbDynProbeUsedT27
        '
        Me.cbDynProbeUsedT27.AutoSize = True
        Me.cbDynProbeUsedT27.Location = New System.Drawing.Point(65, 265)
        Me.cbDynProbeUsedT27.Name = "cbDynProbeUsedT27"
        Me.cbDynProbeUsedT27.Size = New System.Drawing.Size(45, 17)
        Me.cbDynProbeUsedT27.TabIndex = 27
        Me.cbDynProbeUsedT27.Text = "T27"
        Me.cbDynProbeUsedT27.UseVisualStyleBackColor = True
        '
        'cbDynProbeUsedT26
        '
        Me.cbDynProbeUsedT26.AutoSize = True
        Me.cbDynProbeUsedT26.Location = New System.Drawing.Point(65, 242)
        Me.cbDynProbeUsedT26.Name = "cbDynProbeUsedT26"
        Me.cbDynProbeUsedT26.Size = New System.Drawing.Size(45, 17)
        Me.cbDynProbeUsedT26.TabIndex = 26
        Me.cbDynProbeUsedT26.Text = "T26"
        Me.cbDynProbeUsedT26.UseVisualStyleBackColor = True
        '
        'cbDynProbeUsedT25
        '
        Me.cbDynProbeUsedT25.AutoSize = True
        Me.cbDynProbeUsedT25.Location = New System.Drawing.Point(65, 219)
        Me.cbDynProbeUsedT25.Name = "cbDynProbeUsedT25"
        Me.cbDynProbeUsedT25.Size = New System.Drawing.Size(45, 17)
        Me.cbDynProbeUsedT25.TabIndex = 25
        Me.cbDynProbeUsedT25.Text = "T25"
        Me.cbDynProbeUsedT25.UseVisualStyleBackColor = True
        '
        'cbDynProbeUsedT24
        '
        Me.cbDynProbeUsedT24.AutoSize = True
        Me.cbDynProbeUsedT24.Location = New System.Drawing.Point(65, 196)
        Me.cbDynProbeUsedT24.Name = "cbDynProbeUsedT24"
        Me.cbDynProbeUsedT24.Size = New System.Drawing.Size(45, 17)
        Me.cbDynProbeUsedT24.TabIndex = 24
        Me.cbDynProbeUsedT24.Text = "T24"
        Me.cbDynProbeUsedT24.UseVisualStyleBackColor = True
        '
        'cbDynProbeUsedT23
        '
        Me.cbDynProbeUsedT23.AutoSize = True
        Me.cbDynProbeUsedT23.Location = New System.Drawing.Point(65, 173)
        Me.cbDynProbeUsedT23.Name = "cbDynProbeUsedT23"
        Me.cbDynProbeUsedT23.Size = New System.Drawing.Size(45, 17)
        Me.cbDynProbeUsedT23.TabIndex = 23
        Me.cbDynProbeUsedT23.Text = "T23"
        Me.cbDynProbeUsedT23.UseVisualStyleBackColor = True
        '
        'cbDynProbeUsedT22
        '
        Me.cbDynProbeUsedT22.AutoSize = True
        Me.cbDynProbeUsedT22.Location = New System.Drawing.Point(65, 150)
        Me.cbDynProbeUsedT22.Name = "cbDynProbeUsedT22"
        Me.cbDynProbeUsedT22.Size = New System.Drawing.Size(45, 17)
        Me.cbDynProbeUsedT22.TabIndex = 22
        Me.cbDynProbeUsedT22.Text = "T22"
        Me.cbDynProbeUsedT22.UseVisualStyleBackColor = True
        '
        'cbDynProbeUsedT21
        '
        Me.cbDynProbeUsedT21.AutoSize = True
        Me.cbDynProbeUsedT21.Location = New System.Drawing.Point(65, 127)
        Me.cbDynProbeUsedT21.Name = "cbDynProbeUsedT21"
        Me.cbDynProbeUsedT21.Size = New System.Drawing.Size(45, 17)
        Me.cbDynProbeUsedT21.TabIndex = 21
        Me.cbDynProbeUsedT21.Text = "T21"
        Me.cbDynProbeUsedT21.UseVisualStyleBackColor = True
        '
        'cbDynProbeUsedT20
        '
        Me.cbDynProbeUsedT20.AutoSize = True
        Me.cbDynProbeUsedT20.Location = New System.Drawing.Point(65, 104)
        Me.cbDynProbeUsedT20.Name = "cbDynProbeUsedT20"
        Me.cbDynProbeUsedT20.Size = New System.Drawing.Size(45, 17)
        Me.cbDynProbeUsedT20.TabIndex = 20
        Me.cbDynProbeUsedT20.Text = "T20"
        Me.cbDynProbeUsedT20.UseVisualStyleBackColor = True
        '
        'cbDynProbeUsedT19
        '
        Me.cbDynProbeUsedT19.AutoSize = True
        Me.cbDynProbeUsedT19.Location = New System.Drawing.Point(65, 81)
        Me.cbDynProbeUsedT19.Name = "cbDynProbeUsedT19"
        Me.cbDynProbeUsedT19.Size = New System.Drawing.Size(45, 17)
        Me.cbDynProbeUsedT19.TabIndex = 19
        Me.cbDynProbeUsedT19.Text = "T19"
        Me.cbDynProbeUsedT19.UseVisualStyleBackColor = True
        '
        'cbDynProbeUsedT18
        '
        Me.cbDynProbeUsedT18.AutoSize = True
        Me.cbDynProbeUsedT18.Location = New System.Drawing.Point(65, 58)
        Me.cbDynProbeUsedT18.Name = "cbDynProbeUsedT18"
        Me.cbDynProbeUsedT18.Size = New System.Drawing.Size(45, 17)
        Me.cbDynProbeUsedT18.TabIndex = 18
        Me.cbDynProbeUsedT18.Text = "T18"
        Me.cbDynProbeUsedT18.UseVisualStyleBackColor = True
        '
        'cbDynProbeUsedT17
        '
        Me.cbDynProbeUsedT17.AutoSize = True
        Me.cbDynProbeUsedT17.Location = New System.Drawing.Point(65, 35)
        Me.cbDynProbeUsedT17.Name = "cbDynProbeUsedT17"
        Me.cbDynProbeUsedT17.Size = New System.Drawing.Size(45, 17)
        Me.cbDynProbeUsedT17.TabIndex = 17
        Me.cbDynProbeUsedT17.Text = "T17"
        Me.cbDynProbeUsedT17.UseVisualStyleBackColor = True
        '
        'cbDynProbeUsedT16
        '
        Me.cbDynProbeUsedT16.AutoSize = True
        Me.cbDynProbeUsedT16.Location = New System.Drawing.Point(6, 380)
        Me.cbDynProbeUsedT16.Name = "cbDynProbeUsedT16"
        Me.cbDynProbeUsedT16.Size = New System.Drawing.Size(45, 17)
        Me.cbDynProbeUsedT16.TabIndex = 16
        Me.cbDynProbeUsedT16.Text = "T16"
        Me.cbDynProbeUsedT16.UseVisualStyleBackColor = True
        '
        'cbDynProbeUsedT15
        '
        Me.cbDynProbeUsedT15.AutoSize = True
        Me.cbDynProbeUsedT15.Location = New System.Drawing.Point(6, 357)
        Me.cbDynProbeUsedT15.Name = "cbDynProbeUsedT15"
        Me.cbDynProbeUsedT15.Size = New System.Drawing.Size(45, 17)
        Me.cbDynProbeUsedT15.TabIndex = 15
        Me.cbDynProbeUsedT15.Text = "T15"
        Me.cbDynProbeUsedT15.UseVisualStyleBackColor = True
        '
        'cbDynProbeUsedT14
        '
        Me.cbDynProbeUsedT14.AutoSize = True
        Me.cbDynProbeUsedT14.Location = New System.Drawing.Point(6, 334)
        Me.cbDynProbeUsedT14.Name = "cbDynProbeUsedT14"
        Me.cbDynProbeUsedT14.Size = New System.Drawing.Size(45, 17)
        Me.cbDynProbeUsedT14.TabIndex = 14
        Me.cbDynProbeUsedT14.Text = "T14"
        Me.cbDynProbeUsedT14.UseVisualStyleBackColor = True
        '
        'cbDynProbeUsedT13
        '
        Me.cbDynProbeUsedT13.AutoSize = True
        Me.cbDynProbeUsedT13.Location = New System.Drawing.Point(6, 311)
        Me.cbDynProbeUsedT13.Name = "cbDynProbeUsedT13"
        Me.cbDynProbeUsedT13.Size = New System.Drawing.Size(45, 17)
        Me.cbDynProbeUsedT13.TabIndex = 13
        Me.cbDynProbeUsedT13.Text = "T13"
        Me.cbDynProbeUsedT13.UseVisualStyleBackColor = True
        '
        'cbDynProbeUsedT12
        '
        Me.cbDynProbeUsedT12.AutoSize = True
        Me.cbDynProbeUsedT12.Location = New System.Drawing.Point(6, 288)
        Me.cbDynProbeUsedT12.Name = "cbDynProbeUsedT12"
        Me.cbDynProbeUsedT12.Size = New System.Drawing.Size(45, 17)
        Me.cbDynProbeUsedT12.TabIndex = 12
        Me.cbDynProbeUsedT12.Text = "T12"
        Me.cbDynProbeUsedT12.UseVisualStyleBackColor = True
        '
        'cbDynProbeUsedT11
        '
        Me.cbDynProbeUsedT11.AutoSize = True
        Me.cbDynProbeUsedT11.Location = New System.Drawing.Point(6, 265)
        Me.cbDynProbeUsedT11.Name = "cbDynProbeUsedT11"
        Me.cbDynProbeUsedT11.Size = New System.Drawing.Size(45, 17)
        Me.cbDynProbeUsedT11.TabIndex = 11
        Me.cbDynProbeUsedT11.Text = "T11"
        Me.cbDynProbeUsedT11.UseVisualStyleBackColor = True
        '
        'cbDynProbeUsedT10
        '
        Me.cbDynProbeUsedT10.AutoSize = True
        Me.cbDynProbeUsedT10.Location = New System.Drawing.Point(6, 242)
        Me.cbDynProbeUsedT10.Name = "cbDynProbeUsedT10"
        Me.cbDynProbeUsedT10.Size = New System.Drawing.Size(45, 17)
        Me.cbDynProbeUsedT10.TabIndex = 10
        Me.cbDynProbeUsedT10.Text = "T10"
        Me.cbDynProbeUsedT10.UseVisualStyleBackColor = True
        '
        'cbDynProbeUsedT9
        '
        Me.cbDynProbeUsedT9.AutoSize = True
        Me.cbDynProbeUsedT9.Location = New System.Drawing.Point(6, 219)
        Me.cbDynProbeUsedT9.Name = "cbDynProbeUsedT9"
        Me.cbDynProbeUsedT9.Size = New System.Drawing.Size(39, 17)
        Me.cbDynProbeUsedT9.TabIndex = 9
        Me.cbDynProbeUsedT9.Text = "T9"
        Me.cbDynProbeUsedT9.UseVisualStyleBackColor = True
        '
        'cbDynProbeUsedT8
        '
        Me.cbDynProbeUsedT8.AutoSize = True
        Me.cbDynProbeUsedT8.Location = New System.Drawing.Point(6, 196)
        Me.cbDynProbeUsedT8.Name = "cbDynProbeUsedT8"
        Me.cbDynProbeUsedT8.Size = New System.Drawing.Size(39, 17)
        Me.cbDynProbeUsedT8.TabIndex = 8
        Me.cbDynProbeUsedT8.Text = "T8"
        Me.cbDynProbeUsedT8.UseVisualStyleBackColor = True
        '
        'cbDynProbeUsedT7
        '
        Me.cbDynProbeUsedT7.AutoSize = True
        Me.cbDynProbeUsedT7.Location = New System.Drawing.Point(6, 173)
        Me.cbDynProbeUsedT7.Name = "cbDynProbeUsedT7"
        Me.cbDynProbeUsedT7.Size = New System.Drawing.Size(39, 17)
        Me.cbDynProbeUsedT7.TabIndex = 7
        Me.cbDynProbeUsedT7.Text = "T7"
        Me.cbDynProbeUsedT7.UseVisualStyleBackColor = True
        '
        'cbDynProbeUsedT6
        '
        Me.cbDynProbeUsedT6.AutoSize = True
        Me.cbDynProbeUsedT6.Location = New System.Drawing.Point(6, 150)
        Me.cbDynProbeUsedT6.Name = "cbDynProbeUsedT6"
        Me.cbDynProbeUsedT6.Size = New System.Drawing.Size(39, 17)
        Me.cbDynProbeUsedT6.TabIndex = 6
        Me.cbDynProbeUsedT6.Text = "T6"
        Me.cbDynProbeUsedT6.UseVisualStyleBackColor = True
        '
        'cbDynProbeUsedT5
        '
        Me.cbDynProbeUsedT5.AutoSize = True
        Me.cbDynProbeUsedT5.Location = New System.Drawing.Point(6, 127)
        Me.cbDynProbeUsedT5.Name = "cbDynProbeUsedT5"
        Me.cbDynProbeUsedT5.Size = New System.Drawing.Size(39, 17)
        Me.cbDynProbeUsedT5.TabIndex = 5
        Me.cbDynProbeUsedT5.Text = "T5"
        Me.cbDynProbeUsedT5.UseVisualStyleBackColor = True
        '
        'cbDynProbeUsedT4
        '
        Me.cbDynProbeUsedT4.AutoSize = True
        Me.cbDynProbeUsedT4.Location = New System.Drawing.Point(6, 104)
        Me.cbDynProbeUsedT4.Name = "cbDynProbeUsedT4"
        Me.cbDynProbeUsedT4.Size = New System.Drawing.Size(39, 17)
        Me.cbDynProbeUsedT4.TabIndex = 4
        Me.cbDynProbeUsedT4.Text = "T4"
        Me.cbDynProbeUsedT4.UseVisualStyleBackColor = True
        '
        'cbDynProbeUsedT3
        '
        Me.cbDynProbeUsedT3.AutoSize = True
        Me.cbDynProbeUsedT3.Checked = True
        Me.cbDynProbeUsedT3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbDynProbeUsedT3.Location = New System.Drawing.Point(6, 81)
        Me.cbDynProbeUsedT3.Name = "cbDynProbeUsedT3"
        Me.cbDynProbeUsedT3.Size = New System.Drawing.Size(39, 17)
        Me.cbDynProbeUsedT3.TabIndex = 3
        Me.cbDynProbeUsedT3.Text = "T3"
        Me.cbDynProbeUsedT3.UseVisualStyleBackColor = True
        '
        'cbDynProbeUsedT2
        '
        Me.cbDynProbeUsedT2.AutoSize = True
        Me.cbDynProbeUsedT2.Checked = True
        Me.cbDynProbeUsedT2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbDynProbeUsedT2.Location = New System.Drawing.Point(6, 58)
        Me.cbDynProbeUsedT2.Name = "cbDynProbeUsedT2"
        Me.cbDynProbeUsedT2.Size = New System.Drawing.Size(39, 17)
        Me.cbDynProbeUsedT2.TabIndex = 2
        Me.cbDynProbeUsedT2.Text = "T2"
        Me.cbDynProbeUsedT2.UseVisualStyleBackColor = True
        '
        'cbDynProbeUsedT1
        '
        Me.cbDynProbeUsedT1.AutoSize = True
        Me.cbDynProbeUsedT1.Checked = True
        Me.cbDynProbeUsedT1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbDynProbeUsedT1.Location = New System.Drawing.Point(6, 35)
        Me.cbDynProbeUsedT1.Name = "cbDynProbeUsedT1"
        Me.cbDynProbeUsedT1.Size = New System.Drawing.Size(39, 17)
        Me.cbDynProbeUsedT1.TabIndex = 1
        Me.cbDynProbeUsedT1.Text = "T1"
        Me.cbDynProbeUsedT1.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(6, 6)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 17)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Probes used"
        '
        'statusStripMain
        '
        Me.statusStripMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.toolStripStatusLabelConnection})
        Me.statusStripMain.Location = New System.Drawing.Point(0, 528)
        Me.statusStripMain.Name = "statusStripMain"
        Me.statusStripMain.Size = New System.Drawing.Size(882, 22)
        Me.statusStripMain.TabIndex = 1
        Me.statusStripMain.Text = "StatusStrip1"
        '
        'toolStripStatusLabelConnection
        '
        Me.toolStripStatusLabelConnection.AutoSize = False
        Me.toolStripStatusLabelConnection.Name = "toolStripStatusLabelConnection"
        Me.toolStripStatusLabelConnection.Size = New System.Drawing.Size(850, 17)
        Me.toolStripStatusLabelConnection.Text = "."
        '
        'btnConnect
        '
        Me.btnConnect.Location = New System.Drawing.Point(4, 437)
        Me.btnConnect.Name = "btnConnect"
        Me.btnConnect.Size = New System.Drawing.Size(158, 82)
        Me.btnConnect.TabIndex = 2
        Me.btnConnect.Text = "Connect"
        Me.btnConnect.UseVisualStyleBackColor = True
        '
        'lbHistory
        '
        Me.lbHistory.FormattingEnabled = True
        Me.lbHistory.Location = New System.Drawing.Point(168, 437)
        Me.lbHistory.Name = "lbHistory"
        Me.lbHistory.Size = New System.Drawing.Size(705, 82)
        Me.lbHistory.TabIndex = 3
        '
        'tmrUpdateStatic
        '
        Me.tmrUpdateStatic.Interval = 30
        '
        'tmrUpdateDynMeas
        '
        Me.tmrUpdateDynMeas.Interval = 250
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(882, 550)
        Me.Controls.Add(Me.lbHistory)
        Me.Controls.Add(Me.btnConnect)
        Me.Controls.Add(Me.statusStripMain)
        Me.Controls.Add(Me.tbControlMain)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.tbControlMain.ResumeLayout(False)
        Me.tabPageReadme.ResumeLayout(False)
        Me.tabPageReadme.PerformLayout()
        Me.tabPageStatic.ResumeLayout(False)
        Me.tabPageStatic.PerformLayout()
        Me.tabPageBitIO.ResumeLayout(False)
        Me.tabPageBitIO.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.dataGridViewInputs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPageDynamic.ResumeLayout(False)
        Me.tabPageDynamic.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.nuDynPosTriggerStop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nuDynPosTriggerDistance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nuDynPosTriggerStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudDynPosDivisor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudDynPositionNValues, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.nudDynTimeNValues, System.ComponentModel.ISupportInitialize).EndInit()
        Me.statusStripMain.ResumeLayout(False)
        Me.statusStripMain.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class

Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.wejsciepomocnicze = New System.Windows.Forms.TextBox
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.mildistans = New System.Windows.Forms.TextBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.standarts = New System.Windows.Forms.TextBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.czasodstart = New System.Windows.Forms.TextBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.predkosc = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.voltage = New System.Windows.Forms.TextBox
        Me.firmware = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Label24 = New System.Windows.Forms.Label
        Me.zaplon = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.rpm = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.cisnkolektor = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.cisnmie = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.pp2d = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.pp2k = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.pp1d = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.pp1k = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.tempchl = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.engineload = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.m2c4procenty = New System.Windows.Forms.TextBox
        Me.m2c4v = New System.Windows.Forms.TextBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.m2c3procenty = New System.Windows.Forms.TextBox
        Me.m2c3v = New System.Windows.Forms.TextBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.m2c2procenty = New System.Windows.Forms.TextBox
        Me.m2c2v = New System.Windows.Forms.TextBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.m2c1procenty = New System.Windows.Forms.TextBox
        Me.m2c1v = New System.Windows.Forms.TextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.m1c4procenty = New System.Windows.Forms.TextBox
        Me.m1c4v = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.m1c3procenty = New System.Windows.Forms.TextBox
        Me.m1c3v = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.m1c2procenty = New System.Windows.Forms.TextBox
        Me.m1c2v = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.m1c1procenty = New System.Windows.Forms.TextBox
        Me.m1c1v = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.stanprzep = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.pozprzep = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.predpow = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.temppow = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.Label94 = New System.Windows.Forms.Label
        Me.o2s8nap1 = New System.Windows.Forms.TextBox
        Me.o2s8prop1 = New System.Windows.Forms.TextBox
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.Label91 = New System.Windows.Forms.Label
        Me.o2s7nap1 = New System.Windows.Forms.TextBox
        Me.o2s7prop1 = New System.Windows.Forms.TextBox
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.Label88 = New System.Windows.Forms.Label
        Me.o2s6nap1 = New System.Windows.Forms.TextBox
        Me.o2s6prop1 = New System.Windows.Forms.TextBox
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.Label85 = New System.Windows.Forms.Label
        Me.o2s5nap1 = New System.Windows.Forms.TextBox
        Me.o2s5prop1 = New System.Windows.Forms.TextBox
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.Label82 = New System.Windows.Forms.Label
        Me.o2s4nap1 = New System.Windows.Forms.TextBox
        Me.o2s4prop1 = New System.Windows.Forms.TextBox
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.o2s3nap1 = New System.Windows.Forms.TextBox
        Me.o2s3prop1 = New System.Windows.Forms.TextBox
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Label76 = New System.Windows.Forms.Label
        Me.o2s2nap1 = New System.Windows.Forms.TextBox
        Me.o2s2prop1 = New System.Windows.Forms.TextBox
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label75 = New System.Windows.Forms.Label
        Me.o2s1nap1 = New System.Windows.Forms.TextBox
        Me.o2s1prop1 = New System.Windows.Forms.TextBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.bezposredniwtr = New System.Windows.Forms.TextBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.kolproz = New System.Windows.Forms.TextBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.Label143 = New System.Windows.Forms.Label
        Me.tempm2c2 = New System.Windows.Forms.TextBox
        Me.Label144 = New System.Windows.Forms.Label
        Me.Label141 = New System.Windows.Forms.Label
        Me.tempm1c2 = New System.Windows.Forms.TextBox
        Me.Label142 = New System.Windows.Forms.Label
        Me.Label140 = New System.Windows.Forms.Label
        Me.tempm2c1 = New System.Windows.Forms.TextBox
        Me.Label139 = New System.Windows.Forms.Label
        Me.Label138 = New System.Windows.Forms.Label
        Me.tempm1c1 = New System.Windows.Forms.TextBox
        Me.Label137 = New System.Windows.Forms.Label
        Me.GroupBox24 = New System.Windows.Forms.GroupBox
        Me.Label134 = New System.Windows.Forms.Label
        Me.o2s8nat2 = New System.Windows.Forms.TextBox
        Me.o2s8prop2 = New System.Windows.Forms.TextBox
        Me.Label135 = New System.Windows.Forms.Label
        Me.Label136 = New System.Windows.Forms.Label
        Me.GroupBox23 = New System.Windows.Forms.GroupBox
        Me.Label131 = New System.Windows.Forms.Label
        Me.o2s7nat2 = New System.Windows.Forms.TextBox
        Me.o2s7prop2 = New System.Windows.Forms.TextBox
        Me.Label132 = New System.Windows.Forms.Label
        Me.Label133 = New System.Windows.Forms.Label
        Me.GroupBox22 = New System.Windows.Forms.GroupBox
        Me.Label128 = New System.Windows.Forms.Label
        Me.o2s6nat2 = New System.Windows.Forms.TextBox
        Me.o2s6prop2 = New System.Windows.Forms.TextBox
        Me.Label129 = New System.Windows.Forms.Label
        Me.Label130 = New System.Windows.Forms.Label
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.Label125 = New System.Windows.Forms.Label
        Me.o2s5nat2 = New System.Windows.Forms.TextBox
        Me.o2s5prop2 = New System.Windows.Forms.TextBox
        Me.Label126 = New System.Windows.Forms.Label
        Me.Label127 = New System.Windows.Forms.Label
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.Label122 = New System.Windows.Forms.Label
        Me.o2s4nat2 = New System.Windows.Forms.TextBox
        Me.o2s4prop2 = New System.Windows.Forms.TextBox
        Me.Label123 = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.Label119 = New System.Windows.Forms.Label
        Me.o2s3nat2 = New System.Windows.Forms.TextBox
        Me.o2s3prop2 = New System.Windows.Forms.TextBox
        Me.Label120 = New System.Windows.Forms.Label
        Me.Label121 = New System.Windows.Forms.Label
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.Label115 = New System.Windows.Forms.Label
        Me.o2s2nat2 = New System.Windows.Forms.TextBox
        Me.o2s2prop2 = New System.Windows.Forms.TextBox
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.Label116 = New System.Windows.Forms.Label
        Me.o2s1nat2 = New System.Windows.Forms.TextBox
        Me.o2s1prop2 = New System.Windows.Forms.TextBox
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.Label112 = New System.Windows.Forms.Label
        Me.clsince = New System.Windows.Forms.TextBox
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.barometric = New System.Windows.Forms.TextBox
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.svp = New System.Windows.Forms.TextBox
        Me.Label107 = New System.Windows.Forms.Label
        Me.warmups = New System.Windows.Forms.TextBox
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.ppaliwa = New System.Windows.Forms.TextBox
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.przedmuchiwanie = New System.Windows.Forms.TextBox
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.blegr = New System.Windows.Forms.TextBox
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.commegr = New System.Windows.Forms.TextBox
        Me.Label97 = New System.Windows.Forms.Label
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.Label162 = New System.Windows.Forms.Label
        Me.appf = New System.Windows.Forms.TextBox
        Me.Label163 = New System.Windows.Forms.Label
        Me.Label160 = New System.Windows.Forms.Label
        Me.appe = New System.Windows.Forms.TextBox
        Me.Label161 = New System.Windows.Forms.Label
        Me.Label158 = New System.Windows.Forms.Label
        Me.appd = New System.Windows.Forms.TextBox
        Me.Label159 = New System.Windows.Forms.Label
        Me.Label156 = New System.Windows.Forms.Label
        Me.appc = New System.Windows.Forms.TextBox
        Me.Label157 = New System.Windows.Forms.Label
        Me.Label154 = New System.Windows.Forms.Label
        Me.appb = New System.Windows.Forms.TextBox
        Me.Label155 = New System.Windows.Forms.Label
        Me.Label152 = New System.Windows.Forms.Label
        Me.tpz = New System.Windows.Forms.TextBox
        Me.Label153 = New System.Windows.Forms.Label
        Me.Label149 = New System.Windows.Forms.Label
        Me.rpp = New System.Windows.Forms.TextBox
        Me.Label151 = New System.Windows.Forms.Label
        Me.pwp = New System.Windows.Forms.TextBox
        Me.Label150 = New System.Windows.Forms.Label
        Me.Label147 = New System.Windows.Forms.Label
        Me.awo = New System.Windows.Forms.TextBox
        Me.Label148 = New System.Windows.Forms.Label
        Me.Label146 = New System.Windows.Forms.Label
        Me.nms = New System.Windows.Forms.TextBox
        Me.Label145 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer6 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer7 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer8 = New System.Windows.Forms.Timer(Me.components)
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(640, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(640, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(1, 53)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(638, 305)
        Me.TabControl1.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.wejsciepomocnicze)
        Me.TabPage1.Controls.Add(Me.Label106)
        Me.TabPage1.Controls.Add(Me.Label68)
        Me.TabPage1.Controls.Add(Me.mildistans)
        Me.TabPage1.Controls.Add(Me.Label67)
        Me.TabPage1.Controls.Add(Me.standarts)
        Me.TabPage1.Controls.Add(Me.Label66)
        Me.TabPage1.Controls.Add(Me.Label65)
        Me.TabPage1.Controls.Add(Me.czasodstart)
        Me.TabPage1.Controls.Add(Me.Label64)
        Me.TabPage1.Controls.Add(Me.Label22)
        Me.TabPage1.Controls.Add(Me.predkosc)
        Me.TabPage1.Controls.Add(Me.Button4)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.Label21)
        Me.TabPage1.Controls.Add(Me.voltage)
        Me.TabPage1.Controls.Add(Me.firmware)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.ImageIndex = 1
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(630, 279)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Interfejs i pojazd"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'wejsciepomocnicze
        '
        Me.wejsciepomocnicze.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.wejsciepomocnicze.Location = New System.Drawing.Point(181, 238)
        Me.wejsciepomocnicze.Name = "wejsciepomocnicze"
        Me.wejsciepomocnicze.ReadOnly = True
        Me.wejsciepomocnicze.Size = New System.Drawing.Size(442, 20)
        Me.wejsciepomocnicze.TabIndex = 18
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(6, 241)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(142, 13)
        Me.Label106.TabIndex = 17
        Me.Label106.Text = "Stan wejścia pomocniczego:"
        '
        'Label68
        '
        Me.Label68.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(592, 207)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(21, 13)
        Me.Label68.TabIndex = 16
        Me.Label68.Text = "km"
        '
        'mildistans
        '
        Me.mildistans.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.mildistans.Location = New System.Drawing.Point(181, 204)
        Me.mildistans.Name = "mildistans"
        Me.mildistans.ReadOnly = True
        Me.mildistans.Size = New System.Drawing.Size(405, 20)
        Me.mildistans.TabIndex = 15
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(6, 204)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(141, 26)
        Me.Label67.TabIndex = 14
        Me.Label67.Text = "Dystans przebyty z zapaloną" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "lampką MIL:"
        Me.ToolTip1.SetToolTip(Me.Label67, "Distance traveled with malfunction indicator lamp (MIL) on")
        '
        'standarts
        '
        Me.standarts.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.standarts.Location = New System.Drawing.Point(181, 168)
        Me.standarts.Name = "standarts"
        Me.standarts.ReadOnly = True
        Me.standarts.Size = New System.Drawing.Size(442, 20)
        Me.standarts.TabIndex = 13
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(6, 171)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(148, 13)
        Me.Label66.TabIndex = 12
        Me.Label66.Text = "Obsługiwane standardy OBD:"
        Me.ToolTip1.SetToolTip(Me.Label66, "OBD standards this vehicle conforms to")
        '
        'Label65
        '
        Me.Label65.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(591, 140)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(27, 13)
        Me.Label65.TabIndex = 11
        Me.Label65.Text = "sek."
        '
        'czasodstart
        '
        Me.czasodstart.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.czasodstart.Location = New System.Drawing.Point(181, 137)
        Me.czasodstart.Name = "czasodstart"
        Me.czasodstart.ReadOnly = True
        Me.czasodstart.Size = New System.Drawing.Size(405, 20)
        Me.czasodstart.TabIndex = 10
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(6, 140)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(146, 13)
        Me.Label64.TabIndex = 9
        Me.Label64.Text = "Czas od uruchomienia silnika:"
        Me.ToolTip1.SetToolTip(Me.Label64, "Run time since engine start")
        '
        'Label22
        '
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(592, 108)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(32, 13)
        Me.Label22.TabIndex = 8
        Me.Label22.Text = "km/h"
        '
        'predkosc
        '
        Me.predkosc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.predkosc.Location = New System.Drawing.Point(181, 105)
        Me.predkosc.Name = "predkosc"
        Me.predkosc.ReadOnly = True
        Me.predkosc.Size = New System.Drawing.Size(405, 20)
        Me.predkosc.TabIndex = 7
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(6, 108)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(95, 13)
        Me.Label21.TabIndex = 4
        Me.Label21.Text = "Prędkość pojazdu:"
        '
        'voltage
        '
        Me.voltage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.voltage.Location = New System.Drawing.Point(181, 73)
        Me.voltage.Name = "voltage"
        Me.voltage.ReadOnly = True
        Me.voltage.Size = New System.Drawing.Size(442, 20)
        Me.voltage.TabIndex = 3
        '
        'firmware
        '
        Me.firmware.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.firmware.Location = New System.Drawing.Point(181, 41)
        Me.firmware.Name = "firmware"
        Me.firmware.ReadOnly = True
        Me.firmware.Size = New System.Drawing.Size(442, 20)
        Me.firmware.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 67)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(124, 26)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Napięcie instalacji" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "elektrycznej samochodu:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 44)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(151, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Typ i rodzaj firmware interfejsu:"
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.Controls.Add(Me.Label24)
        Me.TabPage3.Controls.Add(Me.zaplon)
        Me.TabPage3.Controls.Add(Me.Label23)
        Me.TabPage3.Controls.Add(Me.Label20)
        Me.TabPage3.Controls.Add(Me.rpm)
        Me.TabPage3.Controls.Add(Me.Label19)
        Me.TabPage3.Controls.Add(Me.Label18)
        Me.TabPage3.Controls.Add(Me.cisnkolektor)
        Me.TabPage3.Controls.Add(Me.Label17)
        Me.TabPage3.Controls.Add(Me.Label16)
        Me.TabPage3.Controls.Add(Me.cisnmie)
        Me.TabPage3.Controls.Add(Me.Label15)
        Me.TabPage3.Controls.Add(Me.Label14)
        Me.TabPage3.Controls.Add(Me.pp2d)
        Me.TabPage3.Controls.Add(Me.Label13)
        Me.TabPage3.Controls.Add(Me.Label12)
        Me.TabPage3.Controls.Add(Me.pp2k)
        Me.TabPage3.Controls.Add(Me.Label11)
        Me.TabPage3.Controls.Add(Me.Label10)
        Me.TabPage3.Controls.Add(Me.pp1d)
        Me.TabPage3.Controls.Add(Me.Label9)
        Me.TabPage3.Controls.Add(Me.Label8)
        Me.TabPage3.Controls.Add(Me.pp1k)
        Me.TabPage3.Controls.Add(Me.Label7)
        Me.TabPage3.Controls.Add(Me.Label6)
        Me.TabPage3.Controls.Add(Me.tempchl)
        Me.TabPage3.Controls.Add(Me.Label5)
        Me.TabPage3.Controls.Add(Me.Label4)
        Me.TabPage3.Controls.Add(Me.engineload)
        Me.TabPage3.Controls.Add(Me.Label3)
        Me.TabPage3.Controls.Add(Me.Button2)
        Me.TabPage3.Controls.Add(Me.Button1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(630, 279)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Silnik"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(538, 369)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(11, 13)
        Me.Label24.TabIndex = 31
        Me.Label24.Text = "°"
        '
        'zaplon
        '
        Me.zaplon.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.zaplon.Location = New System.Drawing.Point(202, 365)
        Me.zaplon.Name = "zaplon"
        Me.zaplon.ReadOnly = True
        Me.zaplon.Size = New System.Drawing.Size(330, 20)
        Me.zaplon.TabIndex = 30
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(5, 368)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(110, 13)
        Me.Label23.TabIndex = 29
        Me.Label23.Text = "Wcześniejszy zapłon:"
        Me.ToolTip1.SetToolTip(Me.Label23, Global.Microsoft.VisualBasic.ChrW(9) & "Timing advance")
        '
        'Label20
        '
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(538, 339)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(43, 13)
        Me.Label20.TabIndex = 28
        Me.Label20.Text = "obr/min"
        '
        'rpm
        '
        Me.rpm.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rpm.Location = New System.Drawing.Point(202, 335)
        Me.rpm.Name = "rpm"
        Me.rpm.ReadOnly = True
        Me.rpm.Size = New System.Drawing.Size(330, 20)
        Me.rpm.TabIndex = 27
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(5, 339)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(73, 13)
        Me.Label19.TabIndex = 26
        Me.Label19.Text = "Obroty silnika:"
        Me.ToolTip1.SetToolTip(Me.Label19, "Engine RPM")
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(538, 311)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(26, 13)
        Me.Label18.TabIndex = 25
        Me.Label18.Text = "kPa"
        Me.ToolTip1.SetToolTip(Me.Label18, "Ciśnienie absolutne")
        '
        'cisnkolektor
        '
        Me.cisnkolektor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cisnkolektor.Location = New System.Drawing.Point(202, 307)
        Me.cisnkolektor.Name = "cisnkolektor"
        Me.cisnkolektor.ReadOnly = True
        Me.cisnkolektor.Size = New System.Drawing.Size(330, 20)
        Me.cisnkolektor.TabIndex = 24
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(5, 310)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(153, 13)
        Me.Label17.TabIndex = 23
        Me.Label17.Text = "Ciśnienie w kolektorze ssącym:"
        Me.ToolTip1.SetToolTip(Me.Label17, "Intake manifold absolute pressure")
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(538, 281)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(26, 13)
        Me.Label16.TabIndex = 22
        Me.Label16.Text = "kPa"
        Me.ToolTip1.SetToolTip(Me.Label16, "Ciśnienie zmierzone")
        '
        'cisnmie
        '
        Me.cisnmie.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cisnmie.Location = New System.Drawing.Point(202, 278)
        Me.cisnmie.Name = "cisnmie"
        Me.cisnmie.ReadOnly = True
        Me.cisnmie.Size = New System.Drawing.Size(330, 20)
        Me.cisnmie.TabIndex = 21
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(5, 281)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(101, 13)
        Me.Label15.TabIndex = 20
        Me.Label15.Text = "Ciśnienie mieszanki:"
        Me.ToolTip1.SetToolTip(Me.Label15, "Fuel pressure")
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(538, 247)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(15, 13)
        Me.Label14.TabIndex = 19
        Me.Label14.Text = "%"
        '
        'pp2d
        '
        Me.pp2d.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pp2d.Location = New System.Drawing.Point(202, 244)
        Me.pp2d.Name = "pp2d"
        Me.pp2d.ReadOnly = True
        Me.pp2d.Size = New System.Drawing.Size(330, 20)
        Me.pp2d.TabIndex = 18
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(4, 238)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(159, 26)
        Me.Label13.TabIndex = 17
        Me.Label13.Text = "Mieszanka paliwowo-powietrzna" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "długi okres miejsce 2:"
        Me.ToolTip1.SetToolTip(Me.Label13, "Long term fuel % trim—Bank 2")
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(538, 208)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(15, 13)
        Me.Label12.TabIndex = 16
        Me.Label12.Text = "%"
        '
        'pp2k
        '
        Me.pp2k.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pp2k.Location = New System.Drawing.Point(202, 205)
        Me.pp2k.Name = "pp2k"
        Me.pp2k.ReadOnly = True
        Me.pp2k.Size = New System.Drawing.Size(330, 20)
        Me.pp2k.TabIndex = 15
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(4, 199)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(159, 26)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "Mieszanka paliwowo-powietrzna" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "krótki okres miejsce 2:"
        Me.ToolTip1.SetToolTip(Me.Label11, "Short term fuel % trim—Bank 2")
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(538, 163)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(15, 13)
        Me.Label10.TabIndex = 13
        Me.Label10.Text = "%"
        '
        'pp1d
        '
        Me.pp1d.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pp1d.Location = New System.Drawing.Point(202, 160)
        Me.pp1d.Name = "pp1d"
        Me.pp1d.ReadOnly = True
        Me.pp1d.Size = New System.Drawing.Size(330, 20)
        Me.pp1d.TabIndex = 12
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(4, 154)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(159, 26)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "Mieszanka paliwowo-powietrzna" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "długi okres miejsce 1:"
        Me.ToolTip1.SetToolTip(Me.Label9, "Long term fuel % trim—Bank 1")
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(538, 120)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(15, 13)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "%"
        '
        'pp1k
        '
        Me.pp1k.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pp1k.Location = New System.Drawing.Point(202, 117)
        Me.pp1k.Name = "pp1k"
        Me.pp1k.ReadOnly = True
        Me.pp1k.Size = New System.Drawing.Size(330, 20)
        Me.pp1k.TabIndex = 9
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(5, 111)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(159, 26)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Mieszanka paliwowo-powietrzna" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "krótki okres miejsce 1:"
        Me.ToolTip1.SetToolTip(Me.Label7, "Short term fuel % trim—Bank 1")
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(538, 78)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(18, 13)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "°C"
        '
        'tempchl
        '
        Me.tempchl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tempchl.Location = New System.Drawing.Point(202, 75)
        Me.tempchl.Name = "tempchl"
        Me.tempchl.ReadOnly = True
        Me.tempchl.Size = New System.Drawing.Size(330, 20)
        Me.tempchl.TabIndex = 6
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(4, 78)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(168, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Temperatura płynu chłodniczego:"
        Me.ToolTip1.SetToolTip(Me.Label5, "Engine coolant temperature")
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(538, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(15, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "%"
        '
        'engineload
        '
        Me.engineload.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.engineload.Location = New System.Drawing.Point(202, 45)
        Me.engineload.Name = "engineload"
        Me.engineload.ReadOnly = True
        Me.engineload.Size = New System.Drawing.Size(330, 20)
        Me.engineload.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(5, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(95, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Obciążenie silnika:"
        Me.ToolTip1.SetToolTip(Me.Label3, "Calculated engine load value")
        '
        'TabPage4
        '
        Me.TabPage4.AutoScroll = True
        Me.TabPage4.Controls.Add(Me.GroupBox8)
        Me.TabPage4.Controls.Add(Me.GroupBox7)
        Me.TabPage4.Controls.Add(Me.GroupBox6)
        Me.TabPage4.Controls.Add(Me.GroupBox5)
        Me.TabPage4.Controls.Add(Me.GroupBox4)
        Me.TabPage4.Controls.Add(Me.GroupBox3)
        Me.TabPage4.Controls.Add(Me.GroupBox2)
        Me.TabPage4.Controls.Add(Me.GroupBox1)
        Me.TabPage4.Controls.Add(Me.stanprzep)
        Me.TabPage4.Controls.Add(Me.Label31)
        Me.TabPage4.Controls.Add(Me.Label30)
        Me.TabPage4.Controls.Add(Me.pozprzep)
        Me.TabPage4.Controls.Add(Me.Label29)
        Me.TabPage4.Controls.Add(Me.Label28)
        Me.TabPage4.Controls.Add(Me.predpow)
        Me.TabPage4.Controls.Add(Me.Label27)
        Me.TabPage4.Controls.Add(Me.Label26)
        Me.TabPage4.Controls.Add(Me.temppow)
        Me.TabPage4.Controls.Add(Me.Label25)
        Me.TabPage4.Controls.Add(Me.Button6)
        Me.TabPage4.Controls.Add(Me.Button5)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(630, 279)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Czujniki tlenu"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox8.Controls.Add(Me.Label60)
        Me.GroupBox8.Controls.Add(Me.Label61)
        Me.GroupBox8.Controls.Add(Me.m2c4procenty)
        Me.GroupBox8.Controls.Add(Me.m2c4v)
        Me.GroupBox8.Controls.Add(Me.Label62)
        Me.GroupBox8.Controls.Add(Me.Label63)
        Me.GroupBox8.Location = New System.Drawing.Point(1, 720)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(572, 73)
        Me.GroupBox8.TabIndex = 20
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Miejsce 2, czujnik 4"
        '
        'Label60
        '
        Me.Label60.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(548, 44)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(15, 13)
        Me.Label60.TabIndex = 5
        Me.Label60.Text = "%"
        '
        'Label61
        '
        Me.Label61.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(548, 16)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(14, 13)
        Me.Label61.TabIndex = 4
        Me.Label61.Text = "V"
        '
        'm2c4procenty
        '
        Me.m2c4procenty.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.m2c4procenty.Location = New System.Drawing.Point(202, 41)
        Me.m2c4procenty.Name = "m2c4procenty"
        Me.m2c4procenty.ReadOnly = True
        Me.m2c4procenty.Size = New System.Drawing.Size(340, 20)
        Me.m2c4procenty.TabIndex = 3
        '
        'm2c4v
        '
        Me.m2c4v.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.m2c4v.Location = New System.Drawing.Point(202, 13)
        Me.m2c4v.Name = "m2c4v"
        Me.m2c4v.ReadOnly = True
        Me.m2c4v.Size = New System.Drawing.Size(340, 20)
        Me.m2c4v.TabIndex = 2
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(4, 35)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(157, 26)
        Me.Label62.TabIndex = 1
        Me.Label62.Text = "Krótki okres uporządkowywania" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "mieszanki:"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(4, 16)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(94, 13)
        Me.Label63.TabIndex = 0
        Me.Label63.Text = "Napięcie czujnika:"
        '
        'GroupBox7
        '
        Me.GroupBox7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox7.Controls.Add(Me.Label56)
        Me.GroupBox7.Controls.Add(Me.Label57)
        Me.GroupBox7.Controls.Add(Me.m2c3procenty)
        Me.GroupBox7.Controls.Add(Me.m2c3v)
        Me.GroupBox7.Controls.Add(Me.Label58)
        Me.GroupBox7.Controls.Add(Me.Label59)
        Me.GroupBox7.Location = New System.Drawing.Point(1, 641)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(572, 73)
        Me.GroupBox7.TabIndex = 19
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Miejsce 2, czujnik 3"
        '
        'Label56
        '
        Me.Label56.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(548, 44)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(15, 13)
        Me.Label56.TabIndex = 5
        Me.Label56.Text = "%"
        '
        'Label57
        '
        Me.Label57.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(548, 16)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(14, 13)
        Me.Label57.TabIndex = 4
        Me.Label57.Text = "V"
        '
        'm2c3procenty
        '
        Me.m2c3procenty.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.m2c3procenty.Location = New System.Drawing.Point(202, 41)
        Me.m2c3procenty.Name = "m2c3procenty"
        Me.m2c3procenty.ReadOnly = True
        Me.m2c3procenty.Size = New System.Drawing.Size(340, 20)
        Me.m2c3procenty.TabIndex = 3
        '
        'm2c3v
        '
        Me.m2c3v.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.m2c3v.Location = New System.Drawing.Point(202, 13)
        Me.m2c3v.Name = "m2c3v"
        Me.m2c3v.ReadOnly = True
        Me.m2c3v.Size = New System.Drawing.Size(340, 20)
        Me.m2c3v.TabIndex = 2
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(4, 35)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(157, 26)
        Me.Label58.TabIndex = 1
        Me.Label58.Text = "Krótki okres uporządkowywania" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "mieszanki:"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(4, 16)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(94, 13)
        Me.Label59.TabIndex = 0
        Me.Label59.Text = "Napięcie czujnika:"
        '
        'GroupBox6
        '
        Me.GroupBox6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox6.Controls.Add(Me.Label52)
        Me.GroupBox6.Controls.Add(Me.Label53)
        Me.GroupBox6.Controls.Add(Me.m2c2procenty)
        Me.GroupBox6.Controls.Add(Me.m2c2v)
        Me.GroupBox6.Controls.Add(Me.Label54)
        Me.GroupBox6.Controls.Add(Me.Label55)
        Me.GroupBox6.Location = New System.Drawing.Point(1, 562)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(572, 73)
        Me.GroupBox6.TabIndex = 18
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Miejsce 2, czujnik 2"
        '
        'Label52
        '
        Me.Label52.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(548, 44)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(15, 13)
        Me.Label52.TabIndex = 5
        Me.Label52.Text = "%"
        '
        'Label53
        '
        Me.Label53.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(548, 16)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(14, 13)
        Me.Label53.TabIndex = 4
        Me.Label53.Text = "V"
        '
        'm2c2procenty
        '
        Me.m2c2procenty.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.m2c2procenty.Location = New System.Drawing.Point(202, 41)
        Me.m2c2procenty.Name = "m2c2procenty"
        Me.m2c2procenty.ReadOnly = True
        Me.m2c2procenty.Size = New System.Drawing.Size(340, 20)
        Me.m2c2procenty.TabIndex = 3
        '
        'm2c2v
        '
        Me.m2c2v.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.m2c2v.Location = New System.Drawing.Point(202, 13)
        Me.m2c2v.Name = "m2c2v"
        Me.m2c2v.ReadOnly = True
        Me.m2c2v.Size = New System.Drawing.Size(340, 20)
        Me.m2c2v.TabIndex = 2
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(4, 35)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(157, 26)
        Me.Label54.TabIndex = 1
        Me.Label54.Text = "Krótki okres uporządkowywania" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "mieszanki:"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(4, 16)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(94, 13)
        Me.Label55.TabIndex = 0
        Me.Label55.Text = "Napięcie czujnika:"
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.Controls.Add(Me.Label48)
        Me.GroupBox5.Controls.Add(Me.Label49)
        Me.GroupBox5.Controls.Add(Me.m2c1procenty)
        Me.GroupBox5.Controls.Add(Me.m2c1v)
        Me.GroupBox5.Controls.Add(Me.Label50)
        Me.GroupBox5.Controls.Add(Me.Label51)
        Me.GroupBox5.Location = New System.Drawing.Point(1, 483)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(572, 73)
        Me.GroupBox5.TabIndex = 17
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Miejsce 2, czujnik 1"
        '
        'Label48
        '
        Me.Label48.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(548, 44)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(15, 13)
        Me.Label48.TabIndex = 5
        Me.Label48.Text = "%"
        '
        'Label49
        '
        Me.Label49.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(548, 16)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(14, 13)
        Me.Label49.TabIndex = 4
        Me.Label49.Text = "V"
        '
        'm2c1procenty
        '
        Me.m2c1procenty.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.m2c1procenty.Location = New System.Drawing.Point(202, 41)
        Me.m2c1procenty.Name = "m2c1procenty"
        Me.m2c1procenty.ReadOnly = True
        Me.m2c1procenty.Size = New System.Drawing.Size(340, 20)
        Me.m2c1procenty.TabIndex = 3
        '
        'm2c1v
        '
        Me.m2c1v.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.m2c1v.Location = New System.Drawing.Point(202, 13)
        Me.m2c1v.Name = "m2c1v"
        Me.m2c1v.ReadOnly = True
        Me.m2c1v.Size = New System.Drawing.Size(340, 20)
        Me.m2c1v.TabIndex = 2
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(4, 35)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(157, 26)
        Me.Label50.TabIndex = 1
        Me.Label50.Text = "Krótki okres uporządkowywania" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "mieszanki:"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(4, 16)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(94, 13)
        Me.Label51.TabIndex = 0
        Me.Label51.Text = "Napięcie czujnika:"
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.Label44)
        Me.GroupBox4.Controls.Add(Me.Label45)
        Me.GroupBox4.Controls.Add(Me.m1c4procenty)
        Me.GroupBox4.Controls.Add(Me.m1c4v)
        Me.GroupBox4.Controls.Add(Me.Label46)
        Me.GroupBox4.Controls.Add(Me.Label47)
        Me.GroupBox4.Location = New System.Drawing.Point(1, 404)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(572, 73)
        Me.GroupBox4.TabIndex = 16
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Miejsce 1, czujnik 4"
        '
        'Label44
        '
        Me.Label44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(548, 44)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(15, 13)
        Me.Label44.TabIndex = 5
        Me.Label44.Text = "%"
        '
        'Label45
        '
        Me.Label45.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(548, 16)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(14, 13)
        Me.Label45.TabIndex = 4
        Me.Label45.Text = "V"
        '
        'm1c4procenty
        '
        Me.m1c4procenty.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.m1c4procenty.Location = New System.Drawing.Point(202, 41)
        Me.m1c4procenty.Name = "m1c4procenty"
        Me.m1c4procenty.ReadOnly = True
        Me.m1c4procenty.Size = New System.Drawing.Size(341, 20)
        Me.m1c4procenty.TabIndex = 3
        '
        'm1c4v
        '
        Me.m1c4v.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.m1c4v.Location = New System.Drawing.Point(202, 13)
        Me.m1c4v.Name = "m1c4v"
        Me.m1c4v.ReadOnly = True
        Me.m1c4v.Size = New System.Drawing.Size(341, 20)
        Me.m1c4v.TabIndex = 2
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(4, 35)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(157, 26)
        Me.Label46.TabIndex = 1
        Me.Label46.Text = "Krótki okres uporządkowywania" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "mieszanki:"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(4, 16)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(94, 13)
        Me.Label47.TabIndex = 0
        Me.Label47.Text = "Napięcie czujnika:"
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.Label40)
        Me.GroupBox3.Controls.Add(Me.Label41)
        Me.GroupBox3.Controls.Add(Me.m1c3procenty)
        Me.GroupBox3.Controls.Add(Me.m1c3v)
        Me.GroupBox3.Controls.Add(Me.Label42)
        Me.GroupBox3.Controls.Add(Me.Label43)
        Me.GroupBox3.Location = New System.Drawing.Point(0, 325)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(572, 73)
        Me.GroupBox3.TabIndex = 15
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Miejsce 1, czujnik 3"
        '
        'Label40
        '
        Me.Label40.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(548, 44)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(15, 13)
        Me.Label40.TabIndex = 5
        Me.Label40.Text = "%"
        '
        'Label41
        '
        Me.Label41.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(548, 16)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(14, 13)
        Me.Label41.TabIndex = 4
        Me.Label41.Text = "V"
        '
        'm1c3procenty
        '
        Me.m1c3procenty.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.m1c3procenty.Location = New System.Drawing.Point(202, 41)
        Me.m1c3procenty.Name = "m1c3procenty"
        Me.m1c3procenty.ReadOnly = True
        Me.m1c3procenty.Size = New System.Drawing.Size(341, 20)
        Me.m1c3procenty.TabIndex = 3
        '
        'm1c3v
        '
        Me.m1c3v.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.m1c3v.Location = New System.Drawing.Point(202, 13)
        Me.m1c3v.Name = "m1c3v"
        Me.m1c3v.ReadOnly = True
        Me.m1c3v.Size = New System.Drawing.Size(341, 20)
        Me.m1c3v.TabIndex = 2
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(4, 35)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(157, 26)
        Me.Label42.TabIndex = 1
        Me.Label42.Text = "Krótki okres uporządkowywania" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "mieszanki:"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(4, 16)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(94, 13)
        Me.Label43.TabIndex = 0
        Me.Label43.Text = "Napięcie czujnika:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.Label36)
        Me.GroupBox2.Controls.Add(Me.Label37)
        Me.GroupBox2.Controls.Add(Me.m1c2procenty)
        Me.GroupBox2.Controls.Add(Me.m1c2v)
        Me.GroupBox2.Controls.Add(Me.Label38)
        Me.GroupBox2.Controls.Add(Me.Label39)
        Me.GroupBox2.Location = New System.Drawing.Point(0, 246)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(572, 73)
        Me.GroupBox2.TabIndex = 14
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Miejsce 1, czujnik 2"
        '
        'Label36
        '
        Me.Label36.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(548, 44)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(15, 13)
        Me.Label36.TabIndex = 5
        Me.Label36.Text = "%"
        '
        'Label37
        '
        Me.Label37.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(548, 16)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(14, 13)
        Me.Label37.TabIndex = 4
        Me.Label37.Text = "V"
        '
        'm1c2procenty
        '
        Me.m1c2procenty.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.m1c2procenty.Location = New System.Drawing.Point(202, 41)
        Me.m1c2procenty.Name = "m1c2procenty"
        Me.m1c2procenty.ReadOnly = True
        Me.m1c2procenty.Size = New System.Drawing.Size(341, 20)
        Me.m1c2procenty.TabIndex = 3
        '
        'm1c2v
        '
        Me.m1c2v.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.m1c2v.Location = New System.Drawing.Point(202, 13)
        Me.m1c2v.Name = "m1c2v"
        Me.m1c2v.ReadOnly = True
        Me.m1c2v.Size = New System.Drawing.Size(341, 20)
        Me.m1c2v.TabIndex = 2
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(4, 35)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(157, 26)
        Me.Label38.TabIndex = 1
        Me.Label38.Text = "Krótki okres uporządkowywania" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "mieszanki:"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(4, 16)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(94, 13)
        Me.Label39.TabIndex = 0
        Me.Label39.Text = "Napięcie czujnika:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.m1c1procenty)
        Me.GroupBox1.Controls.Add(Me.m1c1v)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 167)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(572, 73)
        Me.GroupBox1.TabIndex = 13
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Miejsce 1, czujnik 1"
        '
        'Label35
        '
        Me.Label35.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(548, 44)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(15, 13)
        Me.Label35.TabIndex = 5
        Me.Label35.Text = "%"
        '
        'Label34
        '
        Me.Label34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(548, 16)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(14, 13)
        Me.Label34.TabIndex = 4
        Me.Label34.Text = "V"
        '
        'm1c1procenty
        '
        Me.m1c1procenty.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.m1c1procenty.Location = New System.Drawing.Point(202, 41)
        Me.m1c1procenty.Name = "m1c1procenty"
        Me.m1c1procenty.ReadOnly = True
        Me.m1c1procenty.Size = New System.Drawing.Size(341, 20)
        Me.m1c1procenty.TabIndex = 3
        '
        'm1c1v
        '
        Me.m1c1v.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.m1c1v.Location = New System.Drawing.Point(202, 13)
        Me.m1c1v.Name = "m1c1v"
        Me.m1c1v.ReadOnly = True
        Me.m1c1v.Size = New System.Drawing.Size(341, 20)
        Me.m1c1v.TabIndex = 2
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(4, 35)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(157, 26)
        Me.Label33.TabIndex = 1
        Me.Label33.Text = "Krótki okres uporządkowywania" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "mieszanki:"
        Me.ToolTip1.SetToolTip(Me.Label33, "Short term fuel trim")
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(4, 16)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(94, 13)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "Napięcie czujnika:"
        '
        'stanprzep
        '
        Me.stanprzep.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.stanprzep.Location = New System.Drawing.Point(202, 137)
        Me.stanprzep.Name = "stanprzep"
        Me.stanprzep.ReadOnly = True
        Me.stanprzep.Size = New System.Drawing.Size(318, 20)
        Me.stanprzep.TabIndex = 12
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(6, 140)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(124, 13)
        Me.Label31.TabIndex = 11
        Me.Label31.Text = "Stan drugiego powietrza:"
        Me.ToolTip1.SetToolTip(Me.Label31, "Commanded secondary air status")
        '
        'Label30
        '
        Me.Label30.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(525, 110)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(15, 13)
        Me.Label30.TabIndex = 10
        Me.Label30.Text = "%"
        '
        'pozprzep
        '
        Me.pozprzep.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pozprzep.Location = New System.Drawing.Point(202, 107)
        Me.pozprzep.Name = "pozprzep"
        Me.pozprzep.ReadOnly = True
        Me.pozprzep.Size = New System.Drawing.Size(318, 20)
        Me.pozprzep.TabIndex = 9
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(6, 110)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(109, 13)
        Me.Label29.TabIndex = 8
        Me.Label29.Text = "Pozycja przepustnicy:"
        Me.ToolTip1.SetToolTip(Me.Label29, "Throttle position")
        '
        'Label28
        '
        Me.Label28.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(520, 80)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(57, 13)
        Me.Label28.TabIndex = 7
        Me.Label28.Text = "gramy/sek"
        '
        'predpow
        '
        Me.predpow.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.predpow.Location = New System.Drawing.Point(202, 77)
        Me.predpow.Name = "predpow"
        Me.predpow.ReadOnly = True
        Me.predpow.Size = New System.Drawing.Size(316, 20)
        Me.predpow.TabIndex = 6
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(6, 80)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(180, 13)
        Me.Label27.TabIndex = 5
        Me.Label27.Text = "Prędkość przepływu powietrza MAF:"
        Me.ToolTip1.SetToolTip(Me.Label27, Global.Microsoft.VisualBasic.ChrW(9) & "MAF air flow rate")
        '
        'Label26
        '
        Me.Label26.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(523, 48)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(18, 13)
        Me.Label26.TabIndex = 4
        Me.Label26.Text = "°C"
        '
        'temppow
        '
        Me.temppow.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.temppow.Location = New System.Drawing.Point(202, 45)
        Me.temppow.Name = "temppow"
        Me.temppow.ReadOnly = True
        Me.temppow.Size = New System.Drawing.Size(318, 20)
        Me.temppow.TabIndex = 3
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(6, 48)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(172, 13)
        Me.Label25.TabIndex = 2
        Me.Label25.Text = "Temperatura powietrza zassanego:"
        Me.ToolTip1.SetToolTip(Me.Label25, "Intake air temperature")
        '
        'TabPage5
        '
        Me.TabPage5.AutoScroll = True
        Me.TabPage5.Controls.Add(Me.GroupBox16)
        Me.TabPage5.Controls.Add(Me.GroupBox15)
        Me.TabPage5.Controls.Add(Me.GroupBox14)
        Me.TabPage5.Controls.Add(Me.GroupBox13)
        Me.TabPage5.Controls.Add(Me.GroupBox12)
        Me.TabPage5.Controls.Add(Me.GroupBox11)
        Me.TabPage5.Controls.Add(Me.GroupBox10)
        Me.TabPage5.Controls.Add(Me.GroupBox9)
        Me.TabPage5.Controls.Add(Me.Label72)
        Me.TabPage5.Controls.Add(Me.bezposredniwtr)
        Me.TabPage5.Controls.Add(Me.Label71)
        Me.TabPage5.Controls.Add(Me.Label70)
        Me.TabPage5.Controls.Add(Me.kolproz)
        Me.TabPage5.Controls.Add(Me.Label69)
        Me.TabPage5.Controls.Add(Me.Button7)
        Me.TabPage5.Controls.Add(Me.Button8)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(630, 279)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Spalanie i paliwo"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'GroupBox16
        '
        Me.GroupBox16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox16.Controls.Add(Me.Label94)
        Me.GroupBox16.Controls.Add(Me.o2s8nap1)
        Me.GroupBox16.Controls.Add(Me.o2s8prop1)
        Me.GroupBox16.Controls.Add(Me.Label95)
        Me.GroupBox16.Controls.Add(Me.Label96)
        Me.GroupBox16.Location = New System.Drawing.Point(3, 701)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(525, 77)
        Me.GroupBox16.TabIndex = 17
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "O2S8_WR_lambda"
        '
        'Label94
        '
        Me.Label94.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(502, 46)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(14, 13)
        Me.Label94.TabIndex = 4
        Me.Label94.Text = "V"
        '
        'o2s8nap1
        '
        Me.o2s8nap1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.o2s8nap1.Location = New System.Drawing.Point(197, 42)
        Me.o2s8nap1.Name = "o2s8nap1"
        Me.o2s8nap1.ReadOnly = True
        Me.o2s8nap1.Size = New System.Drawing.Size(298, 20)
        Me.o2s8nap1.TabIndex = 3
        '
        'o2s8prop1
        '
        Me.o2s8prop1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.o2s8prop1.Location = New System.Drawing.Point(197, 15)
        Me.o2s8prop1.Name = "o2s8prop1"
        Me.o2s8prop1.ReadOnly = True
        Me.o2s8prop1.Size = New System.Drawing.Size(298, 20)
        Me.o2s8prop1.TabIndex = 2
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(11, 45)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(52, 13)
        Me.Label95.TabIndex = 1
        Me.Label95.Text = "Napięcie:"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(11, 18)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(40, 13)
        Me.Label96.TabIndex = 0
        Me.Label96.Text = "Emisja:"
        '
        'GroupBox15
        '
        Me.GroupBox15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox15.Controls.Add(Me.Label91)
        Me.GroupBox15.Controls.Add(Me.o2s7nap1)
        Me.GroupBox15.Controls.Add(Me.o2s7prop1)
        Me.GroupBox15.Controls.Add(Me.Label92)
        Me.GroupBox15.Controls.Add(Me.Label93)
        Me.GroupBox15.Location = New System.Drawing.Point(3, 618)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(525, 77)
        Me.GroupBox15.TabIndex = 16
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "O2S7_WR_lambda"
        '
        'Label91
        '
        Me.Label91.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(502, 46)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(14, 13)
        Me.Label91.TabIndex = 4
        Me.Label91.Text = "V"
        '
        'o2s7nap1
        '
        Me.o2s7nap1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.o2s7nap1.Location = New System.Drawing.Point(197, 42)
        Me.o2s7nap1.Name = "o2s7nap1"
        Me.o2s7nap1.ReadOnly = True
        Me.o2s7nap1.Size = New System.Drawing.Size(298, 20)
        Me.o2s7nap1.TabIndex = 3
        '
        'o2s7prop1
        '
        Me.o2s7prop1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.o2s7prop1.Location = New System.Drawing.Point(197, 15)
        Me.o2s7prop1.Name = "o2s7prop1"
        Me.o2s7prop1.ReadOnly = True
        Me.o2s7prop1.Size = New System.Drawing.Size(298, 20)
        Me.o2s7prop1.TabIndex = 2
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(11, 45)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(52, 13)
        Me.Label92.TabIndex = 1
        Me.Label92.Text = "Napięcie:"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(11, 18)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(40, 13)
        Me.Label93.TabIndex = 0
        Me.Label93.Text = "Emisja:"
        '
        'GroupBox14
        '
        Me.GroupBox14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox14.Controls.Add(Me.Label88)
        Me.GroupBox14.Controls.Add(Me.o2s6nap1)
        Me.GroupBox14.Controls.Add(Me.o2s6prop1)
        Me.GroupBox14.Controls.Add(Me.Label89)
        Me.GroupBox14.Controls.Add(Me.Label90)
        Me.GroupBox14.Location = New System.Drawing.Point(3, 535)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(525, 77)
        Me.GroupBox14.TabIndex = 15
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "O2S6_WR_lambda"
        '
        'Label88
        '
        Me.Label88.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(502, 46)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(14, 13)
        Me.Label88.TabIndex = 4
        Me.Label88.Text = "V"
        '
        'o2s6nap1
        '
        Me.o2s6nap1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.o2s6nap1.Location = New System.Drawing.Point(197, 42)
        Me.o2s6nap1.Name = "o2s6nap1"
        Me.o2s6nap1.ReadOnly = True
        Me.o2s6nap1.Size = New System.Drawing.Size(298, 20)
        Me.o2s6nap1.TabIndex = 3
        '
        'o2s6prop1
        '
        Me.o2s6prop1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.o2s6prop1.Location = New System.Drawing.Point(197, 15)
        Me.o2s6prop1.Name = "o2s6prop1"
        Me.o2s6prop1.ReadOnly = True
        Me.o2s6prop1.Size = New System.Drawing.Size(298, 20)
        Me.o2s6prop1.TabIndex = 2
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(11, 45)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(52, 13)
        Me.Label89.TabIndex = 1
        Me.Label89.Text = "Napięcie:"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(11, 18)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(40, 13)
        Me.Label90.TabIndex = 0
        Me.Label90.Text = "Emisja:"
        '
        'GroupBox13
        '
        Me.GroupBox13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox13.Controls.Add(Me.Label85)
        Me.GroupBox13.Controls.Add(Me.o2s5nap1)
        Me.GroupBox13.Controls.Add(Me.o2s5prop1)
        Me.GroupBox13.Controls.Add(Me.Label86)
        Me.GroupBox13.Controls.Add(Me.Label87)
        Me.GroupBox13.Location = New System.Drawing.Point(6, 452)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(525, 77)
        Me.GroupBox13.TabIndex = 14
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "O2S5_WR_lambda"
        '
        'Label85
        '
        Me.Label85.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(502, 46)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(14, 13)
        Me.Label85.TabIndex = 4
        Me.Label85.Text = "V"
        '
        'o2s5nap1
        '
        Me.o2s5nap1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.o2s5nap1.Location = New System.Drawing.Point(197, 42)
        Me.o2s5nap1.Name = "o2s5nap1"
        Me.o2s5nap1.ReadOnly = True
        Me.o2s5nap1.Size = New System.Drawing.Size(298, 20)
        Me.o2s5nap1.TabIndex = 3
        '
        'o2s5prop1
        '
        Me.o2s5prop1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.o2s5prop1.Location = New System.Drawing.Point(197, 15)
        Me.o2s5prop1.Name = "o2s5prop1"
        Me.o2s5prop1.ReadOnly = True
        Me.o2s5prop1.Size = New System.Drawing.Size(298, 20)
        Me.o2s5prop1.TabIndex = 2
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(11, 45)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(52, 13)
        Me.Label86.TabIndex = 1
        Me.Label86.Text = "Napięcie:"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(11, 18)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(40, 13)
        Me.Label87.TabIndex = 0
        Me.Label87.Text = "Emisja:"
        '
        'GroupBox12
        '
        Me.GroupBox12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox12.Controls.Add(Me.Label82)
        Me.GroupBox12.Controls.Add(Me.o2s4nap1)
        Me.GroupBox12.Controls.Add(Me.o2s4prop1)
        Me.GroupBox12.Controls.Add(Me.Label83)
        Me.GroupBox12.Controls.Add(Me.Label84)
        Me.GroupBox12.Location = New System.Drawing.Point(6, 369)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(525, 77)
        Me.GroupBox12.TabIndex = 13
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "O2S4_WR_lambda"
        '
        'Label82
        '
        Me.Label82.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(502, 46)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(14, 13)
        Me.Label82.TabIndex = 4
        Me.Label82.Text = "V"
        '
        'o2s4nap1
        '
        Me.o2s4nap1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.o2s4nap1.Location = New System.Drawing.Point(197, 42)
        Me.o2s4nap1.Name = "o2s4nap1"
        Me.o2s4nap1.ReadOnly = True
        Me.o2s4nap1.Size = New System.Drawing.Size(298, 20)
        Me.o2s4nap1.TabIndex = 3
        '
        'o2s4prop1
        '
        Me.o2s4prop1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.o2s4prop1.Location = New System.Drawing.Point(197, 15)
        Me.o2s4prop1.Name = "o2s4prop1"
        Me.o2s4prop1.ReadOnly = True
        Me.o2s4prop1.Size = New System.Drawing.Size(298, 20)
        Me.o2s4prop1.TabIndex = 2
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(11, 45)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(52, 13)
        Me.Label83.TabIndex = 1
        Me.Label83.Text = "Napięcie:"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(11, 18)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(40, 13)
        Me.Label84.TabIndex = 0
        Me.Label84.Text = "Emisja:"
        '
        'GroupBox11
        '
        Me.GroupBox11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox11.Controls.Add(Me.Label79)
        Me.GroupBox11.Controls.Add(Me.o2s3nap1)
        Me.GroupBox11.Controls.Add(Me.o2s3prop1)
        Me.GroupBox11.Controls.Add(Me.Label80)
        Me.GroupBox11.Controls.Add(Me.Label81)
        Me.GroupBox11.Location = New System.Drawing.Point(6, 286)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(525, 77)
        Me.GroupBox11.TabIndex = 12
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "O2S3_WR_lambda"
        '
        'Label79
        '
        Me.Label79.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(502, 46)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(14, 13)
        Me.Label79.TabIndex = 4
        Me.Label79.Text = "V"
        '
        'o2s3nap1
        '
        Me.o2s3nap1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.o2s3nap1.Location = New System.Drawing.Point(197, 42)
        Me.o2s3nap1.Name = "o2s3nap1"
        Me.o2s3nap1.ReadOnly = True
        Me.o2s3nap1.Size = New System.Drawing.Size(298, 20)
        Me.o2s3nap1.TabIndex = 3
        '
        'o2s3prop1
        '
        Me.o2s3prop1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.o2s3prop1.Location = New System.Drawing.Point(197, 15)
        Me.o2s3prop1.Name = "o2s3prop1"
        Me.o2s3prop1.ReadOnly = True
        Me.o2s3prop1.Size = New System.Drawing.Size(298, 20)
        Me.o2s3prop1.TabIndex = 2
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(11, 45)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(52, 13)
        Me.Label80.TabIndex = 1
        Me.Label80.Text = "Napięcie:"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(11, 18)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(40, 13)
        Me.Label81.TabIndex = 0
        Me.Label81.Text = "Emisja:"
        '
        'GroupBox10
        '
        Me.GroupBox10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox10.Controls.Add(Me.Label76)
        Me.GroupBox10.Controls.Add(Me.o2s2nap1)
        Me.GroupBox10.Controls.Add(Me.o2s2prop1)
        Me.GroupBox10.Controls.Add(Me.Label77)
        Me.GroupBox10.Controls.Add(Me.Label78)
        Me.GroupBox10.Location = New System.Drawing.Point(6, 203)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(525, 77)
        Me.GroupBox10.TabIndex = 11
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "O2S2_WR_lambda"
        '
        'Label76
        '
        Me.Label76.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(502, 46)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(14, 13)
        Me.Label76.TabIndex = 4
        Me.Label76.Text = "V"
        '
        'o2s2nap1
        '
        Me.o2s2nap1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.o2s2nap1.Location = New System.Drawing.Point(197, 42)
        Me.o2s2nap1.Name = "o2s2nap1"
        Me.o2s2nap1.ReadOnly = True
        Me.o2s2nap1.Size = New System.Drawing.Size(298, 20)
        Me.o2s2nap1.TabIndex = 3
        '
        'o2s2prop1
        '
        Me.o2s2prop1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.o2s2prop1.Location = New System.Drawing.Point(197, 15)
        Me.o2s2prop1.Name = "o2s2prop1"
        Me.o2s2prop1.ReadOnly = True
        Me.o2s2prop1.Size = New System.Drawing.Size(298, 20)
        Me.o2s2prop1.TabIndex = 2
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(11, 45)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(52, 13)
        Me.Label77.TabIndex = 1
        Me.Label77.Text = "Napięcie:"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(11, 18)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(40, 13)
        Me.Label78.TabIndex = 0
        Me.Label78.Text = "Emisja:"
        '
        'GroupBox9
        '
        Me.GroupBox9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox9.Controls.Add(Me.Label75)
        Me.GroupBox9.Controls.Add(Me.o2s1nap1)
        Me.GroupBox9.Controls.Add(Me.o2s1prop1)
        Me.GroupBox9.Controls.Add(Me.Label74)
        Me.GroupBox9.Controls.Add(Me.Label73)
        Me.GroupBox9.Location = New System.Drawing.Point(6, 120)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(525, 77)
        Me.GroupBox9.TabIndex = 10
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "O2S1_WR_lambda"
        '
        'Label75
        '
        Me.Label75.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(502, 46)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(14, 13)
        Me.Label75.TabIndex = 4
        Me.Label75.Text = "V"
        '
        'o2s1nap1
        '
        Me.o2s1nap1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.o2s1nap1.Location = New System.Drawing.Point(197, 42)
        Me.o2s1nap1.Name = "o2s1nap1"
        Me.o2s1nap1.ReadOnly = True
        Me.o2s1nap1.Size = New System.Drawing.Size(298, 20)
        Me.o2s1nap1.TabIndex = 3
        '
        'o2s1prop1
        '
        Me.o2s1prop1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.o2s1prop1.Location = New System.Drawing.Point(197, 15)
        Me.o2s1prop1.Name = "o2s1prop1"
        Me.o2s1prop1.ReadOnly = True
        Me.o2s1prop1.Size = New System.Drawing.Size(298, 20)
        Me.o2s1prop1.TabIndex = 2
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(11, 45)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(52, 13)
        Me.Label74.TabIndex = 1
        Me.Label74.Text = "Napięcie:"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(11, 18)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(40, 13)
        Me.Label73.TabIndex = 0
        Me.Label73.Text = "Emisja:"
        Me.ToolTip1.SetToolTip(Me.Label73, "Equivalence Ratio")
        '
        'Label72
        '
        Me.Label72.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(516, 93)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(26, 13)
        Me.Label72.TabIndex = 9
        Me.Label72.Text = "kPa"
        '
        'bezposredniwtr
        '
        Me.bezposredniwtr.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bezposredniwtr.Location = New System.Drawing.Point(203, 90)
        Me.bezposredniwtr.Name = "bezposredniwtr"
        Me.bezposredniwtr.ReadOnly = True
        Me.bezposredniwtr.Size = New System.Drawing.Size(312, 20)
        Me.bezposredniwtr.TabIndex = 8
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(6, 84)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(127, 26)
        Me.Label71.TabIndex = 7
        Me.Label71.Text = "Ciśnienie szyny paliwowej" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(bezpośredni wtrysk):"
        Me.ToolTip1.SetToolTip(Me.Label71, "Fuel Rail Pressure (diesel, or gasoline direct inject)")
        '
        'Label70
        '
        Me.Label70.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(516, 54)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(26, 13)
        Me.Label70.TabIndex = 6
        Me.Label70.Text = "kPa"
        '
        'kolproz
        '
        Me.kolproz.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.kolproz.Location = New System.Drawing.Point(203, 51)
        Me.kolproz.Name = "kolproz"
        Me.kolproz.ReadOnly = True
        Me.kolproz.Size = New System.Drawing.Size(312, 20)
        Me.kolproz.TabIndex = 5
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(5, 47)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(195, 26)
        Me.Label69.TabIndex = 4
        Me.Label69.Text = "Ciśnienie szyny paliwowej " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(w stosunku do kolektora próżniowego):"
        Me.ToolTip1.SetToolTip(Me.Label69, Global.Microsoft.VisualBasic.ChrW(9) & "Fuel Rail Pressure (relative to manifold vacuum)")
        '
        'TabPage7
        '
        Me.TabPage7.AutoScroll = True
        Me.TabPage7.Controls.Add(Me.Label143)
        Me.TabPage7.Controls.Add(Me.tempm2c2)
        Me.TabPage7.Controls.Add(Me.Label144)
        Me.TabPage7.Controls.Add(Me.Label141)
        Me.TabPage7.Controls.Add(Me.tempm1c2)
        Me.TabPage7.Controls.Add(Me.Label142)
        Me.TabPage7.Controls.Add(Me.Label140)
        Me.TabPage7.Controls.Add(Me.tempm2c1)
        Me.TabPage7.Controls.Add(Me.Label139)
        Me.TabPage7.Controls.Add(Me.Label138)
        Me.TabPage7.Controls.Add(Me.tempm1c1)
        Me.TabPage7.Controls.Add(Me.Label137)
        Me.TabPage7.Controls.Add(Me.GroupBox24)
        Me.TabPage7.Controls.Add(Me.GroupBox23)
        Me.TabPage7.Controls.Add(Me.GroupBox22)
        Me.TabPage7.Controls.Add(Me.GroupBox21)
        Me.TabPage7.Controls.Add(Me.GroupBox20)
        Me.TabPage7.Controls.Add(Me.GroupBox19)
        Me.TabPage7.Controls.Add(Me.GroupBox18)
        Me.TabPage7.Controls.Add(Me.GroupBox17)
        Me.TabPage7.Controls.Add(Me.Button11)
        Me.TabPage7.Controls.Add(Me.Button12)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(630, 279)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Sondy lambda cz. 2"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Label143
        '
        Me.Label143.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(551, 840)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(18, 13)
        Me.Label143.TabIndex = 26
        Me.Label143.Text = "°C"
        '
        'tempm2c2
        '
        Me.tempm2c2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tempm2c2.Location = New System.Drawing.Point(200, 837)
        Me.tempm2c2.Name = "tempm2c2"
        Me.tempm2c2.ReadOnly = True
        Me.tempm2c2.Size = New System.Drawing.Size(342, 20)
        Me.tempm2c2.TabIndex = 25
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(7, 836)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(124, 26)
        Me.Label144.TabIndex = 24
        Me.Label144.Text = "Temperatura katalizatora" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "miejsce 2, czujnik 2:"
        '
        'Label141
        '
        Me.Label141.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(551, 810)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(18, 13)
        Me.Label141.TabIndex = 23
        Me.Label141.Text = "°C"
        '
        'tempm1c2
        '
        Me.tempm1c2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tempm1c2.Location = New System.Drawing.Point(200, 807)
        Me.tempm1c2.Name = "tempm1c2"
        Me.tempm1c2.ReadOnly = True
        Me.tempm1c2.Size = New System.Drawing.Size(342, 20)
        Me.tempm1c2.TabIndex = 22
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(7, 806)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(124, 26)
        Me.Label142.TabIndex = 21
        Me.Label142.Text = "Temperatura katalizatora" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "miejsce 1, czujnik 2:"
        '
        'Label140
        '
        Me.Label140.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(550, 781)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(18, 13)
        Me.Label140.TabIndex = 20
        Me.Label140.Text = "°C"
        '
        'tempm2c1
        '
        Me.tempm2c1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tempm2c1.Location = New System.Drawing.Point(200, 778)
        Me.tempm2c1.Name = "tempm2c1"
        Me.tempm2c1.ReadOnly = True
        Me.tempm2c1.Size = New System.Drawing.Size(343, 20)
        Me.tempm2c1.TabIndex = 19
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(7, 774)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(124, 26)
        Me.Label139.TabIndex = 18
        Me.Label139.Text = "Temperatura katalizatora" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "miejsce 2, czujnik 1:"
        '
        'Label138
        '
        Me.Label138.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(550, 751)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(18, 13)
        Me.Label138.TabIndex = 17
        Me.Label138.Text = "°C"
        '
        'tempm1c1
        '
        Me.tempm1c1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tempm1c1.Location = New System.Drawing.Point(200, 748)
        Me.tempm1c1.Name = "tempm1c1"
        Me.tempm1c1.ReadOnly = True
        Me.tempm1c1.Size = New System.Drawing.Size(343, 20)
        Me.tempm1c1.TabIndex = 16
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Location = New System.Drawing.Point(7, 742)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(124, 26)
        Me.Label137.TabIndex = 6
        Me.Label137.Text = "Temperatura katalizatora" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "miejsce 1, czujnik 1:"
        '
        'GroupBox24
        '
        Me.GroupBox24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox24.Controls.Add(Me.Label134)
        Me.GroupBox24.Controls.Add(Me.o2s8nat2)
        Me.GroupBox24.Controls.Add(Me.o2s8prop2)
        Me.GroupBox24.Controls.Add(Me.Label135)
        Me.GroupBox24.Controls.Add(Me.Label136)
        Me.GroupBox24.Location = New System.Drawing.Point(0, 653)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(572, 79)
        Me.GroupBox24.TabIndex = 15
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "O2S8_WR_lambda:"
        '
        'Label134
        '
        Me.Label134.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(551, 51)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(22, 13)
        Me.Label134.TabIndex = 5
        Me.Label134.Text = "mA"
        '
        'o2s8nat2
        '
        Me.o2s8nat2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.o2s8nat2.Location = New System.Drawing.Point(201, 48)
        Me.o2s8nat2.Name = "o2s8nat2"
        Me.o2s8nat2.ReadOnly = True
        Me.o2s8nat2.Size = New System.Drawing.Size(342, 20)
        Me.o2s8nat2.TabIndex = 3
        '
        'o2s8prop2
        '
        Me.o2s8prop2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.o2s8prop2.Location = New System.Drawing.Point(201, 14)
        Me.o2s8prop2.Name = "o2s8prop2"
        Me.o2s8prop2.ReadOnly = True
        Me.o2s8prop2.Size = New System.Drawing.Size(342, 20)
        Me.o2s8prop2.TabIndex = 2
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(8, 51)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(58, 13)
        Me.Label135.TabIndex = 1
        Me.Label135.Text = "Natężenie:"
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Location = New System.Drawing.Point(8, 17)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(40, 13)
        Me.Label136.TabIndex = 0
        Me.Label136.Text = "Emisja:"
        '
        'GroupBox23
        '
        Me.GroupBox23.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox23.Controls.Add(Me.Label131)
        Me.GroupBox23.Controls.Add(Me.o2s7nat2)
        Me.GroupBox23.Controls.Add(Me.o2s7prop2)
        Me.GroupBox23.Controls.Add(Me.Label132)
        Me.GroupBox23.Controls.Add(Me.Label133)
        Me.GroupBox23.Location = New System.Drawing.Point(0, 566)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(573, 79)
        Me.GroupBox23.TabIndex = 14
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "O2S7_WR_lambda:"
        '
        'Label131
        '
        Me.Label131.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(551, 51)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(22, 13)
        Me.Label131.TabIndex = 5
        Me.Label131.Text = "mA"
        '
        'o2s7nat2
        '
        Me.o2s7nat2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.o2s7nat2.Location = New System.Drawing.Point(201, 48)
        Me.o2s7nat2.Name = "o2s7nat2"
        Me.o2s7nat2.ReadOnly = True
        Me.o2s7nat2.Size = New System.Drawing.Size(343, 20)
        Me.o2s7nat2.TabIndex = 3
        '
        'o2s7prop2
        '
        Me.o2s7prop2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.o2s7prop2.Location = New System.Drawing.Point(201, 14)
        Me.o2s7prop2.Name = "o2s7prop2"
        Me.o2s7prop2.ReadOnly = True
        Me.o2s7prop2.Size = New System.Drawing.Size(343, 20)
        Me.o2s7prop2.TabIndex = 2
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(8, 51)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(58, 13)
        Me.Label132.TabIndex = 1
        Me.Label132.Text = "Natężenie:"
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Location = New System.Drawing.Point(8, 17)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(40, 13)
        Me.Label133.TabIndex = 0
        Me.Label133.Text = "Emisja:"
        '
        'GroupBox22
        '
        Me.GroupBox22.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox22.Controls.Add(Me.Label128)
        Me.GroupBox22.Controls.Add(Me.o2s6nat2)
        Me.GroupBox22.Controls.Add(Me.o2s6prop2)
        Me.GroupBox22.Controls.Add(Me.Label129)
        Me.GroupBox22.Controls.Add(Me.Label130)
        Me.GroupBox22.Location = New System.Drawing.Point(0, 481)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(573, 79)
        Me.GroupBox22.TabIndex = 13
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "O2S6_WR_lambda:"
        '
        'Label128
        '
        Me.Label128.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label128.AutoSize = True
        Me.Label128.Location = New System.Drawing.Point(551, 51)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(22, 13)
        Me.Label128.TabIndex = 5
        Me.Label128.Text = "mA"
        '
        'o2s6nat2
        '
        Me.o2s6nat2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.o2s6nat2.Location = New System.Drawing.Point(201, 48)
        Me.o2s6nat2.Name = "o2s6nat2"
        Me.o2s6nat2.ReadOnly = True
        Me.o2s6nat2.Size = New System.Drawing.Size(343, 20)
        Me.o2s6nat2.TabIndex = 3
        '
        'o2s6prop2
        '
        Me.o2s6prop2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.o2s6prop2.Location = New System.Drawing.Point(201, 14)
        Me.o2s6prop2.Name = "o2s6prop2"
        Me.o2s6prop2.ReadOnly = True
        Me.o2s6prop2.Size = New System.Drawing.Size(343, 20)
        Me.o2s6prop2.TabIndex = 2
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Location = New System.Drawing.Point(8, 51)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(58, 13)
        Me.Label129.TabIndex = 1
        Me.Label129.Text = "Natężenie:"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(8, 17)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(40, 13)
        Me.Label130.TabIndex = 0
        Me.Label130.Text = "Emisja:"
        '
        'GroupBox21
        '
        Me.GroupBox21.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox21.Controls.Add(Me.Label125)
        Me.GroupBox21.Controls.Add(Me.o2s5nat2)
        Me.GroupBox21.Controls.Add(Me.o2s5prop2)
        Me.GroupBox21.Controls.Add(Me.Label126)
        Me.GroupBox21.Controls.Add(Me.Label127)
        Me.GroupBox21.Location = New System.Drawing.Point(-1, 395)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(573, 79)
        Me.GroupBox21.TabIndex = 12
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "O2S5_WR_lambda:"
        '
        'Label125
        '
        Me.Label125.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(551, 51)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(22, 13)
        Me.Label125.TabIndex = 5
        Me.Label125.Text = "mA"
        '
        'o2s5nat2
        '
        Me.o2s5nat2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.o2s5nat2.Location = New System.Drawing.Point(201, 48)
        Me.o2s5nat2.Name = "o2s5nat2"
        Me.o2s5nat2.ReadOnly = True
        Me.o2s5nat2.Size = New System.Drawing.Size(343, 20)
        Me.o2s5nat2.TabIndex = 3
        '
        'o2s5prop2
        '
        Me.o2s5prop2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.o2s5prop2.Location = New System.Drawing.Point(201, 14)
        Me.o2s5prop2.Name = "o2s5prop2"
        Me.o2s5prop2.ReadOnly = True
        Me.o2s5prop2.Size = New System.Drawing.Size(343, 20)
        Me.o2s5prop2.TabIndex = 2
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Location = New System.Drawing.Point(8, 51)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(58, 13)
        Me.Label126.TabIndex = 1
        Me.Label126.Text = "Natężenie:"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(8, 17)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(40, 13)
        Me.Label127.TabIndex = 0
        Me.Label127.Text = "Emisja:"
        '
        'GroupBox20
        '
        Me.GroupBox20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox20.Controls.Add(Me.Label122)
        Me.GroupBox20.Controls.Add(Me.o2s4nat2)
        Me.GroupBox20.Controls.Add(Me.o2s4prop2)
        Me.GroupBox20.Controls.Add(Me.Label123)
        Me.GroupBox20.Controls.Add(Me.Label124)
        Me.GroupBox20.Location = New System.Drawing.Point(-1, 308)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(573, 79)
        Me.GroupBox20.TabIndex = 11
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "O2S4_WR_lambda:"
        '
        'Label122
        '
        Me.Label122.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(551, 51)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(22, 13)
        Me.Label122.TabIndex = 5
        Me.Label122.Text = "mA"
        '
        'o2s4nat2
        '
        Me.o2s4nat2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.o2s4nat2.Location = New System.Drawing.Point(201, 48)
        Me.o2s4nat2.Name = "o2s4nat2"
        Me.o2s4nat2.ReadOnly = True
        Me.o2s4nat2.Size = New System.Drawing.Size(343, 20)
        Me.o2s4nat2.TabIndex = 3
        '
        'o2s4prop2
        '
        Me.o2s4prop2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.o2s4prop2.Location = New System.Drawing.Point(201, 14)
        Me.o2s4prop2.Name = "o2s4prop2"
        Me.o2s4prop2.ReadOnly = True
        Me.o2s4prop2.Size = New System.Drawing.Size(343, 20)
        Me.o2s4prop2.TabIndex = 2
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(8, 51)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(58, 13)
        Me.Label123.TabIndex = 1
        Me.Label123.Text = "Natężenie:"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(8, 17)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(40, 13)
        Me.Label124.TabIndex = 0
        Me.Label124.Text = "Emisja:"
        '
        'GroupBox19
        '
        Me.GroupBox19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox19.Controls.Add(Me.Label119)
        Me.GroupBox19.Controls.Add(Me.o2s3nat2)
        Me.GroupBox19.Controls.Add(Me.o2s3prop2)
        Me.GroupBox19.Controls.Add(Me.Label120)
        Me.GroupBox19.Controls.Add(Me.Label121)
        Me.GroupBox19.Location = New System.Drawing.Point(0, 221)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(572, 79)
        Me.GroupBox19.TabIndex = 10
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "O2S3_WR_lambda:"
        '
        'Label119
        '
        Me.Label119.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(551, 51)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(22, 13)
        Me.Label119.TabIndex = 5
        Me.Label119.Text = "mA"
        '
        'o2s3nat2
        '
        Me.o2s3nat2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.o2s3nat2.Location = New System.Drawing.Point(201, 48)
        Me.o2s3nat2.Name = "o2s3nat2"
        Me.o2s3nat2.ReadOnly = True
        Me.o2s3nat2.Size = New System.Drawing.Size(342, 20)
        Me.o2s3nat2.TabIndex = 3
        '
        'o2s3prop2
        '
        Me.o2s3prop2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.o2s3prop2.Location = New System.Drawing.Point(201, 14)
        Me.o2s3prop2.Name = "o2s3prop2"
        Me.o2s3prop2.ReadOnly = True
        Me.o2s3prop2.Size = New System.Drawing.Size(342, 20)
        Me.o2s3prop2.TabIndex = 2
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(8, 51)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(58, 13)
        Me.Label120.TabIndex = 1
        Me.Label120.Text = "Natężenie:"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(8, 17)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(40, 13)
        Me.Label121.TabIndex = 0
        Me.Label121.Text = "Emisja:"
        '
        'GroupBox18
        '
        Me.GroupBox18.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox18.Controls.Add(Me.Label115)
        Me.GroupBox18.Controls.Add(Me.o2s2nat2)
        Me.GroupBox18.Controls.Add(Me.o2s2prop2)
        Me.GroupBox18.Controls.Add(Me.Label117)
        Me.GroupBox18.Controls.Add(Me.Label118)
        Me.GroupBox18.Location = New System.Drawing.Point(0, 136)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(572, 79)
        Me.GroupBox18.TabIndex = 9
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "O2S2_WR_lambda:"
        '
        'Label115
        '
        Me.Label115.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(551, 51)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(22, 13)
        Me.Label115.TabIndex = 5
        Me.Label115.Text = "mA"
        '
        'o2s2nat2
        '
        Me.o2s2nat2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.o2s2nat2.Location = New System.Drawing.Point(201, 48)
        Me.o2s2nat2.Name = "o2s2nat2"
        Me.o2s2nat2.ReadOnly = True
        Me.o2s2nat2.Size = New System.Drawing.Size(342, 20)
        Me.o2s2nat2.TabIndex = 3
        '
        'o2s2prop2
        '
        Me.o2s2prop2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.o2s2prop2.Location = New System.Drawing.Point(201, 14)
        Me.o2s2prop2.Name = "o2s2prop2"
        Me.o2s2prop2.ReadOnly = True
        Me.o2s2prop2.Size = New System.Drawing.Size(341, 20)
        Me.o2s2prop2.TabIndex = 2
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(8, 51)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(58, 13)
        Me.Label117.TabIndex = 1
        Me.Label117.Text = "Natężenie:"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(8, 17)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(40, 13)
        Me.Label118.TabIndex = 0
        Me.Label118.Text = "Emisja:"
        '
        'GroupBox17
        '
        Me.GroupBox17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox17.Controls.Add(Me.Label116)
        Me.GroupBox17.Controls.Add(Me.o2s1nat2)
        Me.GroupBox17.Controls.Add(Me.o2s1prop2)
        Me.GroupBox17.Controls.Add(Me.Label114)
        Me.GroupBox17.Controls.Add(Me.Label113)
        Me.GroupBox17.Location = New System.Drawing.Point(0, 51)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(573, 79)
        Me.GroupBox17.TabIndex = 8
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "O2S1_WR_lambda:"
        '
        'Label116
        '
        Me.Label116.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(551, 51)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(22, 13)
        Me.Label116.TabIndex = 5
        Me.Label116.Text = "mA"
        '
        'o2s1nat2
        '
        Me.o2s1nat2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.o2s1nat2.Location = New System.Drawing.Point(201, 48)
        Me.o2s1nat2.Name = "o2s1nat2"
        Me.o2s1nat2.ReadOnly = True
        Me.o2s1nat2.Size = New System.Drawing.Size(342, 20)
        Me.o2s1nat2.TabIndex = 3
        '
        'o2s1prop2
        '
        Me.o2s1prop2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.o2s1prop2.Location = New System.Drawing.Point(201, 14)
        Me.o2s1prop2.Name = "o2s1prop2"
        Me.o2s1prop2.ReadOnly = True
        Me.o2s1prop2.Size = New System.Drawing.Size(342, 20)
        Me.o2s1prop2.TabIndex = 2
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(8, 51)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(58, 13)
        Me.Label114.TabIndex = 1
        Me.Label114.Text = "Natężenie:"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(8, 17)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(40, 13)
        Me.Label113.TabIndex = 0
        Me.Label113.Text = "Emisja:"
        '
        'TabPage6
        '
        Me.TabPage6.AutoScroll = True
        Me.TabPage6.Controls.Add(Me.Label112)
        Me.TabPage6.Controls.Add(Me.clsince)
        Me.TabPage6.Controls.Add(Me.Label111)
        Me.TabPage6.Controls.Add(Me.Label110)
        Me.TabPage6.Controls.Add(Me.barometric)
        Me.TabPage6.Controls.Add(Me.Label109)
        Me.TabPage6.Controls.Add(Me.Label108)
        Me.TabPage6.Controls.Add(Me.svp)
        Me.TabPage6.Controls.Add(Me.Label107)
        Me.TabPage6.Controls.Add(Me.warmups)
        Me.TabPage6.Controls.Add(Me.Label105)
        Me.TabPage6.Controls.Add(Me.Label104)
        Me.TabPage6.Controls.Add(Me.ppaliwa)
        Me.TabPage6.Controls.Add(Me.Label103)
        Me.TabPage6.Controls.Add(Me.Label102)
        Me.TabPage6.Controls.Add(Me.przedmuchiwanie)
        Me.TabPage6.Controls.Add(Me.Label101)
        Me.TabPage6.Controls.Add(Me.Label100)
        Me.TabPage6.Controls.Add(Me.blegr)
        Me.TabPage6.Controls.Add(Me.Label99)
        Me.TabPage6.Controls.Add(Me.Label98)
        Me.TabPage6.Controls.Add(Me.commegr)
        Me.TabPage6.Controls.Add(Me.Label97)
        Me.TabPage6.Controls.Add(Me.Button9)
        Me.TabPage6.Controls.Add(Me.Button10)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(630, 279)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Spalanie i EGR"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Label112
        '
        Me.Label112.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(526, 265)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(21, 13)
        Me.Label112.TabIndex = 27
        Me.Label112.Text = "km"
        '
        'clsince
        '
        Me.clsince.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.clsince.Location = New System.Drawing.Point(202, 263)
        Me.clsince.Name = "clsince"
        Me.clsince.ReadOnly = True
        Me.clsince.Size = New System.Drawing.Size(317, 20)
        Me.clsince.TabIndex = 26
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(7, 259)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(147, 26)
        Me.Label111.TabIndex = 25
        Me.Label111.Text = "Dystans przebyty z usuniętymi" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "kodami since:"
        '
        'Label110
        '
        Me.Label110.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(525, 234)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(26, 13)
        Me.Label110.TabIndex = 24
        Me.Label110.Text = "kPa"
        '
        'barometric
        '
        Me.barometric.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.barometric.Location = New System.Drawing.Point(202, 231)
        Me.barometric.Name = "barometric"
        Me.barometric.ReadOnly = True
        Me.barometric.Size = New System.Drawing.Size(317, 20)
        Me.barometric.TabIndex = 23
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(7, 234)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(124, 13)
        Me.Label109.TabIndex = 22
        Me.Label109.Text = "Ciśnienie barometryczne:"
        '
        'Label108
        '
        Me.Label108.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(525, 203)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(20, 13)
        Me.Label108.TabIndex = 21
        Me.Label108.Text = "Pa"
        '
        'svp
        '
        Me.svp.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.svp.Location = New System.Drawing.Point(202, 200)
        Me.svp.Name = "svp"
        Me.svp.ReadOnly = True
        Me.svp.Size = New System.Drawing.Size(317, 20)
        Me.svp.TabIndex = 20
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(7, 205)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(150, 13)
        Me.Label107.TabIndex = 19
        Me.Label107.Text = "Evap. System Vapor Pressure:"
        '
        'warmups
        '
        Me.warmups.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.warmups.Location = New System.Drawing.Point(202, 169)
        Me.warmups.Name = "warmups"
        Me.warmups.ReadOnly = True
        Me.warmups.Size = New System.Drawing.Size(317, 20)
        Me.warmups.TabIndex = 18
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(7, 176)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(170, 13)
        Me.Label105.TabIndex = 17
        Me.Label105.Text = "OF warm-ups since codes cleared:"
        '
        'Label104
        '
        Me.Label104.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(525, 141)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(15, 13)
        Me.Label104.TabIndex = 16
        Me.Label104.Text = "%"
        '
        'ppaliwa
        '
        Me.ppaliwa.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ppaliwa.Location = New System.Drawing.Point(202, 138)
        Me.ppaliwa.Name = "ppaliwa"
        Me.ppaliwa.ReadOnly = True
        Me.ppaliwa.Size = New System.Drawing.Size(317, 20)
        Me.ppaliwa.TabIndex = 15
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(7, 141)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(77, 13)
        Me.Label103.TabIndex = 14
        Me.Label103.Text = "Poziom paliwa:"
        Me.ToolTip1.SetToolTip(Me.Label103, "Fuel Level Input")
        '
        'Label102
        '
        Me.Label102.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(525, 110)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(15, 13)
        Me.Label102.TabIndex = 13
        Me.Label102.Text = "%"
        '
        'przedmuchiwanie
        '
        Me.przedmuchiwanie.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.przedmuchiwanie.Location = New System.Drawing.Point(202, 107)
        Me.przedmuchiwanie.Name = "przedmuchiwanie"
        Me.przedmuchiwanie.ReadOnly = True
        Me.przedmuchiwanie.Size = New System.Drawing.Size(317, 20)
        Me.przedmuchiwanie.TabIndex = 12
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(7, 110)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(131, 13)
        Me.Label101.TabIndex = 11
        Me.Label101.Text = "Przedmuchiwanie oparów:"
        Me.ToolTip1.SetToolTip(Me.Label101, "Commanded evaporative purge")
        '
        'Label100
        '
        Me.Label100.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(525, 81)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(15, 13)
        Me.Label100.TabIndex = 10
        Me.Label100.Text = "%"
        '
        'blegr
        '
        Me.blegr.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.blegr.Location = New System.Drawing.Point(202, 78)
        Me.blegr.Name = "blegr"
        Me.blegr.ReadOnly = True
        Me.blegr.Size = New System.Drawing.Size(317, 20)
        Me.blegr.TabIndex = 9
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(7, 81)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(59, 13)
        Me.Label99.TabIndex = 8
        Me.Label99.Text = "Błąd EGR:"
        Me.ToolTip1.SetToolTip(Me.Label99, "EGR Error")
        '
        'Label98
        '
        Me.Label98.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(525, 48)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(15, 13)
        Me.Label98.TabIndex = 7
        Me.Label98.Text = "%"
        '
        'commegr
        '
        Me.commegr.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.commegr.Location = New System.Drawing.Point(202, 45)
        Me.commegr.Name = "commegr"
        Me.commegr.ReadOnly = True
        Me.commegr.Size = New System.Drawing.Size(317, 20)
        Me.commegr.TabIndex = 6
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(7, 48)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(89, 13)
        Me.Label97.TabIndex = 0
        Me.Label97.Text = "Sterowanie EGR:"
        Me.ToolTip1.SetToolTip(Me.Label97, "Commanded EGR")
        '
        'TabPage8
        '
        Me.TabPage8.AutoScroll = True
        Me.TabPage8.Controls.Add(Me.Label162)
        Me.TabPage8.Controls.Add(Me.appf)
        Me.TabPage8.Controls.Add(Me.Label163)
        Me.TabPage8.Controls.Add(Me.Label160)
        Me.TabPage8.Controls.Add(Me.appe)
        Me.TabPage8.Controls.Add(Me.Label161)
        Me.TabPage8.Controls.Add(Me.Label158)
        Me.TabPage8.Controls.Add(Me.appd)
        Me.TabPage8.Controls.Add(Me.Label159)
        Me.TabPage8.Controls.Add(Me.Label156)
        Me.TabPage8.Controls.Add(Me.appc)
        Me.TabPage8.Controls.Add(Me.Label157)
        Me.TabPage8.Controls.Add(Me.Label154)
        Me.TabPage8.Controls.Add(Me.appb)
        Me.TabPage8.Controls.Add(Me.Label155)
        Me.TabPage8.Controls.Add(Me.Label152)
        Me.TabPage8.Controls.Add(Me.tpz)
        Me.TabPage8.Controls.Add(Me.Label153)
        Me.TabPage8.Controls.Add(Me.Label149)
        Me.TabPage8.Controls.Add(Me.rpp)
        Me.TabPage8.Controls.Add(Me.Label151)
        Me.TabPage8.Controls.Add(Me.pwp)
        Me.TabPage8.Controls.Add(Me.Label150)
        Me.TabPage8.Controls.Add(Me.Label147)
        Me.TabPage8.Controls.Add(Me.awo)
        Me.TabPage8.Controls.Add(Me.Label148)
        Me.TabPage8.Controls.Add(Me.Label146)
        Me.TabPage8.Controls.Add(Me.nms)
        Me.TabPage8.Controls.Add(Me.Label145)
        Me.TabPage8.Controls.Add(Me.Button13)
        Me.TabPage8.Controls.Add(Me.Button14)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(630, 279)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Przepustnica"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Label162
        '
        Me.Label162.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label162.AutoSize = True
        Me.Label162.Location = New System.Drawing.Point(571, 296)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(15, 13)
        Me.Label162.TabIndex = 36
        Me.Label162.Text = "%"
        '
        'appf
        '
        Me.appf.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.appf.Location = New System.Drawing.Point(202, 293)
        Me.appf.Name = "appf"
        Me.appf.ReadOnly = True
        Me.appf.Size = New System.Drawing.Size(363, 20)
        Me.appf.TabIndex = 35
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Location = New System.Drawing.Point(6, 296)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(167, 13)
        Me.Label163.TabIndex = 34
        Me.Label163.Text = "Absolutna pozycja przepustnicy F:"
        '
        'Label160
        '
        Me.Label160.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label160.AutoSize = True
        Me.Label160.Location = New System.Drawing.Point(571, 270)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(15, 13)
        Me.Label160.TabIndex = 33
        Me.Label160.Text = "%"
        '
        'appe
        '
        Me.appe.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.appe.Location = New System.Drawing.Point(202, 267)
        Me.appe.Name = "appe"
        Me.appe.ReadOnly = True
        Me.appe.Size = New System.Drawing.Size(363, 20)
        Me.appe.TabIndex = 32
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Location = New System.Drawing.Point(6, 270)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(168, 13)
        Me.Label161.TabIndex = 31
        Me.Label161.Text = "Absolutna pozycja przepustnicy E:"
        '
        'Label158
        '
        Me.Label158.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label158.AutoSize = True
        Me.Label158.Location = New System.Drawing.Point(571, 242)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(15, 13)
        Me.Label158.TabIndex = 30
        Me.Label158.Text = "%"
        '
        'appd
        '
        Me.appd.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.appd.Location = New System.Drawing.Point(202, 239)
        Me.appd.Name = "appd"
        Me.appd.ReadOnly = True
        Me.appd.Size = New System.Drawing.Size(363, 20)
        Me.appd.TabIndex = 29
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Location = New System.Drawing.Point(6, 242)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(169, 13)
        Me.Label159.TabIndex = 28
        Me.Label159.Text = "Absolutna pozycja przepustnicy D:"
        '
        'Label156
        '
        Me.Label156.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label156.AutoSize = True
        Me.Label156.Location = New System.Drawing.Point(571, 216)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(15, 13)
        Me.Label156.TabIndex = 27
        Me.Label156.Text = "%"
        '
        'appc
        '
        Me.appc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.appc.Location = New System.Drawing.Point(202, 213)
        Me.appc.Name = "appc"
        Me.appc.ReadOnly = True
        Me.appc.Size = New System.Drawing.Size(363, 20)
        Me.appc.TabIndex = 26
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Location = New System.Drawing.Point(6, 216)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(168, 13)
        Me.Label157.TabIndex = 25
        Me.Label157.Text = "Absolutna pozycja przepustnicy C:"
        '
        'Label154
        '
        Me.Label154.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label154.AutoSize = True
        Me.Label154.Location = New System.Drawing.Point(571, 187)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(15, 13)
        Me.Label154.TabIndex = 24
        Me.Label154.Text = "%"
        '
        'appb
        '
        Me.appb.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.appb.Location = New System.Drawing.Point(202, 184)
        Me.appb.Name = "appb"
        Me.appb.ReadOnly = True
        Me.appb.Size = New System.Drawing.Size(363, 20)
        Me.appb.TabIndex = 23
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Location = New System.Drawing.Point(6, 187)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(168, 13)
        Me.Label155.TabIndex = 22
        Me.Label155.Text = "Absolutna pozycja przepustnicy B:"
        '
        'Label152
        '
        Me.Label152.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label152.AutoSize = True
        Me.Label152.Location = New System.Drawing.Point(571, 158)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(18, 13)
        Me.Label152.TabIndex = 21
        Me.Label152.Text = "°C"
        '
        'tpz
        '
        Me.tpz.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tpz.Location = New System.Drawing.Point(202, 155)
        Me.tpz.Name = "tpz"
        Me.tpz.ReadOnly = True
        Me.tpz.Size = New System.Drawing.Size(363, 20)
        Me.tpz.TabIndex = 20
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Location = New System.Drawing.Point(6, 158)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(187, 13)
        Me.Label153.TabIndex = 19
        Me.Label153.Text = "Temperatura powietrza zewnętrznego:"
        '
        'Label149
        '
        Me.Label149.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(571, 130)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(15, 13)
        Me.Label149.TabIndex = 18
        Me.Label149.Text = "%"
        '
        'rpp
        '
        Me.rpp.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rpp.Location = New System.Drawing.Point(202, 127)
        Me.rpp.Name = "rpp"
        Me.rpp.ReadOnly = True
        Me.rpp.Size = New System.Drawing.Size(363, 20)
        Me.rpp.TabIndex = 17
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Location = New System.Drawing.Point(6, 130)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(161, 13)
        Me.Label151.TabIndex = 16
        Me.Label151.Text = "Relatywna pozycja przepustnicy:"
        '
        'pwp
        '
        Me.pwp.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pwp.Location = New System.Drawing.Point(202, 101)
        Me.pwp.Name = "pwp"
        Me.pwp.ReadOnly = True
        Me.pwp.Size = New System.Drawing.Size(363, 20)
        Me.pwp.TabIndex = 15
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Location = New System.Drawing.Point(6, 104)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(163, 13)
        Me.Label150.TabIndex = 14
        Me.Label150.Text = "Proporcja wyrównania polecenia:"
        Me.ToolTip1.SetToolTip(Me.Label150, "Command equivalence ratio")
        '
        'Label147
        '
        Me.Label147.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label147.AutoSize = True
        Me.Label147.Location = New System.Drawing.Point(571, 74)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(15, 13)
        Me.Label147.TabIndex = 13
        Me.Label147.Text = "%"
        '
        'awo
        '
        Me.awo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.awo.Location = New System.Drawing.Point(202, 71)
        Me.awo.Name = "awo"
        Me.awo.ReadOnly = True
        Me.awo.Size = New System.Drawing.Size(363, 20)
        Me.awo.TabIndex = 12
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Location = New System.Drawing.Point(6, 74)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(151, 13)
        Me.Label148.TabIndex = 11
        Me.Label148.Text = "Absolutna wartość obciążenia:"
        '
        'Label146
        '
        Me.Label146.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label146.AutoSize = True
        Me.Label146.Location = New System.Drawing.Point(571, 48)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(14, 13)
        Me.Label146.TabIndex = 10
        Me.Label146.Text = "V"
        '
        'nms
        '
        Me.nms.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.nms.Location = New System.Drawing.Point(202, 45)
        Me.nms.Name = "nms"
        Me.nms.ReadOnly = True
        Me.nms.Size = New System.Drawing.Size(363, 20)
        Me.nms.TabIndex = 9
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Location = New System.Drawing.Point(6, 48)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(145, 13)
        Me.Label145.TabIndex = 8
        Me.Label145.Text = "Napięcie modułu sterowania:"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.TextBox2)
        Me.TabPage2.Controls.Add(Me.TextBox1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(630, 279)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Logi konsoli"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox2.Location = New System.Drawing.Point(3, 252)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(609, 20)
        Me.TextBox2.TabIndex = 1
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.Location = New System.Drawing.Point(1, 2)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(628, 242)
        Me.TextBox1.TabIndex = 0
        '
        'Timer2
        '
        Me.Timer2.Interval = 600
        '
        'Timer3
        '
        Me.Timer3.Interval = 600
        '
        'Timer4
        '
        Me.Timer4.Interval = 600
        '
        'Timer5
        '
        Me.Timer5.Interval = 600
        '
        'Timer6
        '
        Me.Timer6.Interval = 600
        '
        'Timer7
        '
        Me.Timer7.Interval = 600
        '
        'Timer8
        '
        Me.Timer8.Interval = 600
        '
        'Button4
        '
        Me.Button4.Enabled = False
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Image = My.Resources.Resources._stop
        Me.Button4.Location = New System.Drawing.Point(44, 6)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(33, 33)
        Me.Button4.TabIndex = 6
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Image = My.Resources.Resources.start
        Me.Button3.Location = New System.Drawing.Point(6, 6)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(33, 33)
        Me.Button3.TabIndex = 5
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Enabled = False
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Image = My.Resources.Resources._stop
        Me.Button2.Location = New System.Drawing.Point(45, 6)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(33, 33)
        Me.Button2.TabIndex = 1
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Image = My.Resources.Resources.start
        Me.Button1.Location = New System.Drawing.Point(7, 6)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(33, 33)
        Me.Button1.TabIndex = 0
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Enabled = False
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Image = My.Resources.Resources._stop
        Me.Button6.Location = New System.Drawing.Point(45, 6)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(33, 33)
        Me.Button6.TabIndex = 1
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Image = My.Resources.Resources.start
        Me.Button5.Location = New System.Drawing.Point(7, 6)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(33, 33)
        Me.Button5.TabIndex = 0
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Enabled = False
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Image = My.Resources.Resources._stop
        Me.Button7.Location = New System.Drawing.Point(45, 6)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(33, 33)
        Me.Button7.TabIndex = 3
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Image = My.Resources.Resources.start
        Me.Button8.Location = New System.Drawing.Point(7, 6)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(33, 33)
        Me.Button8.TabIndex = 2
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Enabled = False
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Image = My.Resources.Resources._stop
        Me.Button11.Location = New System.Drawing.Point(45, 6)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(33, 33)
        Me.Button11.TabIndex = 7
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.FlatAppearance.BorderSize = 0
        Me.Button12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Image = My.Resources.Resources.start
        Me.Button12.Location = New System.Drawing.Point(7, 6)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(33, 33)
        Me.Button12.TabIndex = 6
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Enabled = False
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Image = My.Resources.Resources._stop
        Me.Button9.Location = New System.Drawing.Point(45, 6)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(33, 33)
        Me.Button9.TabIndex = 5
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Image = My.Resources.Resources.start
        Me.Button10.Location = New System.Drawing.Point(7, 6)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(33, 33)
        Me.Button10.TabIndex = 4
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Enabled = False
        Me.Button13.FlatAppearance.BorderSize = 0
        Me.Button13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Image = My.Resources.Resources._stop
        Me.Button13.Location = New System.Drawing.Point(45, 6)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(33, 33)
        Me.Button13.TabIndex = 7
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.FlatAppearance.BorderSize = 0
        Me.Button14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Image = My.Resources.Resources.start
        Me.Button14.Location = New System.Drawing.Point(7, 6)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(33, 33)
        Me.Button14.TabIndex = 6
        Me.Button14.UseVisualStyleBackColor = True
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "Połącz"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Enabled = False
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "Rozłącz"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "Wykres"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 357)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "Autoscanner"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class

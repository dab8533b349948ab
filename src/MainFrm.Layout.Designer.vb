Partial Class MainFrm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainFrm))
        Me.pb_stable1 = New System.Windows.Forms.PictureBox()
        Me.pb_stable5 = New System.Windows.Forms.PictureBox()
        Me.pb_meadow1 = New System.Windows.Forms.PictureBox()
        Me.pb_meadow2 = New System.Windows.Forms.PictureBox()
        Me.pb_meadow3 = New System.Windows.Forms.PictureBox()
        Me.pb_meadow4 = New System.Windows.Forms.PictureBox()
        Me.pb_meadow5 = New System.Windows.Forms.PictureBox()
        Me.pb_meadow6 = New System.Windows.Forms.PictureBox()
        Me.pb_meadow7 = New System.Windows.Forms.PictureBox()
        Me.pb_meadow8 = New System.Windows.Forms.PictureBox()
        Me.pb_stable2 = New System.Windows.Forms.PictureBox()
        Me.pb_stable3 = New System.Windows.Forms.PictureBox()
        Me.pb_stable4 = New System.Windows.Forms.PictureBox()
        Me.pb_stable6 = New System.Windows.Forms.PictureBox()
        Me.pb_stable7 = New System.Windows.Forms.PictureBox()
        Me.pb_stable8 = New System.Windows.Forms.PictureBox()
        Me.c1 = New System.Windows.Forms.PictureBox()
        Me.c20 = New System.Windows.Forms.PictureBox()
        Me.c19 = New System.Windows.Forms.PictureBox()
        Me.cmidden = New System.Windows.Forms.PictureBox()
        Me.cb2 = New System.Windows.Forms.PictureBox()
        Me.cb1 = New System.Windows.Forms.PictureBox()
        Me.cl1 = New System.Windows.Forms.PictureBox()
        Me.cr2 = New System.Windows.Forms.PictureBox()
        Me.co1 = New System.Windows.Forms.PictureBox()
        Me.co2 = New System.Windows.Forms.PictureBox()
        Me.c18 = New System.Windows.Forms.PictureBox()
        Me.c6 = New System.Windows.Forms.PictureBox()
        Me.c5 = New System.Windows.Forms.PictureBox()
        Me.c4 = New System.Windows.Forms.PictureBox()
        Me.c3 = New System.Windows.Forms.PictureBox()
        Me.c2 = New System.Windows.Forms.PictureBox()
        Me.cl2 = New System.Windows.Forms.PictureBox()
        Me.c10 = New System.Windows.Forms.PictureBox()
        Me.c9 = New System.Windows.Forms.PictureBox()
        Me.c8 = New System.Windows.Forms.PictureBox()
        Me.c7 = New System.Windows.Forms.PictureBox()
        Me.c15 = New System.Windows.Forms.PictureBox()
        Me.c14 = New System.Windows.Forms.PictureBox()
        Me.c13 = New System.Windows.Forms.PictureBox()
        Me.c12 = New System.Windows.Forms.PictureBox()
        Me.c11 = New System.Windows.Forms.PictureBox()
        Me.c16 = New System.Windows.Forms.PictureBox()
        Me.c17 = New System.Windows.Forms.PictureBox()
        Me.cr1 = New System.Windows.Forms.PictureBox()
        Me.die = New System.Windows.Forms.PictureBox()
        Me.spinner = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.pctCurrPlayer = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pb_stop = New System.Windows.Forms.PictureBox()
        Me.pb_new = New System.Windows.Forms.PictureBox()
        Me.lst_log = New System.Windows.Forms.ListBox()
        Me.txt_info = New System.Windows.Forms.TextBox()
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewGameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StopGame = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitGameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutAgonTheQueensGuardsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProfessorFinkelsAgonGameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lbl_status = New System.Windows.Forms.StatusStrip()
        Me.status = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btn_clear = New System.Windows.Forms.Button()
        Me.Sam = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.highlight1 = New System.Windows.Forms.PictureBox()
        Me.highlight2 = New System.Windows.Forms.PictureBox()
        Me.park = New System.Windows.Forms.PictureBox()
        Me.pb_temp = New System.Windows.Forms.PictureBox()
        Me.pb_crown = New System.Windows.Forms.PictureBox()
        CType(Me.pb_stable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_stable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_meadow1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_meadow2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_meadow3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_meadow4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_meadow5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_meadow6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_meadow7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_meadow8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_stable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_stable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_stable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_stable6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_stable7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_stable8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmidden, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cb2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cb1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cr2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.co1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.co2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cr1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.die, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinner, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctCurrPlayer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_stop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_new, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip.SuspendLayout()
        Me.lbl_status.SuspendLayout()
        CType(Me.Sam, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.highlight1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.highlight2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.park, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_temp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_crown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pb_stable1
        '
        Me.pb_stable1.BackColor = System.Drawing.Color.Transparent
        Me.pb_stable1.Image = CType(resources.GetObject("pb_stable1.Image"), System.Drawing.Image)
        Me.pb_stable1.Location = New System.Drawing.Point(578, 33)
        Me.pb_stable1.Name = "pb_stable1"
        Me.pb_stable1.Size = New System.Drawing.Size(50, 50)
        Me.pb_stable1.TabIndex = 0
        Me.pb_stable1.TabStop = False
        '
        'pb_stable5
        '
        Me.pb_stable5.BackColor = System.Drawing.Color.Transparent
        Me.pb_stable5.Image = CType(resources.GetObject("pb_stable5.Image"), System.Drawing.Image)
        Me.pb_stable5.Location = New System.Drawing.Point(578, 257)
        Me.pb_stable5.Name = "pb_stable5"
        Me.pb_stable5.Size = New System.Drawing.Size(50, 50)
        Me.pb_stable5.TabIndex = 1
        Me.pb_stable5.TabStop = False
        '
        'pb_meadow1
        '
        Me.pb_meadow1.BackColor = System.Drawing.Color.Transparent
        Me.pb_meadow1.Location = New System.Drawing.Point(62, 33)
        Me.pb_meadow1.Name = "pb_meadow1"
        Me.pb_meadow1.Size = New System.Drawing.Size(50, 50)
        Me.pb_meadow1.TabIndex = 2
        Me.pb_meadow1.TabStop = False
        '
        'pb_meadow2
        '
        Me.pb_meadow2.BackColor = System.Drawing.Color.Transparent
        Me.pb_meadow2.Location = New System.Drawing.Point(120, 33)
        Me.pb_meadow2.Name = "pb_meadow2"
        Me.pb_meadow2.Size = New System.Drawing.Size(50, 50)
        Me.pb_meadow2.TabIndex = 3
        Me.pb_meadow2.TabStop = False
        '
        'pb_meadow3
        '
        Me.pb_meadow3.BackColor = System.Drawing.Color.Transparent
        Me.pb_meadow3.Location = New System.Drawing.Point(178, 33)
        Me.pb_meadow3.Name = "pb_meadow3"
        Me.pb_meadow3.Size = New System.Drawing.Size(50, 50)
        Me.pb_meadow3.TabIndex = 4
        Me.pb_meadow3.TabStop = False
        '
        'pb_meadow4
        '
        Me.pb_meadow4.BackColor = System.Drawing.Color.Transparent
        Me.pb_meadow4.Location = New System.Drawing.Point(236, 33)
        Me.pb_meadow4.Name = "pb_meadow4"
        Me.pb_meadow4.Size = New System.Drawing.Size(50, 50)
        Me.pb_meadow4.TabIndex = 5
        Me.pb_meadow4.TabStop = False
        '
        'pb_meadow5
        '
        Me.pb_meadow5.BackColor = System.Drawing.Color.Transparent
        Me.pb_meadow5.Location = New System.Drawing.Point(294, 33)
        Me.pb_meadow5.Name = "pb_meadow5"
        Me.pb_meadow5.Size = New System.Drawing.Size(50, 50)
        Me.pb_meadow5.TabIndex = 6
        Me.pb_meadow5.TabStop = False
        '
        'pb_meadow6
        '
        Me.pb_meadow6.BackColor = System.Drawing.Color.Transparent
        Me.pb_meadow6.Location = New System.Drawing.Point(352, 33)
        Me.pb_meadow6.Name = "pb_meadow6"
        Me.pb_meadow6.Size = New System.Drawing.Size(50, 50)
        Me.pb_meadow6.TabIndex = 7
        Me.pb_meadow6.TabStop = False
        '
        'pb_meadow7
        '
        Me.pb_meadow7.BackColor = System.Drawing.Color.Transparent
        Me.pb_meadow7.Location = New System.Drawing.Point(410, 33)
        Me.pb_meadow7.Name = "pb_meadow7"
        Me.pb_meadow7.Size = New System.Drawing.Size(50, 50)
        Me.pb_meadow7.TabIndex = 8
        Me.pb_meadow7.TabStop = False
        '
        'pb_meadow8
        '
        Me.pb_meadow8.BackColor = System.Drawing.Color.Transparent
        Me.pb_meadow8.Location = New System.Drawing.Point(468, 33)
        Me.pb_meadow8.Name = "pb_meadow8"
        Me.pb_meadow8.Size = New System.Drawing.Size(50, 50)
        Me.pb_meadow8.TabIndex = 9
        Me.pb_meadow8.TabStop = False
        '
        'pb_stable2
        '
        Me.pb_stable2.BackColor = System.Drawing.Color.Transparent
        Me.pb_stable2.Image = CType(resources.GetObject("pb_stable2.Image"), System.Drawing.Image)
        Me.pb_stable2.Location = New System.Drawing.Point(578, 83)
        Me.pb_stable2.Name = "pb_stable2"
        Me.pb_stable2.Size = New System.Drawing.Size(50, 50)
        Me.pb_stable2.TabIndex = 10
        Me.pb_stable2.TabStop = False
        '
        'pb_stable3
        '
        Me.pb_stable3.BackColor = System.Drawing.Color.Transparent
        Me.pb_stable3.Image = CType(resources.GetObject("pb_stable3.Image"), System.Drawing.Image)
        Me.pb_stable3.Location = New System.Drawing.Point(578, 133)
        Me.pb_stable3.Name = "pb_stable3"
        Me.pb_stable3.Size = New System.Drawing.Size(50, 50)
        Me.pb_stable3.TabIndex = 11
        Me.pb_stable3.TabStop = False
        '
        'pb_stable4
        '
        Me.pb_stable4.BackColor = System.Drawing.Color.Transparent
        Me.pb_stable4.Image = CType(resources.GetObject("pb_stable4.Image"), System.Drawing.Image)
        Me.pb_stable4.Location = New System.Drawing.Point(578, 183)
        Me.pb_stable4.Name = "pb_stable4"
        Me.pb_stable4.Size = New System.Drawing.Size(50, 50)
        Me.pb_stable4.TabIndex = 12
        Me.pb_stable4.TabStop = False
        '
        'pb_stable6
        '
        Me.pb_stable6.BackColor = System.Drawing.Color.Transparent
        Me.pb_stable6.Image = CType(resources.GetObject("pb_stable6.Image"), System.Drawing.Image)
        Me.pb_stable6.Location = New System.Drawing.Point(578, 307)
        Me.pb_stable6.Name = "pb_stable6"
        Me.pb_stable6.Size = New System.Drawing.Size(50, 50)
        Me.pb_stable6.TabIndex = 13
        Me.pb_stable6.TabStop = False
        '
        'pb_stable7
        '
        Me.pb_stable7.BackColor = System.Drawing.Color.Transparent
        Me.pb_stable7.Image = CType(resources.GetObject("pb_stable7.Image"), System.Drawing.Image)
        Me.pb_stable7.Location = New System.Drawing.Point(578, 357)
        Me.pb_stable7.Name = "pb_stable7"
        Me.pb_stable7.Size = New System.Drawing.Size(50, 50)
        Me.pb_stable7.TabIndex = 14
        Me.pb_stable7.TabStop = False
        '
        'pb_stable8
        '
        Me.pb_stable8.BackColor = System.Drawing.Color.Transparent
        Me.pb_stable8.Image = CType(resources.GetObject("pb_stable8.Image"), System.Drawing.Image)
        Me.pb_stable8.Location = New System.Drawing.Point(578, 407)
        Me.pb_stable8.Name = "pb_stable8"
        Me.pb_stable8.Size = New System.Drawing.Size(50, 50)
        Me.pb_stable8.TabIndex = 15
        Me.pb_stable8.TabStop = False
        '
        'c1
        '
        Me.c1.BackColor = System.Drawing.Color.Transparent
        Me.c1.Location = New System.Drawing.Point(269, 118)
        Me.c1.Name = "c1"
        Me.c1.Size = New System.Drawing.Size(50, 50)
        Me.c1.TabIndex = 16
        Me.c1.TabStop = False
        '
        'c20
        '
        Me.c20.BackColor = System.Drawing.Color.Transparent
        Me.c20.Location = New System.Drawing.Point(337, 129)
        Me.c20.Name = "c20"
        Me.c20.Size = New System.Drawing.Size(50, 50)
        Me.c20.TabIndex = 17
        Me.c20.TabStop = False
        '
        'c19
        '
        Me.c19.BackColor = System.Drawing.Color.Transparent
        Me.c19.Location = New System.Drawing.Point(400, 160)
        Me.c19.Name = "c19"
        Me.c19.Size = New System.Drawing.Size(50, 50)
        Me.c19.TabIndex = 18
        Me.c19.TabStop = False
        '
        'cmidden
        '
        Me.cmidden.BackColor = System.Drawing.Color.Transparent
        Me.cmidden.Location = New System.Drawing.Point(269, 341)
        Me.cmidden.Name = "cmidden"
        Me.cmidden.Size = New System.Drawing.Size(50, 50)
        Me.cmidden.TabIndex = 19
        Me.cmidden.TabStop = False
        '
        'cb2
        '
        Me.cb2.BackColor = System.Drawing.Color.Transparent
        Me.cb2.Location = New System.Drawing.Point(269, 266)
        Me.cb2.Name = "cb2"
        Me.cb2.Size = New System.Drawing.Size(50, 50)
        Me.cb2.TabIndex = 20
        Me.cb2.TabStop = False
        '
        'cb1
        '
        Me.cb1.BackColor = System.Drawing.Color.Transparent
        Me.cb1.Location = New System.Drawing.Point(269, 193)
        Me.cb1.Name = "cb1"
        Me.cb1.Size = New System.Drawing.Size(50, 50)
        Me.cb1.TabIndex = 21
        Me.cb1.TabStop = False
        '
        'cl1
        '
        Me.cl1.BackColor = System.Drawing.Color.Transparent
        Me.cl1.Location = New System.Drawing.Point(120, 341)
        Me.cl1.Name = "cl1"
        Me.cl1.Size = New System.Drawing.Size(50, 50)
        Me.cl1.TabIndex = 22
        Me.cl1.TabStop = False
        '
        'cr2
        '
        Me.cr2.BackColor = System.Drawing.Color.Transparent
        Me.cr2.Location = New System.Drawing.Point(343, 341)
        Me.cr2.Name = "cr2"
        Me.cr2.Size = New System.Drawing.Size(50, 50)
        Me.cr2.TabIndex = 23
        Me.cr2.TabStop = False
        '
        'co1
        '
        Me.co1.BackColor = System.Drawing.Color.Transparent
        Me.co1.Location = New System.Drawing.Point(269, 489)
        Me.co1.Name = "co1"
        Me.co1.Size = New System.Drawing.Size(50, 50)
        Me.co1.TabIndex = 24
        Me.co1.TabStop = False
        '
        'co2
        '
        Me.co2.BackColor = System.Drawing.Color.Transparent
        Me.co2.Location = New System.Drawing.Point(269, 415)
        Me.co2.Name = "co2"
        Me.co2.Size = New System.Drawing.Size(50, 50)
        Me.co2.TabIndex = 25
        Me.co2.TabStop = False
        '
        'c18
        '
        Me.c18.BackColor = System.Drawing.Color.Transparent
        Me.c18.Location = New System.Drawing.Point(449, 210)
        Me.c18.Name = "c18"
        Me.c18.Size = New System.Drawing.Size(50, 50)
        Me.c18.TabIndex = 26
        Me.c18.TabStop = False
        '
        'c6
        '
        Me.c6.BackColor = System.Drawing.Color.Transparent
        Me.c6.Location = New System.Drawing.Point(46, 341)
        Me.c6.Name = "c6"
        Me.c6.Size = New System.Drawing.Size(50, 50)
        Me.c6.TabIndex = 27
        Me.c6.TabStop = False
        '
        'c5
        '
        Me.c5.BackColor = System.Drawing.Color.Transparent
        Me.c5.Location = New System.Drawing.Point(56, 272)
        Me.c5.Name = "c5"
        Me.c5.Size = New System.Drawing.Size(50, 50)
        Me.c5.TabIndex = 28
        Me.c5.TabStop = False
        '
        'c4
        '
        Me.c4.BackColor = System.Drawing.Color.Transparent
        Me.c4.Location = New System.Drawing.Point(88, 210)
        Me.c4.Name = "c4"
        Me.c4.Size = New System.Drawing.Size(50, 50)
        Me.c4.TabIndex = 29
        Me.c4.TabStop = False
        '
        'c3
        '
        Me.c3.BackColor = System.Drawing.Color.Transparent
        Me.c3.Location = New System.Drawing.Point(138, 161)
        Me.c3.Name = "c3"
        Me.c3.Size = New System.Drawing.Size(50, 50)
        Me.c3.TabIndex = 30
        Me.c3.TabStop = False
        '
        'c2
        '
        Me.c2.BackColor = System.Drawing.Color.Transparent
        Me.c2.Location = New System.Drawing.Point(201, 129)
        Me.c2.Name = "c2"
        Me.c2.Size = New System.Drawing.Size(50, 50)
        Me.c2.TabIndex = 31
        Me.c2.TabStop = False
        '
        'cl2
        '
        Me.cl2.BackColor = System.Drawing.Color.Transparent
        Me.cl2.Location = New System.Drawing.Point(194, 341)
        Me.cl2.Name = "cl2"
        Me.cl2.Size = New System.Drawing.Size(50, 50)
        Me.cl2.TabIndex = 32
        Me.cl2.TabStop = False
        '
        'c10
        '
        Me.c10.BackColor = System.Drawing.Color.Transparent
        Me.c10.Location = New System.Drawing.Point(200, 553)
        Me.c10.Name = "c10"
        Me.c10.Size = New System.Drawing.Size(50, 50)
        Me.c10.TabIndex = 33
        Me.c10.TabStop = False
        '
        'c9
        '
        Me.c9.BackColor = System.Drawing.Color.Transparent
        Me.c9.Location = New System.Drawing.Point(138, 521)
        Me.c9.Name = "c9"
        Me.c9.Size = New System.Drawing.Size(50, 50)
        Me.c9.TabIndex = 34
        Me.c9.TabStop = False
        '
        'c8
        '
        Me.c8.BackColor = System.Drawing.Color.Transparent
        Me.c8.Location = New System.Drawing.Point(88, 471)
        Me.c8.Name = "c8"
        Me.c8.Size = New System.Drawing.Size(50, 50)
        Me.c8.TabIndex = 35
        Me.c8.TabStop = False
        '
        'c7
        '
        Me.c7.BackColor = System.Drawing.Color.Transparent
        Me.c7.Location = New System.Drawing.Point(56, 410)
        Me.c7.Name = "c7"
        Me.c7.Size = New System.Drawing.Size(50, 50)
        Me.c7.TabIndex = 36
        Me.c7.TabStop = False
        '
        'c15
        '
        Me.c15.BackColor = System.Drawing.Color.Transparent
        Me.c15.Location = New System.Drawing.Point(480, 409)
        Me.c15.Name = "c15"
        Me.c15.Size = New System.Drawing.Size(50, 50)
        Me.c15.TabIndex = 37
        Me.c15.TabStop = False
        '
        'c14
        '
        Me.c14.BackColor = System.Drawing.Color.Transparent
        Me.c14.Location = New System.Drawing.Point(449, 472)
        Me.c14.Name = "c14"
        Me.c14.Size = New System.Drawing.Size(50, 50)
        Me.c14.TabIndex = 38
        Me.c14.TabStop = False
        '
        'c13
        '
        Me.c13.BackColor = System.Drawing.Color.Transparent
        Me.c13.Location = New System.Drawing.Point(399, 521)
        Me.c13.Name = "c13"
        Me.c13.Size = New System.Drawing.Size(50, 50)
        Me.c13.TabIndex = 39
        Me.c13.TabStop = False
        '
        'c12
        '
        Me.c12.BackColor = System.Drawing.Color.Transparent
        Me.c12.Location = New System.Drawing.Point(337, 553)
        Me.c12.Name = "c12"
        Me.c12.Size = New System.Drawing.Size(50, 50)
        Me.c12.TabIndex = 40
        Me.c12.TabStop = False
        '
        'c11
        '
        Me.c11.BackColor = System.Drawing.Color.Transparent
        Me.c11.Location = New System.Drawing.Point(269, 563)
        Me.c11.Name = "c11"
        Me.c11.Size = New System.Drawing.Size(50, 50)
        Me.c11.TabIndex = 41
        Me.c11.TabStop = False
        '
        'c16
        '
        Me.c16.BackColor = System.Drawing.Color.Transparent
        Me.c16.Location = New System.Drawing.Point(492, 341)
        Me.c16.Name = "c16"
        Me.c16.Size = New System.Drawing.Size(50, 50)
        Me.c16.TabIndex = 42
        Me.c16.TabStop = False
        '
        'c17
        '
        Me.c17.BackColor = System.Drawing.Color.Transparent
        Me.c17.Location = New System.Drawing.Point(480, 272)
        Me.c17.Name = "c17"
        Me.c17.Size = New System.Drawing.Size(50, 50)
        Me.c17.TabIndex = 43
        Me.c17.TabStop = False
        '
        'cr1
        '
        Me.cr1.BackColor = System.Drawing.Color.Transparent
        Me.cr1.Location = New System.Drawing.Point(417, 341)
        Me.cr1.Name = "cr1"
        Me.cr1.Size = New System.Drawing.Size(50, 50)
        Me.cr1.TabIndex = 44
        Me.cr1.TabStop = False
        '
        'die
        '
        Me.die.BackColor = System.Drawing.Color.Transparent
        Me.die.Image = CType(resources.GetObject("die.Image"), System.Drawing.Image)
        Me.die.Location = New System.Drawing.Point(775, 463)
        Me.die.Name = "die"
        Me.die.Size = New System.Drawing.Size(100, 96)
        Me.die.TabIndex = 45
        Me.die.TabStop = False
        '
        'spinner
        '
        Me.spinner.Image = CType(resources.GetObject("spinner.Image"), System.Drawing.Image)
        Me.spinner.Location = New System.Drawing.Point(744, 605)
        Me.spinner.Name = "spinner"
        Me.spinner.Size = New System.Drawing.Size(158, 26)
        Me.spinner.TabIndex = 166
        Me.spinner.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(815, 569)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(22, 22)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 167
        Me.PictureBox2.TabStop = False
        '
        'pctCurrPlayer
        '
        Me.pctCurrPlayer.BackColor = System.Drawing.Color.Transparent
        Me.pctCurrPlayer.Image = CType(resources.GetObject("pctCurrPlayer.Image"), System.Drawing.Image)
        Me.pctCurrPlayer.Location = New System.Drawing.Point(929, 496)
        Me.pctCurrPlayer.Name = "pctCurrPlayer"
        Me.pctCurrPlayer.Size = New System.Drawing.Size(60, 60)
        Me.pctCurrPlayer.TabIndex = 168
        Me.pctCurrPlayer.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(926, 469)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 13)
        Me.Label1.TabIndex = 169
        Me.Label1.Text = "Current player:"
        '
        'pb_stop
        '
        Me.pb_stop.BackColor = System.Drawing.Color.Transparent
        Me.pb_stop.Enabled = False
        Me.pb_stop.Image = CType(resources.GetObject("pb_stop.Image"), System.Drawing.Image)
        Me.pb_stop.Location = New System.Drawing.Point(852, 42)
        Me.pb_stop.Name = "pb_stop"
        Me.pb_stop.Size = New System.Drawing.Size(32, 33)
        Me.pb_stop.TabIndex = 565
        Me.pb_stop.TabStop = False
        Me.pb_stop.Tag = ".."
        '
        'pb_new
        '
        Me.pb_new.BackColor = System.Drawing.Color.Transparent
        Me.pb_new.Image = CType(resources.GetObject("pb_new.Image"), System.Drawing.Image)
        Me.pb_new.Location = New System.Drawing.Point(814, 42)
        Me.pb_new.Name = "pb_new"
        Me.pb_new.Size = New System.Drawing.Size(32, 33)
        Me.pb_new.TabIndex = 564
        Me.pb_new.TabStop = False
        Me.pb_new.Tag = ".."
        '
        'lst_log
        '
        Me.lst_log.BackColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.lst_log.FormattingEnabled = True
        Me.lst_log.HorizontalScrollbar = True
        Me.lst_log.Items.AddRange(New Object() {"Press 'New' to start a new Game"})
        Me.lst_log.Location = New System.Drawing.Point(635, 82)
        Me.lst_log.Name = "lst_log"
        Me.lst_log.Size = New System.Drawing.Size(376, 186)
        Me.lst_log.TabIndex = 567
        '
        'txt_info
        '
        Me.txt_info.BackColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txt_info.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_info.Location = New System.Drawing.Point(645, 286)
        Me.txt_info.Multiline = True
        Me.txt_info.Name = "txt_info"
        Me.txt_info.ReadOnly = True
        Me.txt_info.Size = New System.Drawing.Size(357, 121)
        Me.txt_info.TabIndex = 566
        Me.txt_info.Text = "Game Idle"
        '
        'MenuStrip
        '
        Me.MenuStrip.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(1030, 24)
        Me.MenuStrip.TabIndex = 568
        Me.MenuStrip.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewGameToolStripMenuItem, Me.StopGame, Me.ToolStripMenuItem1, Me.ExitGameToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'NewGameToolStripMenuItem
        '
        Me.NewGameToolStripMenuItem.Name = "NewGameToolStripMenuItem"
        Me.NewGameToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.NewGameToolStripMenuItem.Text = "New Game ..."
        '
        'StopGame
        '
        Me.StopGame.Enabled = False
        Me.StopGame.Name = "StopGame"
        Me.StopGame.Size = New System.Drawing.Size(179, 22)
        Me.StopGame.Text = "Stop Currrent Game"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(176, 6)
        '
        'ExitGameToolStripMenuItem
        '
        Me.ExitGameToolStripMenuItem.Name = "ExitGameToolStripMenuItem"
        Me.ExitGameToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.ExitGameToolStripMenuItem.Text = "Exit Game"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.AboutAgonTheQueensGuardsToolStripMenuItem, Me.ToolStripMenuItem3, Me.ProfessorFinkelsAgonGameToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(279, 22)
        Me.ToolStripMenuItem2.Text = "Game Rules ..."
        '
        'AboutAgonTheQueensGuardsToolStripMenuItem
        '
        Me.AboutAgonTheQueensGuardsToolStripMenuItem.Name = "AboutAgonTheQueensGuardsToolStripMenuItem"
        Me.AboutAgonTheQueensGuardsToolStripMenuItem.Size = New System.Drawing.Size(279, 22)
        Me.AboutAgonTheQueensGuardsToolStripMenuItem.Text = "About Nyout ..."
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(279, 22)
        Me.ToolStripMenuItem3.Text = "About Professor Irving Finkel ..."
        '
        'ProfessorFinkelsAgonGameToolStripMenuItem
        '
        Me.ProfessorFinkelsAgonGameToolStripMenuItem.Name = "ProfessorFinkelsAgonGameToolStripMenuItem"
        Me.ProfessorFinkelsAgonGameToolStripMenuItem.Size = New System.Drawing.Size(279, 22)
        Me.ProfessorFinkelsAgonGameToolStripMenuItem.Text = "Professor Finkel's Nyout Game (PDF) ..."
        '
        'lbl_status
        '
        Me.lbl_status.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_status.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.lbl_status.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.status})
        Me.lbl_status.Location = New System.Drawing.Point(0, 649)
        Me.lbl_status.Name = "lbl_status"
        Me.lbl_status.Size = New System.Drawing.Size(1030, 22)
        Me.lbl_status.TabIndex = 569
        Me.lbl_status.Text = "StatusStrip1"
        '
        'status
        '
        Me.status.Name = "status"
        Me.status.Size = New System.Drawing.Size(0, 17)
        '
        'Timer
        '
        Me.Timer.Interval = 1000
        '
        'btn_clear
        '
        Me.btn_clear.Location = New System.Drawing.Point(987, 72)
        Me.btn_clear.Name = "btn_clear"
        Me.btn_clear.Size = New System.Drawing.Size(24, 9)
        Me.btn_clear.TabIndex = 571
        Me.ToolTip1.SetToolTip(Me.btn_clear, "Clear Game Info")
        Me.btn_clear.UseVisualStyleBackColor = True
        '
        'Sam
        '
        Me.Sam.Image = CType(resources.GetObject("Sam.Image"), System.Drawing.Image)
        Me.Sam.Location = New System.Drawing.Point(637, 462)
        Me.Sam.Name = "Sam"
        Me.Sam.Size = New System.Drawing.Size(130, 97)
        Me.Sam.TabIndex = 570
        Me.Sam.TabStop = False
        Me.Sam.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(636, 66)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(153, 13)
        Me.Label2.TabIndex = 572
        Me.Label2.Text = "Game Info, most recent on top:"
        '
        'highlight1
        '
        Me.highlight1.BackColor = System.Drawing.Color.Transparent
        Me.highlight1.Image = CType(resources.GetObject("highlight1.Image"), System.Drawing.Image)
        Me.highlight1.Location = New System.Drawing.Point(645, 0)
        Me.highlight1.Name = "highlight1"
        Me.highlight1.Size = New System.Drawing.Size(50, 50)
        Me.highlight1.TabIndex = 574
        Me.highlight1.TabStop = False
        Me.highlight1.Visible = False
        '
        'highlight2
        '
        Me.highlight2.BackColor = System.Drawing.Color.Transparent
        Me.highlight2.Image = CType(resources.GetObject("highlight2.Image"), System.Drawing.Image)
        Me.highlight2.Location = New System.Drawing.Point(701, 0)
        Me.highlight2.Name = "highlight2"
        Me.highlight2.Size = New System.Drawing.Size(50, 50)
        Me.highlight2.TabIndex = 575
        Me.highlight2.TabStop = False
        Me.highlight2.Visible = False
        '
        'park
        '
        Me.park.BackColor = System.Drawing.Color.Transparent
        Me.park.Location = New System.Drawing.Point(35, 109)
        Me.park.Name = "park"
        Me.park.Size = New System.Drawing.Size(50, 50)
        Me.park.TabIndex = 576
        Me.park.TabStop = False
        '
        'pb_temp
        '
        Me.pb_temp.BackColor = System.Drawing.Color.Transparent
        Me.pb_temp.Location = New System.Drawing.Point(32, 161)
        Me.pb_temp.Name = "pb_temp"
        Me.pb_temp.Size = New System.Drawing.Size(50, 50)
        Me.pb_temp.TabIndex = 577
        Me.pb_temp.TabStop = False
        '
        'pb_crown
        '
        Me.pb_crown.BackColor = System.Drawing.Color.Transparent
        Me.pb_crown.Image = CType(resources.GetObject("pb_crown.Image"), System.Drawing.Image)
        Me.pb_crown.Location = New System.Drawing.Point(934, 469)
        Me.pb_crown.Name = "pb_crown"
        Me.pb_crown.Size = New System.Drawing.Size(55, 32)
        Me.pb_crown.TabIndex = 578
        Me.pb_crown.TabStop = False
        Me.pb_crown.Visible = False
        '
        'MainFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(1030, 671)
        Me.Controls.Add(Me.pb_crown)
        Me.Controls.Add(Me.pb_temp)
        Me.Controls.Add(Me.park)
        Me.Controls.Add(Me.highlight2)
        Me.Controls.Add(Me.highlight1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btn_clear)
        Me.Controls.Add(Me.Sam)
        Me.Controls.Add(Me.lbl_status)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.lst_log)
        Me.Controls.Add(Me.txt_info)
        Me.Controls.Add(Me.pb_stop)
        Me.Controls.Add(Me.pb_new)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.pctCurrPlayer)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.spinner)
        Me.Controls.Add(Me.die)
        Me.Controls.Add(Me.cr1)
        Me.Controls.Add(Me.c17)
        Me.Controls.Add(Me.c16)
        Me.Controls.Add(Me.c11)
        Me.Controls.Add(Me.c12)
        Me.Controls.Add(Me.c13)
        Me.Controls.Add(Me.c14)
        Me.Controls.Add(Me.c15)
        Me.Controls.Add(Me.c7)
        Me.Controls.Add(Me.c8)
        Me.Controls.Add(Me.c9)
        Me.Controls.Add(Me.c10)
        Me.Controls.Add(Me.cl2)
        Me.Controls.Add(Me.c2)
        Me.Controls.Add(Me.c3)
        Me.Controls.Add(Me.c4)
        Me.Controls.Add(Me.c5)
        Me.Controls.Add(Me.c6)
        Me.Controls.Add(Me.c18)
        Me.Controls.Add(Me.co2)
        Me.Controls.Add(Me.co1)
        Me.Controls.Add(Me.cr2)
        Me.Controls.Add(Me.cl1)
        Me.Controls.Add(Me.cb1)
        Me.Controls.Add(Me.cb2)
        Me.Controls.Add(Me.cmidden)
        Me.Controls.Add(Me.c19)
        Me.Controls.Add(Me.c20)
        Me.Controls.Add(Me.c1)
        Me.Controls.Add(Me.pb_stable8)
        Me.Controls.Add(Me.pb_stable7)
        Me.Controls.Add(Me.pb_stable6)
        Me.Controls.Add(Me.pb_stable4)
        Me.Controls.Add(Me.pb_stable3)
        Me.Controls.Add(Me.pb_stable2)
        Me.Controls.Add(Me.pb_meadow8)
        Me.Controls.Add(Me.pb_meadow7)
        Me.Controls.Add(Me.pb_meadow6)
        Me.Controls.Add(Me.pb_meadow5)
        Me.Controls.Add(Me.pb_meadow4)
        Me.Controls.Add(Me.pb_meadow3)
        Me.Controls.Add(Me.pb_meadow2)
        Me.Controls.Add(Me.pb_meadow1)
        Me.Controls.Add(Me.pb_stable5)
        Me.Controls.Add(Me.pb_stable1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "MainFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Nyout"
        CType(Me.pb_stable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_stable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_meadow1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_meadow2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_meadow3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_meadow4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_meadow5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_meadow6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_meadow7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_meadow8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_stable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_stable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_stable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_stable6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_stable7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_stable8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmidden, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cb2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cb1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cr2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.co1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.co2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cr1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.die, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinner, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctCurrPlayer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_stop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_new, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.lbl_status.ResumeLayout(False)
        Me.lbl_status.PerformLayout()
        CType(Me.Sam, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.highlight1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.highlight2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.park, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_temp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_crown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class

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
        Me.BoardSquare1 = New System.Windows.Forms.PictureBox()
        Me.BoardSquare20 = New System.Windows.Forms.PictureBox()
        Me.BoardSquare19 = New System.Windows.Forms.PictureBox()
        Me.cmidden = New System.Windows.Forms.PictureBox()
        Me.BoardBank2 = New System.Windows.Forms.PictureBox()
        Me.BoardBank1 = New System.Windows.Forms.PictureBox()
        Me.BoardLane1 = New System.Windows.Forms.PictureBox()
        Me.RightCell2 = New System.Windows.Forms.PictureBox()
        Me.OuterCell1 = New System.Windows.Forms.PictureBox()
        Me.OuterCell2 = New System.Windows.Forms.PictureBox()
        Me.Square18 = New System.Windows.Forms.PictureBox()
        Me.Square6 = New System.Windows.Forms.PictureBox()
        Me.Square5 = New System.Windows.Forms.PictureBox()
        Me.Square4 = New System.Windows.Forms.PictureBox()
        Me.Square3 = New System.Windows.Forms.PictureBox()
        Me.Square2 = New System.Windows.Forms.PictureBox()
        Me.LeftCell2 = New System.Windows.Forms.PictureBox()
        Me.Square10 = New System.Windows.Forms.PictureBox()
        Me.Square9 = New System.Windows.Forms.PictureBox()
        Me.Square8 = New System.Windows.Forms.PictureBox()
        Me.Square7 = New System.Windows.Forms.PictureBox()
        Me.Square15 = New System.Windows.Forms.PictureBox()
        Me.Square14 = New System.Windows.Forms.PictureBox()
        Me.Square13 = New System.Windows.Forms.PictureBox()
        Me.Square12 = New System.Windows.Forms.PictureBox()
        Me.BoardCell11 = New System.Windows.Forms.PictureBox()
        Me.BoardCell16 = New System.Windows.Forms.PictureBox()
        Me.BoardCell17 = New System.Windows.Forms.PictureBox()
        Me.BoardCellCr1 = New System.Windows.Forms.PictureBox()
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
        CType(Me.BoardSquare1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BoardSquare20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BoardSquare19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmidden, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BoardBank2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BoardBank1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BoardLane1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RightCell2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OuterCell1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OuterCell2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Square18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Square6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Square5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Square4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Square3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Square2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LeftCell2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Square10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Square9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Square8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Square7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Square15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Square14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Square13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Square12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BoardCell11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BoardCell16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BoardCell17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BoardCellCr1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'BoardSquare1
        '
        Me.BoardSquare1.BackColor = System.Drawing.Color.Transparent
        Me.BoardSquare1.Location = New System.Drawing.Point(269, 118)
        Me.BoardSquare1.Name = "c1"
        Me.BoardSquare1.Size = New System.Drawing.Size(50, 50)
        Me.BoardSquare1.TabIndex = 16
        Me.BoardSquare1.TabStop = False
        '
        'BoardSquare20
        '
        Me.BoardSquare20.BackColor = System.Drawing.Color.Transparent
        Me.BoardSquare20.Location = New System.Drawing.Point(337, 129)
        Me.BoardSquare20.Name = "c20"
        Me.BoardSquare20.Size = New System.Drawing.Size(50, 50)
        Me.BoardSquare20.TabIndex = 17
        Me.BoardSquare20.TabStop = False
        '
        'BoardSquare19
        '
        Me.BoardSquare19.BackColor = System.Drawing.Color.Transparent
        Me.BoardSquare19.Location = New System.Drawing.Point(400, 160)
        Me.BoardSquare19.Name = "c19"
        Me.BoardSquare19.Size = New System.Drawing.Size(50, 50)
        Me.BoardSquare19.TabIndex = 18
        Me.BoardSquare19.TabStop = False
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
        'BoardBank2
        '
        Me.BoardBank2.BackColor = System.Drawing.Color.Transparent
        Me.BoardBank2.Location = New System.Drawing.Point(269, 266)
        Me.BoardBank2.Name = "cb2"
        Me.BoardBank2.Size = New System.Drawing.Size(50, 50)
        Me.BoardBank2.TabIndex = 20
        Me.BoardBank2.TabStop = False
        '
        'BoardBank1
        '
        Me.BoardBank1.BackColor = System.Drawing.Color.Transparent
        Me.BoardBank1.Location = New System.Drawing.Point(269, 193)
        Me.BoardBank1.Name = "cb1"
        Me.BoardBank1.Size = New System.Drawing.Size(50, 50)
        Me.BoardBank1.TabIndex = 21
        Me.BoardBank1.TabStop = False
        '
        'BoardLane1
        '
        Me.BoardLane1.BackColor = System.Drawing.Color.Transparent
        Me.BoardLane1.Location = New System.Drawing.Point(120, 341)
        Me.BoardLane1.Name = "cl1"
        Me.BoardLane1.Size = New System.Drawing.Size(50, 50)
        Me.BoardLane1.TabIndex = 22
        Me.BoardLane1.TabStop = False
        '
        'RightCell2
        '
        Me.RightCell2.BackColor = System.Drawing.Color.Transparent
        Me.RightCell2.Location = New System.Drawing.Point(343, 341)
        Me.RightCell2.Name = "cr2"
        Me.RightCell2.Size = New System.Drawing.Size(50, 50)
        Me.RightCell2.TabIndex = 23
        Me.RightCell2.TabStop = False
        '
        'OuterCell1
        '
        Me.OuterCell1.BackColor = System.Drawing.Color.Transparent
        Me.OuterCell1.Location = New System.Drawing.Point(269, 489)
        Me.OuterCell1.Name = "co1"
        Me.OuterCell1.Size = New System.Drawing.Size(50, 50)
        Me.OuterCell1.TabIndex = 24
        Me.OuterCell1.TabStop = False
        '
        'OuterCell2
        '
        Me.OuterCell2.BackColor = System.Drawing.Color.Transparent
        Me.OuterCell2.Location = New System.Drawing.Point(269, 415)
        Me.OuterCell2.Name = "co2"
        Me.OuterCell2.Size = New System.Drawing.Size(50, 50)
        Me.OuterCell2.TabIndex = 25
        Me.OuterCell2.TabStop = False
        '
        'Square18
        '
        Me.Square18.BackColor = System.Drawing.Color.Transparent
        Me.Square18.Location = New System.Drawing.Point(449, 210)
        Me.Square18.Name = "c18"
        Me.Square18.Size = New System.Drawing.Size(50, 50)
        Me.Square18.TabIndex = 26
        Me.Square18.TabStop = False
        '
        'Square6
        '
        Me.Square6.BackColor = System.Drawing.Color.Transparent
        Me.Square6.Location = New System.Drawing.Point(46, 341)
        Me.Square6.Name = "c6"
        Me.Square6.Size = New System.Drawing.Size(50, 50)
        Me.Square6.TabIndex = 27
        Me.Square6.TabStop = False
        '
        'Square5
        '
        Me.Square5.BackColor = System.Drawing.Color.Transparent
        Me.Square5.Location = New System.Drawing.Point(56, 272)
        Me.Square5.Name = "c5"
        Me.Square5.Size = New System.Drawing.Size(50, 50)
        Me.Square5.TabIndex = 28
        Me.Square5.TabStop = False
        '
        'Square4
        '
        Me.Square4.BackColor = System.Drawing.Color.Transparent
        Me.Square4.Location = New System.Drawing.Point(88, 210)
        Me.Square4.Name = "c4"
        Me.Square4.Size = New System.Drawing.Size(50, 50)
        Me.Square4.TabIndex = 29
        Me.Square4.TabStop = False
        '
        'Square3
        '
        Me.Square3.BackColor = System.Drawing.Color.Transparent
        Me.Square3.Location = New System.Drawing.Point(138, 161)
        Me.Square3.Name = "c3"
        Me.Square3.Size = New System.Drawing.Size(50, 50)
        Me.Square3.TabIndex = 30
        Me.Square3.TabStop = False
        '
        'Square2
        '
        Me.Square2.BackColor = System.Drawing.Color.Transparent
        Me.Square2.Location = New System.Drawing.Point(201, 129)
        Me.Square2.Name = "c2"
        Me.Square2.Size = New System.Drawing.Size(50, 50)
        Me.Square2.TabIndex = 31
        Me.Square2.TabStop = False
        '
        'LeftCell2
        '
        Me.LeftCell2.BackColor = System.Drawing.Color.Transparent
        Me.LeftCell2.Location = New System.Drawing.Point(194, 341)
        Me.LeftCell2.Name = "cl2"
        Me.LeftCell2.Size = New System.Drawing.Size(50, 50)
        Me.LeftCell2.TabIndex = 32
        Me.LeftCell2.TabStop = False
        '
        'Square10
        '
        Me.Square10.BackColor = System.Drawing.Color.Transparent
        Me.Square10.Location = New System.Drawing.Point(200, 553)
        Me.Square10.Name = "c10"
        Me.Square10.Size = New System.Drawing.Size(50, 50)
        Me.Square10.TabIndex = 33
        Me.Square10.TabStop = False
        '
        'Square9
        '
        Me.Square9.BackColor = System.Drawing.Color.Transparent
        Me.Square9.Location = New System.Drawing.Point(138, 521)
        Me.Square9.Name = "c9"
        Me.Square9.Size = New System.Drawing.Size(50, 50)
        Me.Square9.TabIndex = 34
        Me.Square9.TabStop = False
        '
        'Square8
        '
        Me.Square8.BackColor = System.Drawing.Color.Transparent
        Me.Square8.Location = New System.Drawing.Point(88, 471)
        Me.Square8.Name = "c8"
        Me.Square8.Size = New System.Drawing.Size(50, 50)
        Me.Square8.TabIndex = 35
        Me.Square8.TabStop = False
        '
        'Square7
        '
        Me.Square7.BackColor = System.Drawing.Color.Transparent
        Me.Square7.Location = New System.Drawing.Point(56, 410)
        Me.Square7.Name = "c7"
        Me.Square7.Size = New System.Drawing.Size(50, 50)
        Me.Square7.TabIndex = 36
        Me.Square7.TabStop = False
        '
        'Square15
        '
        Me.Square15.BackColor = System.Drawing.Color.Transparent
        Me.Square15.Location = New System.Drawing.Point(480, 409)
        Me.Square15.Name = "c15"
        Me.Square15.Size = New System.Drawing.Size(50, 50)
        Me.Square15.TabIndex = 37
        Me.Square15.TabStop = False
        '
        'Square14
        '
        Me.Square14.BackColor = System.Drawing.Color.Transparent
        Me.Square14.Location = New System.Drawing.Point(449, 472)
        Me.Square14.Name = "c14"
        Me.Square14.Size = New System.Drawing.Size(50, 50)
        Me.Square14.TabIndex = 38
        Me.Square14.TabStop = False
        '
        'Square13
        '
        Me.Square13.BackColor = System.Drawing.Color.Transparent
        Me.Square13.Location = New System.Drawing.Point(399, 521)
        Me.Square13.Name = "c13"
        Me.Square13.Size = New System.Drawing.Size(50, 50)
        Me.Square13.TabIndex = 39
        Me.Square13.TabStop = False
        '
        'Square12
        '
        Me.Square12.BackColor = System.Drawing.Color.Transparent
        Me.Square12.Location = New System.Drawing.Point(337, 553)
        Me.Square12.Name = "c12"
        Me.Square12.Size = New System.Drawing.Size(50, 50)
        Me.Square12.TabIndex = 40
        Me.Square12.TabStop = False
        '
        'BoardCell11
        '
        Me.BoardCell11.BackColor = System.Drawing.Color.Transparent
        Me.BoardCell11.Location = New System.Drawing.Point(269, 563)
        Me.BoardCell11.Name = "c11"
        Me.BoardCell11.Size = New System.Drawing.Size(50, 50)
        Me.BoardCell11.TabIndex = 41
        Me.BoardCell11.TabStop = False
        '
        'BoardCell16
        '
        Me.BoardCell16.BackColor = System.Drawing.Color.Transparent
        Me.BoardCell16.Location = New System.Drawing.Point(492, 341)
        Me.BoardCell16.Name = "c16"
        Me.BoardCell16.Size = New System.Drawing.Size(50, 50)
        Me.BoardCell16.TabIndex = 42
        Me.BoardCell16.TabStop = False
        '
        'BoardCell17
        '
        Me.BoardCell17.BackColor = System.Drawing.Color.Transparent
        Me.BoardCell17.Location = New System.Drawing.Point(480, 272)
        Me.BoardCell17.Name = "c17"
        Me.BoardCell17.Size = New System.Drawing.Size(50, 50)
        Me.BoardCell17.TabIndex = 43
        Me.BoardCell17.TabStop = False
        '
        'BoardCellCr1
        '
        Me.BoardCellCr1.BackColor = System.Drawing.Color.Transparent
        Me.BoardCellCr1.Location = New System.Drawing.Point(417, 341)
        Me.BoardCellCr1.Name = "cr1"
        Me.BoardCellCr1.Size = New System.Drawing.Size(50, 50)
        Me.BoardCellCr1.TabIndex = 44
        Me.BoardCellCr1.TabStop = False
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
        Me.Controls.Add(Me.BoardCellCr1)
        Me.Controls.Add(Me.BoardCell17)
        Me.Controls.Add(Me.BoardCell16)
        Me.Controls.Add(Me.BoardCell11)
        Me.Controls.Add(Me.Square12)
        Me.Controls.Add(Me.Square13)
        Me.Controls.Add(Me.Square14)
        Me.Controls.Add(Me.Square15)
        Me.Controls.Add(Me.Square7)
        Me.Controls.Add(Me.Square8)
        Me.Controls.Add(Me.Square9)
        Me.Controls.Add(Me.Square10)
        Me.Controls.Add(Me.LeftCell2)
        Me.Controls.Add(Me.Square2)
        Me.Controls.Add(Me.Square3)
        Me.Controls.Add(Me.Square4)
        Me.Controls.Add(Me.Square5)
        Me.Controls.Add(Me.Square6)
        Me.Controls.Add(Me.Square18)
        Me.Controls.Add(Me.OuterCell2)
        Me.Controls.Add(Me.OuterCell1)
        Me.Controls.Add(Me.RightCell2)
        Me.Controls.Add(Me.BoardLane1)
        Me.Controls.Add(Me.BoardBank1)
        Me.Controls.Add(Me.BoardBank2)
        Me.Controls.Add(Me.cmidden)
        Me.Controls.Add(Me.BoardSquare19)
        Me.Controls.Add(Me.BoardSquare20)
        Me.Controls.Add(Me.BoardSquare1)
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
        CType(Me.BoardSquare1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BoardSquare20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BoardSquare19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmidden, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BoardBank2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BoardBank1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BoardLane1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RightCell2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OuterCell1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OuterCell2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Square18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Square6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Square5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Square4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Square3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Square2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LeftCell2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Square10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Square9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Square8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Square7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Square15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Square14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Square13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Square12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BoardCell11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BoardCell16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BoardCell17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BoardCellCr1, System.ComponentModel.ISupportInitialize).EndInit()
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

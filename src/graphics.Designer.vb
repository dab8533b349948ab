<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class graphics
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(graphics))
        Me.spinner_gif = New System.Windows.Forms.PictureBox()
        Me.spinner2 = New System.Windows.Forms.PictureBox()
        Me.spinner3 = New System.Windows.Forms.PictureBox()
        Me.spinner5 = New System.Windows.Forms.PictureBox()
        Me.spinner4 = New System.Windows.Forms.PictureBox()
        Me.spinner1 = New System.Windows.Forms.PictureBox()
        Me.spinner_enabled = New System.Windows.Forms.PictureBox()
        Me.spinner_gotfocus = New System.Windows.Forms.PictureBox()
        Me.spinner_disabled = New System.Windows.Forms.PictureBox()
        Me.grey_horse = New System.Windows.Forms.PictureBox()
        Me.yellow_horse = New System.Windows.Forms.PictureBox()
        Me.blue_horse = New System.Windows.Forms.PictureBox()
        Me.pb_stop_gotfocus = New System.Windows.Forms.PictureBox()
        Me.pb_stop_disabled = New System.Windows.Forms.PictureBox()
        Me.pb_stop_enabled = New System.Windows.Forms.PictureBox()
        Me.pb_new_gotfocus = New System.Windows.Forms.PictureBox()
        Me.pb_new = New System.Windows.Forms.PictureBox()
        Me.pb_blue = New System.Windows.Forms.PictureBox()
        Me.pb_yellow = New System.Windows.Forms.PictureBox()
        Me.pb_blue4 = New System.Windows.Forms.PictureBox()
        Me.pb_blue3 = New System.Windows.Forms.PictureBox()
        Me.pb_blue2 = New System.Windows.Forms.PictureBox()
        Me.pb_yellow4 = New System.Windows.Forms.PictureBox()
        Me.pb_yellow3 = New System.Windows.Forms.PictureBox()
        Me.pb_yellow2 = New System.Windows.Forms.PictureBox()
        CType(Me.spinner_gif, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinner2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinner3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinner5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinner4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinner1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinner_enabled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinner_gotfocus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinner_disabled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grey_horse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.yellow_horse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blue_horse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_stop_gotfocus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_stop_disabled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_stop_enabled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_new_gotfocus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_new, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_blue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_yellow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_blue4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_blue3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_blue2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_yellow4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_yellow3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_yellow2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'spinner_gif
        '
        Me.spinner_gif.Image = CType(resources.GetObject("spinner_gif.Image"), System.Drawing.Image)
        Me.spinner_gif.Location = New System.Drawing.Point(460, 166)
        Me.spinner_gif.Name = "spinner_gif"
        Me.spinner_gif.Size = New System.Drawing.Size(100, 95)
        Me.spinner_gif.TabIndex = 186
        Me.spinner_gif.TabStop = False
        '
        'spinner2
        '
        Me.spinner2.Image = CType(resources.GetObject("spinner2.Image"), System.Drawing.Image)
        Me.spinner2.Location = New System.Drawing.Point(344, 57)
        Me.spinner2.Name = "spinner2"
        Me.spinner2.Size = New System.Drawing.Size(100, 95)
        Me.spinner2.TabIndex = 185
        Me.spinner2.TabStop = False
        '
        'spinner3
        '
        Me.spinner3.Image = CType(resources.GetObject("spinner3.Image"), System.Drawing.Image)
        Me.spinner3.Location = New System.Drawing.Point(460, 57)
        Me.spinner3.Name = "spinner3"
        Me.spinner3.Size = New System.Drawing.Size(100, 95)
        Me.spinner3.TabIndex = 184
        Me.spinner3.TabStop = False
        '
        'spinner5
        '
        Me.spinner5.Image = CType(resources.GetObject("spinner5.Image"), System.Drawing.Image)
        Me.spinner5.Location = New System.Drawing.Point(344, 166)
        Me.spinner5.Name = "spinner5"
        Me.spinner5.Size = New System.Drawing.Size(100, 95)
        Me.spinner5.TabIndex = 183
        Me.spinner5.TabStop = False
        '
        'spinner4
        '
        Me.spinner4.Image = CType(resources.GetObject("spinner4.Image"), System.Drawing.Image)
        Me.spinner4.Location = New System.Drawing.Point(225, 166)
        Me.spinner4.Name = "spinner4"
        Me.spinner4.Size = New System.Drawing.Size(100, 95)
        Me.spinner4.TabIndex = 182
        Me.spinner4.TabStop = False
        '
        'spinner1
        '
        Me.spinner1.Image = CType(resources.GetObject("spinner1.Image"), System.Drawing.Image)
        Me.spinner1.Location = New System.Drawing.Point(225, 57)
        Me.spinner1.Name = "spinner1"
        Me.spinner1.Size = New System.Drawing.Size(100, 95)
        Me.spinner1.TabIndex = 181
        Me.spinner1.TabStop = False
        '
        'spinner_enabled
        '
        Me.spinner_enabled.Image = CType(resources.GetObject("spinner_enabled.Image"), System.Drawing.Image)
        Me.spinner_enabled.Location = New System.Drawing.Point(12, 81)
        Me.spinner_enabled.Name = "spinner_enabled"
        Me.spinner_enabled.Size = New System.Drawing.Size(158, 26)
        Me.spinner_enabled.TabIndex = 180
        Me.spinner_enabled.TabStop = False
        '
        'spinner_gotfocus
        '
        Me.spinner_gotfocus.Image = CType(resources.GetObject("spinner_gotfocus.Image"), System.Drawing.Image)
        Me.spinner_gotfocus.Location = New System.Drawing.Point(12, 124)
        Me.spinner_gotfocus.Name = "spinner_gotfocus"
        Me.spinner_gotfocus.Size = New System.Drawing.Size(158, 26)
        Me.spinner_gotfocus.TabIndex = 179
        Me.spinner_gotfocus.TabStop = False
        '
        'spinner_disabled
        '
        Me.spinner_disabled.Image = CType(resources.GetObject("spinner_disabled.Image"), System.Drawing.Image)
        Me.spinner_disabled.Location = New System.Drawing.Point(12, 40)
        Me.spinner_disabled.Name = "spinner_disabled"
        Me.spinner_disabled.Size = New System.Drawing.Size(158, 26)
        Me.spinner_disabled.TabIndex = 178
        Me.spinner_disabled.TabStop = False
        '
        'grey_horse
        '
        Me.grey_horse.BackColor = System.Drawing.Color.Transparent
        Me.grey_horse.Image = CType(resources.GetObject("grey_horse.Image"), System.Drawing.Image)
        Me.grey_horse.Location = New System.Drawing.Point(12, 156)
        Me.grey_horse.Name = "grey_horse"
        Me.grey_horse.Size = New System.Drawing.Size(60, 60)
        Me.grey_horse.TabIndex = 187
        Me.grey_horse.TabStop = False
        '
        'yellow_horse
        '
        Me.yellow_horse.BackColor = System.Drawing.Color.Transparent
        Me.yellow_horse.Image = CType(resources.GetObject("yellow_horse.Image"), System.Drawing.Image)
        Me.yellow_horse.Location = New System.Drawing.Point(144, 156)
        Me.yellow_horse.Name = "yellow_horse"
        Me.yellow_horse.Size = New System.Drawing.Size(60, 60)
        Me.yellow_horse.TabIndex = 188
        Me.yellow_horse.TabStop = False
        '
        'blue_horse
        '
        Me.blue_horse.BackColor = System.Drawing.Color.Transparent
        Me.blue_horse.Image = CType(resources.GetObject("blue_horse.Image"), System.Drawing.Image)
        Me.blue_horse.Location = New System.Drawing.Point(78, 156)
        Me.blue_horse.Name = "blue_horse"
        Me.blue_horse.Size = New System.Drawing.Size(60, 60)
        Me.blue_horse.TabIndex = 189
        Me.blue_horse.TabStop = False
        '
        'pb_stop_gotfocus
        '
        Me.pb_stop_gotfocus.BackColor = System.Drawing.Color.Transparent
        Me.pb_stop_gotfocus.Image = CType(resources.GetObject("pb_stop_gotfocus.Image"), System.Drawing.Image)
        Me.pb_stop_gotfocus.Location = New System.Drawing.Point(409, 12)
        Me.pb_stop_gotfocus.Name = "pb_stop_gotfocus"
        Me.pb_stop_gotfocus.Size = New System.Drawing.Size(32, 33)
        Me.pb_stop_gotfocus.TabIndex = 194
        Me.pb_stop_gotfocus.TabStop = False
        Me.pb_stop_gotfocus.Tag = ".."
        '
        'pb_stop_disabled
        '
        Me.pb_stop_disabled.BackColor = System.Drawing.Color.Transparent
        Me.pb_stop_disabled.Image = CType(resources.GetObject("pb_stop_disabled.Image"), System.Drawing.Image)
        Me.pb_stop_disabled.Location = New System.Drawing.Point(371, 12)
        Me.pb_stop_disabled.Name = "pb_stop_disabled"
        Me.pb_stop_disabled.Size = New System.Drawing.Size(32, 33)
        Me.pb_stop_disabled.TabIndex = 193
        Me.pb_stop_disabled.TabStop = False
        Me.pb_stop_disabled.Tag = ".."
        '
        'pb_stop_enabled
        '
        Me.pb_stop_enabled.BackColor = System.Drawing.Color.Transparent
        Me.pb_stop_enabled.Image = CType(resources.GetObject("pb_stop_enabled.Image"), System.Drawing.Image)
        Me.pb_stop_enabled.Location = New System.Drawing.Point(333, 12)
        Me.pb_stop_enabled.Name = "pb_stop_enabled"
        Me.pb_stop_enabled.Size = New System.Drawing.Size(32, 33)
        Me.pb_stop_enabled.TabIndex = 192
        Me.pb_stop_enabled.TabStop = False
        Me.pb_stop_enabled.Tag = ".."
        '
        'pb_new_gotfocus
        '
        Me.pb_new_gotfocus.BackColor = System.Drawing.Color.Transparent
        Me.pb_new_gotfocus.Image = CType(resources.GetObject("pb_new_gotfocus.Image"), System.Drawing.Image)
        Me.pb_new_gotfocus.Location = New System.Drawing.Point(292, 12)
        Me.pb_new_gotfocus.Name = "pb_new_gotfocus"
        Me.pb_new_gotfocus.Size = New System.Drawing.Size(32, 33)
        Me.pb_new_gotfocus.TabIndex = 191
        Me.pb_new_gotfocus.TabStop = False
        Me.pb_new_gotfocus.Tag = ".."
        '
        'pb_new
        '
        Me.pb_new.BackColor = System.Drawing.Color.Transparent
        Me.pb_new.Image = CType(resources.GetObject("pb_new.Image"), System.Drawing.Image)
        Me.pb_new.Location = New System.Drawing.Point(240, 12)
        Me.pb_new.Name = "pb_new"
        Me.pb_new.Size = New System.Drawing.Size(32, 33)
        Me.pb_new.TabIndex = 190
        Me.pb_new.TabStop = False
        Me.pb_new.Tag = ".."
        '
        'pb_blue
        '
        Me.pb_blue.BackColor = System.Drawing.Color.Transparent
        Me.pb_blue.Image = CType(resources.GetObject("pb_blue.Image"), System.Drawing.Image)
        Me.pb_blue.Location = New System.Drawing.Point(12, 246)
        Me.pb_blue.Name = "pb_blue"
        Me.pb_blue.Size = New System.Drawing.Size(50, 50)
        Me.pb_blue.TabIndex = 196
        Me.pb_blue.TabStop = False
        '
        'pb_yellow
        '
        Me.pb_yellow.BackColor = System.Drawing.Color.Transparent
        Me.pb_yellow.Image = CType(resources.GetObject("pb_yellow.Image"), System.Drawing.Image)
        Me.pb_yellow.Location = New System.Drawing.Point(78, 246)
        Me.pb_yellow.Name = "pb_yellow"
        Me.pb_yellow.Size = New System.Drawing.Size(50, 50)
        Me.pb_yellow.TabIndex = 195
        Me.pb_yellow.TabStop = False
        '
        'pb_blue4
        '
        Me.pb_blue4.BackColor = System.Drawing.Color.Transparent
        Me.pb_blue4.Image = CType(resources.GetObject("pb_blue4.Image"), System.Drawing.Image)
        Me.pb_blue4.Location = New System.Drawing.Point(353, 267)
        Me.pb_blue4.Name = "pb_blue4"
        Me.pb_blue4.Size = New System.Drawing.Size(50, 50)
        Me.pb_blue4.TabIndex = 197
        Me.pb_blue4.TabStop = False
        '
        'pb_blue3
        '
        Me.pb_blue3.BackColor = System.Drawing.Color.Transparent
        Me.pb_blue3.Image = CType(resources.GetObject("pb_blue3.Image"), System.Drawing.Image)
        Me.pb_blue3.Location = New System.Drawing.Point(296, 267)
        Me.pb_blue3.Name = "pb_blue3"
        Me.pb_blue3.Size = New System.Drawing.Size(50, 50)
        Me.pb_blue3.TabIndex = 198
        Me.pb_blue3.TabStop = False
        '
        'pb_blue2
        '
        Me.pb_blue2.BackColor = System.Drawing.Color.Transparent
        Me.pb_blue2.Image = CType(resources.GetObject("pb_blue2.Image"), System.Drawing.Image)
        Me.pb_blue2.Location = New System.Drawing.Point(240, 267)
        Me.pb_blue2.Name = "pb_blue2"
        Me.pb_blue2.Size = New System.Drawing.Size(50, 50)
        Me.pb_blue2.TabIndex = 199
        Me.pb_blue2.TabStop = False
        '
        'pb_yellow4
        '
        Me.pb_yellow4.BackColor = System.Drawing.Color.Transparent
        Me.pb_yellow4.Image = CType(resources.GetObject("pb_yellow4.Image"), System.Drawing.Image)
        Me.pb_yellow4.Location = New System.Drawing.Point(524, 267)
        Me.pb_yellow4.Name = "pb_yellow4"
        Me.pb_yellow4.Size = New System.Drawing.Size(50, 50)
        Me.pb_yellow4.TabIndex = 200
        Me.pb_yellow4.TabStop = False
        '
        'pb_yellow3
        '
        Me.pb_yellow3.BackColor = System.Drawing.Color.Transparent
        Me.pb_yellow3.Image = CType(resources.GetObject("pb_yellow3.Image"), System.Drawing.Image)
        Me.pb_yellow3.Location = New System.Drawing.Point(468, 267)
        Me.pb_yellow3.Name = "pb_yellow3"
        Me.pb_yellow3.Size = New System.Drawing.Size(50, 50)
        Me.pb_yellow3.TabIndex = 201
        Me.pb_yellow3.TabStop = False
        '
        'pb_yellow2
        '
        Me.pb_yellow2.BackColor = System.Drawing.Color.Transparent
        Me.pb_yellow2.Image = CType(resources.GetObject("pb_yellow2.Image"), System.Drawing.Image)
        Me.pb_yellow2.Location = New System.Drawing.Point(412, 267)
        Me.pb_yellow2.Name = "pb_yellow2"
        Me.pb_yellow2.Size = New System.Drawing.Size(50, 50)
        Me.pb_yellow2.TabIndex = 202
        Me.pb_yellow2.TabStop = False
        '
        'graphics
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(581, 416)
        Me.Controls.Add(Me.pb_yellow2)
        Me.Controls.Add(Me.pb_yellow3)
        Me.Controls.Add(Me.pb_yellow4)
        Me.Controls.Add(Me.pb_blue2)
        Me.Controls.Add(Me.pb_blue3)
        Me.Controls.Add(Me.pb_blue4)
        Me.Controls.Add(Me.pb_blue)
        Me.Controls.Add(Me.pb_yellow)
        Me.Controls.Add(Me.pb_stop_gotfocus)
        Me.Controls.Add(Me.pb_stop_disabled)
        Me.Controls.Add(Me.pb_stop_enabled)
        Me.Controls.Add(Me.pb_new_gotfocus)
        Me.Controls.Add(Me.pb_new)
        Me.Controls.Add(Me.blue_horse)
        Me.Controls.Add(Me.yellow_horse)
        Me.Controls.Add(Me.grey_horse)
        Me.Controls.Add(Me.spinner_gif)
        Me.Controls.Add(Me.spinner2)
        Me.Controls.Add(Me.spinner3)
        Me.Controls.Add(Me.spinner5)
        Me.Controls.Add(Me.spinner4)
        Me.Controls.Add(Me.spinner1)
        Me.Controls.Add(Me.spinner_enabled)
        Me.Controls.Add(Me.spinner_gotfocus)
        Me.Controls.Add(Me.spinner_disabled)
        Me.Name = "graphics"
        Me.Text = "graphics"
        CType(Me.spinner_gif, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinner2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinner3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinner5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinner4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinner1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinner_enabled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinner_gotfocus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinner_disabled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grey_horse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.yellow_horse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.blue_horse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_stop_gotfocus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_stop_disabled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_stop_enabled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_new_gotfocus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_new, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_blue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_yellow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_blue4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_blue3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_blue2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_yellow4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_yellow3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_yellow2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents spinner_gif As PictureBox
    Friend WithEvents spinner2 As PictureBox
    Friend WithEvents spinner3 As PictureBox
    Friend WithEvents spinner5 As PictureBox
    Friend WithEvents spinner4 As PictureBox
    Friend WithEvents spinner1 As PictureBox
    Friend WithEvents spinner_enabled As PictureBox
    Friend WithEvents spinner_gotfocus As PictureBox
    Friend WithEvents spinner_disabled As PictureBox
    Friend WithEvents grey_horse As PictureBox
    Friend WithEvents yellow_horse As PictureBox
    Friend WithEvents blue_horse As PictureBox
    Friend WithEvents pb_stop_gotfocus As PictureBox
    Friend WithEvents pb_stop_disabled As PictureBox
    Friend WithEvents pb_stop_enabled As PictureBox
    Friend WithEvents pb_new_gotfocus As PictureBox
    Friend WithEvents pb_new As PictureBox
    Friend WithEvents pb_blue As PictureBox
    Friend WithEvents pb_yellow As PictureBox
    Friend WithEvents pb_blue4 As PictureBox
    Friend WithEvents pb_blue3 As PictureBox
    Friend WithEvents pb_blue2 As PictureBox
    Friend WithEvents pb_yellow4 As PictureBox
    Friend WithEvents pb_yellow3 As PictureBox
    Friend WithEvents pb_yellow2 As PictureBox
End Class

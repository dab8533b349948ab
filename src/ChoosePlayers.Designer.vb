<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChoosePlayers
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
        Me.lbl_blue = New System.Windows.Forms.Label()
        Me.lbl_yellow = New System.Windows.Forms.Label()
        Me.cmb_blue = New System.Windows.Forms.ComboBox()
        Me.cmb_yellow = New System.Windows.Forms.ComboBox()
        Me.btn_ok = New System.Windows.Forms.Button()
        Me.btn_cancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lbl_blue
        '
        Me.lbl_blue.AutoSize = True
        Me.lbl_blue.Location = New System.Drawing.Point(12, 19)
        Me.lbl_blue.Name = "lbl_blue"
        Me.lbl_blue.Size = New System.Drawing.Size(64, 13)
        Me.lbl_blue.TabIndex = 0
        Me.lbl_blue.Text = "Blue Horse:"
        '
        'lbl_yellow
        '
        Me.lbl_yellow.AutoSize = True
        Me.lbl_yellow.Location = New System.Drawing.Point(12, 52)
        Me.lbl_yellow.Name = "lbl_yellow"
        Me.lbl_yellow.Size = New System.Drawing.Size(72, 13)
        Me.lbl_yellow.TabIndex = 2
        Me.lbl_yellow.Text = "Yellow Horse:"
        '
        'cmb_blue
        '
        Me.cmb_blue.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_blue.Items.AddRange(New Object() {Init.HumanOpponent, Init.ComputerOpponent})
        Me.cmb_blue.Location = New System.Drawing.Point(100, 16)
        Me.cmb_blue.Name = "cmb_blue"
        Me.cmb_blue.Size = New System.Drawing.Size(160, 21)
        Me.cmb_blue.TabIndex = 1
        '
        'cmb_yellow
        '
        Me.cmb_yellow.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_yellow.Items.AddRange(New Object() {Init.HumanOpponent, Init.ComputerOpponent})
        Me.cmb_yellow.Location = New System.Drawing.Point(100, 49)
        Me.cmb_yellow.Name = "cmb_yellow"
        Me.cmb_yellow.Size = New System.Drawing.Size(160, 21)
        Me.cmb_yellow.TabIndex = 3
        '
        'btn_ok
        '
        Me.btn_ok.Location = New System.Drawing.Point(104, 88)
        Me.btn_ok.Name = "btn_ok"
        Me.btn_ok.Size = New System.Drawing.Size(75, 23)
        Me.btn_ok.TabIndex = 4
        Me.btn_ok.Text = "OK"
        Me.btn_ok.UseVisualStyleBackColor = True
        '
        'btn_cancel
        '
        Me.btn_cancel.Location = New System.Drawing.Point(185, 88)
        Me.btn_cancel.Name = "btn_cancel"
        Me.btn_cancel.Size = New System.Drawing.Size(75, 23)
        Me.btn_cancel.TabIndex = 5
        Me.btn_cancel.Text = "Cancel"
        Me.btn_cancel.UseVisualStyleBackColor = True
        '
        'ChoosePlayers
        '
        Me.AcceptButton = Me.btn_ok
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btn_cancel
        Me.ClientSize = New System.Drawing.Size(274, 125)
        Me.ControlBox = False
        Me.Controls.Add(Me.btn_cancel)
        Me.Controls.Add(Me.btn_ok)
        Me.Controls.Add(Me.cmb_yellow)
        Me.Controls.Add(Me.cmb_blue)
        Me.Controls.Add(Me.lbl_yellow)
        Me.Controls.Add(Me.lbl_blue)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "ChoosePlayers"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Choose Players"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lbl_blue As Label
    Friend WithEvents lbl_yellow As Label
    Friend WithEvents cmb_blue As ComboBox
    Friend WithEvents cmb_yellow As ComboBox
    Friend WithEvents btn_ok As Button
    Friend WithEvents btn_cancel As Button
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainFrm
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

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

    Friend WithEvents pb_stable1 As PictureBox
    Friend WithEvents pb_stable5 As PictureBox
    Friend WithEvents pb_meadow1 As PictureBox
    Friend WithEvents pb_meadow2 As PictureBox
    Friend WithEvents pb_meadow3 As PictureBox
    Friend WithEvents pb_meadow4 As PictureBox
    Friend WithEvents pb_meadow5 As PictureBox
    Friend WithEvents pb_meadow6 As PictureBox
    Friend WithEvents pb_meadow7 As PictureBox
    Friend WithEvents pb_meadow8 As PictureBox
    Friend WithEvents pb_stable2 As PictureBox
    Friend WithEvents pb_stable3 As PictureBox
    Friend WithEvents pb_stable4 As PictureBox
    Friend WithEvents pb_stable6 As PictureBox
    Friend WithEvents pb_stable7 As PictureBox
    Friend WithEvents pb_stable8 As PictureBox
    Friend WithEvents c1 As PictureBox
    Friend WithEvents c20 As PictureBox
    Friend WithEvents c19 As PictureBox
    Friend WithEvents cmidden As PictureBox
    Friend WithEvents cb2 As PictureBox
    Friend WithEvents cb1 As PictureBox
    Friend WithEvents cl1 As PictureBox
    Friend WithEvents cr2 As PictureBox
    Friend WithEvents co1 As PictureBox
    Friend WithEvents co2 As PictureBox
    Friend WithEvents c18 As PictureBox
    Friend WithEvents c6 As PictureBox
    Friend WithEvents c5 As PictureBox
    Friend WithEvents c4 As PictureBox
    Friend WithEvents c3 As PictureBox
    Friend WithEvents c2 As PictureBox
    Friend WithEvents cl2 As PictureBox
    Friend WithEvents c10 As PictureBox
    Friend WithEvents c9 As PictureBox
    Friend WithEvents c8 As PictureBox
    Friend WithEvents c7 As PictureBox
    Friend WithEvents c15 As PictureBox
    Friend WithEvents c14 As PictureBox
    Friend WithEvents c13 As PictureBox
    Friend WithEvents c12 As PictureBox
    Friend WithEvents c11 As PictureBox
    Friend WithEvents c16 As PictureBox
    Friend WithEvents c17 As PictureBox
    Friend WithEvents cr1 As PictureBox
    Friend WithEvents die As PictureBox
    Friend WithEvents spinner As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents pctCurrPlayer As PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents pb_stop As PictureBox
    Friend WithEvents pb_new As PictureBox
    Friend WithEvents lst_log As ListBox
    Friend WithEvents txt_info As TextBox
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NewGameToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents StopGame As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As ToolStripSeparator
    Friend WithEvents ExitGameToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents AboutAgonTheQueensGuardsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents ProfessorFinkelsAgonGameToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents lbl_status As StatusStrip
    Friend WithEvents status As ToolStripStatusLabel
    Friend WithEvents Timer As System.Windows.Forms.Timer
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents Sam As PictureBox
    Friend WithEvents btn_clear As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents highlight1 As PictureBox
    Friend WithEvents highlight2 As PictureBox
    Friend WithEvents park As PictureBox
    Friend WithEvents pb_temp As PictureBox
    Friend WithEvents pb_crown As PictureBox
End Class

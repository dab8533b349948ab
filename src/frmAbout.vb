Public Class frmAbout

    Private Sub frmAbout_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The texts come from the assembly's attributes, which Nyout.vbproj sets.
        Me.Text = "About " & My.Application.Info.Title
        lbl_title.Text = My.Application.Info.Title
        lbl_version.Text = "Version " & My.Application.Info.Version.ToString
        lbl_copyright.Text = My.Application.Info.Copyright
        lbl_description.Text = My.Application.Info.Description
    End Sub

End Class

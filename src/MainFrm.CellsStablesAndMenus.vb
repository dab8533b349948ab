' Routes mouse and drag events from the board cell controls and the stable picture boxes on
' MainFrm into a small set of shared DoBoard handlers. It also handles the menu commands for help,
' the About and Finkel dialogs, opening a PDF, stopping the game and exiting. Every cell and
' stable handler is a one-line forwarder that passes the event source on, so the DoBoard methods
' tell controls apart only by the sender and any control argument. Drop handlers pull the dragged
' PictureBox out of the drag data and hand it over together with the target cell. Stopping and
' exiting work through shared Init state: both stop commands set Init.UserBreaksOffGame and set
' Init.GameStage to "Idle", and exit asks for confirmation only when Init.GameStage is "Running".
Option Explicit On

Partial Public Class MainFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' cl1 forwards mouse events and DragLeave from this file.
    ''' </summary>
    Private Sub cl1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cl1.MouseMove
        ' The sender, cl1 itself, is what DoBoardMouseMove receives, so one method serves every
        ' cell and stable without knowing which handler called it.
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub cl1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cl1.MouseDown
        ' Mouse down on any board cell or stable box ends up in this one DoBoardMouseDown method,
        ' so a change there affects all of them at once.
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub cl1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cl1.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub cl1MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cl1.MouseLeave
        ' This name has no underscore, unlike the other handlers. That has no effect, because the
        ' Handles clause alone binds it to cl1.MouseLeave.
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub cl1_DragLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cl1.DragLeave
        ' The parentheses pass cl1 by value, so a ByRef parameter in DoBoardDragLeave
        ' cannot reassign this field. The other DragLeave handlers wrap their control the same
        ' way.
        DoBoardDragLeave(sender, e, (cl1))
    End Sub

    Private Sub cb1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles cb1.DragEnter
        ' The same control fills both the source and the control parameter, so for a cell the
        ' control being entered is the target itself.
        DoBoardDragEnter(sender, e, sender)
    End Sub

    Private Sub cb1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles cb1.DragDrop
        ' GetData with a type asks for data stored under that type's format; if the drag carries
        ' no PictureBox it yields Nothing, and DoBoardDragDrop receives that as the dragged item.
        ' The last argument is the cell dropped on.
        DoBoardDragDrop(sender, e, e.Data.GetData(GetType(PictureBox)), sender)
    End Sub

    Private Sub cb1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cb1.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub cb1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cb1.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub cb1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cb1.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub cb1MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cb1.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub cb1_DragLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cb1.DragLeave
        DoBoardDragLeave(sender, e, (cb1))
    End Sub

    Private Sub cb2_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles cb2.DragEnter
        ' cb2, cmidden, c19, c20 and c1 repeat cb1's seven handlers exactly, each bound by its own
        ' Handles clause; wiring a further cell means copying this set with its own control names.
        DoBoardDragEnter(sender, e, sender)
    End Sub

    Private Sub cb2_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles cb2.DragDrop
        DoBoardDragDrop(sender, e, e.Data.GetData(GetType(PictureBox)), sender)
    End Sub

    Private Sub cb2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cb2.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub cb2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cb2.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub cb2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cb2.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub cb2MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cb2.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub cb2_DragLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cb2.DragLeave
        DoBoardDragLeave(sender, e, (cb2))
    End Sub

    Private Sub cmidden_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles cmidden.DragEnter
        DoBoardDragEnter(sender, e, sender)
    End Sub

    Private Sub cmidden_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles cmidden.DragDrop
        DoBoardDragDrop(sender, e, e.Data.GetData(GetType(PictureBox)), sender)
    End Sub

    Private Sub cmidden_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cmidden.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub cmidden_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cmidden.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub cmidden_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmidden.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub cmiddenMouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmidden.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub cmidden_DragLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmidden.DragLeave
        DoBoardDragLeave(sender, e, (cmidden))
    End Sub

    Private Sub c19_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles c19.DragEnter
        DoBoardDragEnter(sender, e, sender)
    End Sub

    Private Sub c19_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles c19.DragDrop
        DoBoardDragDrop(sender, e, e.Data.GetData(GetType(PictureBox)), sender)
    End Sub

    Private Sub c19_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c19.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub c19_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c19.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub c19_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles c19.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub c19MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles c19.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub c19_DragLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles c19.DragLeave
        DoBoardDragLeave(sender, e, (c19))
    End Sub

    Private Sub c20_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles c20.DragEnter
        DoBoardDragEnter(sender, e, sender)
    End Sub

    Private Sub c20_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles c20.DragDrop
        DoBoardDragDrop(sender, e, e.Data.GetData(GetType(PictureBox)), sender)
    End Sub

    Private Sub c20_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c20.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub c20_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c20.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub c20_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles c20.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub c20MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles c20.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub c20_DragLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles c20.DragLeave
        DoBoardDragLeave(sender, e, (c20))
    End Sub

    Private Sub c1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles c1.DragEnter
        DoBoardDragEnter(sender, e, sender)
    End Sub

    Private Sub c1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles c1.DragDrop
        DoBoardDragDrop(sender, e, e.Data.GetData(GetType(PictureBox)), sender)
    End Sub

    Private Sub c1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c1.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub c1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c1.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub c1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles c1.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub c1MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles c1.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub c1_DragLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles c1.DragLeave
        DoBoardDragLeave(sender, e, (c1))
    End Sub

    Private Sub pb_stable8_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_stable8.MouseDown
        ' The stable boxes are bound here to MouseDown, MouseEnter, MouseLeave and MouseMove and
        ' share those handlers with the board cells. Their handlers come in the order 8, 7, 6, 4,
        ' 3, 2, 5, 1, which has no effect because each box is bound by name.
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_stable8_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_stable8.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_stable8MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_stable8.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_stable7_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_stable7.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_stable7_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_stable7.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_stable7MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_stable7.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_stable6_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_stable6.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_stable6_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_stable6.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_stable6MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_stable6.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_stable4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_stable4.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_stable4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_stable4.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_stable4MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_stable4.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_stable3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_stable3.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_stable3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_stable3.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_stable3MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_stable3.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_stable2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_stable2.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_stable2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_stable2.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_stable2MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_stable2.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_stable5_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_stable5.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_stable5_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_stable5.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_stable5MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_stable5.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_stable1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_stable1.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_stable1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_stable1.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_stable1MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_stable1.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_stable8_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_stable8.MouseMove
        ' MouseMove for the stables is grouped apart from their other handlers but forwards in the
        ' same way.
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_stable7_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_stable7.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_stable6_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_stable6.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_stable4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_stable4.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_stable3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_stable3.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_stable2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_stable2.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_stable5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_stable5.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_stable1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_stable1.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        ' GetCommandLineArgs(0) is the path the program was started with, and GetDirectoryName
        ' strips the file name from it. For example, a start as C:\Games\game.exe leaves C:\Games.
        Dim applicationPath As String = System.IO.Path.GetDirectoryName(System.Environment.GetCommandLineArgs(0))
        ' The file name is joined with a literal backslash, giving C:\Games\Rules.chm for the
        ' example above.
        Dim chmpath = applicationPath + "\Rules.chm"
        ' Help.ShowHelp opens the compiled help file in the system's help viewer with this form as
        ' its parent.
        Help.ShowHelp(Me, chmpath)

    End Sub

    Private Sub AboutAgonTheQueensGuardsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutAgonTheQueensGuardsToolStripMenuItem.Click
        ' ShowDialog on the form's default instance is modal: this handler does not return, and
        ' MainFrm takes no input, until the About form is closed.
        frmAbout.ShowDialog()

    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        ' Same modal pattern as the About dialog: control comes back here only after the Finkel
        ' form is closed.
        Finkel.ShowDialog()
    End Sub

    Private Sub ProfessorFinkelsAgonGameToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProfessorFinkelsAgonGameToolStripMenuItem.Click
        Try
            ' DirectoryPath is the application folder and Path.Combine supplies the separator, so
            ' the PDF is looked up beside the executable.
            Dim pdfPath As String = IO.Path.Combine(My.Application.Info.DirectoryPath, "Nyout.pdf")
            If IO.File.Exists(pdfPath) Then
                ' Process.Start with a document path opens it in the program associated with .pdf
                ' files on this machine. A missing association raises an exception, which the
                ' Catch below reports. Mono hands no document on to the desktop's opener, so
                ' under Unix xdg-open is started with the path.
                If Environment.OSVersion.Platform = PlatformID.Unix Then
                    ' The doubled quote marks wrap the path in quotes, so a folder name containing
                    ' spaces reaches xdg-open as one argument.
                    Process.Start("xdg-open", """" & pdfPath & """")
                Else
                    Process.Start(pdfPath)
                End If
            Else
                ' A missing file is reported here rather than passed to Process.Start, so the
                ' Catch below deals only with failures to start a viewer.
                MsgBox("PDF file not found", vbInformation, "The game says:")
            End If
        Catch ex As Exception
            ' Any exception raised while starting the viewer ends up here and is shown with its
            ' message. The game state is left as it was.
            MsgBox("Error opening file: " & ex.Message, vbExclamation, "The Game says:")
        End Try

    End Sub
    Private Sub pb_stop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_stop.Click

        ' The stop is recorded in shared Init state rather than on the form. The flag is set, and
        ' the stage becomes "Idle", the same string the exit handler compares against "Running".
        Init.UserBreaksOffGame = True
        Init.GameStage = "Idle"
        Bericht("User has ended this Game", 1)
        Log("User has ended this Game")
        Info("Game Idle")
        ' GameStage is set to "Idle" a second time after the three message calls, so it is "Idle"
        ' when this handler returns whatever those calls did to it.
        Init.GameStage = "Idle"
        spinner.Image = My.Forms.graphics.spinner_disabled.Image
        ' DoEvents lets pending window messages run, so the disabled spinner image can be painted
        ' before the spinner is disabled. It can also run other queued event handlers at this
        ' point.
        Application.DoEvents()
        spinner.Enabled = False

        ' The temporary picture box is hidden and moved back to the fixed point (548, 59) only if
        ' it was showing; an already hidden box keeps its location.
        If pb_temp.Visible Then
            pb_temp.Visible = False
            pb_temp.Location = New Point(548, 59)
        End If

        ' The stop button gets its disabled image and is disabled together with the StopGame menu
        ' item, so neither stop command can be used again from this state.
        pb_stop.Image = My.Forms.graphics.pb_stop_disabled.Image
        pb_stop.Enabled = False
        StopGame.Enabled = False
    End Sub

    Private Sub ExitGameToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExitGameToolStripMenuItem.Click

        ' Only the exact stage "Running" leads to the confirmation; any other value, such as
        ' "Idle" after a stop, exits at once.
        If Init.GameStage = "Running" Then
            ' vbOKCancel shows OK and Cancel buttons, so the answer is Ok, or Cancel when the user
            ' declines or dismisses the box.
            Dim userresponse As MsgBoxResult = MsgBox(" Please confirm to Stop and Exit this game.", vbQuestion + vbOKCancel, "Game asks:")
            If userresponse = MsgBoxResult.Ok OrElse userresponse = MsgBoxResult.Yes Then
                ' The stage is already "Idle" when Close runs, so anything the closing form
                ' triggers sees a stopped game.
                Init.GameStage = "Idle"
                Me.Close()
                ' Application.Exit closes the remaining forms, and the End after it stops the
                ' program outright, so no code after this point runs.
                Application.Exit()
                End
            Else
                ' Cancelling leaves GameStage at "Running"; the choice is only logged and the game
                ' goes on.
                Log("Game continues..")
                Exit Sub
            End If
        Else
            ' When no game is running, the form closes and the program ends without asking.
            Me.Close()
            Application.Exit()
            End
        End If

    End Sub

    Private Sub StopGame_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StopGame.Click
        ' StopGame_Click repeats pb_stop_Click line for line, so the menu item and the stop button
        ' end the game in the same way; a change to one must also be made to the other.
        Init.UserBreaksOffGame = True
        Init.GameStage = "Idle"
        Bericht("User has ended this Game", 1)
        Log("User has ended this Game")
        Info("Game Idle")
        Init.GameStage = "Idle"
        spinner.Image = My.Forms.graphics.spinner_disabled.Image
        Application.DoEvents()
        spinner.Enabled = False

        If pb_temp.Visible Then
            pb_temp.Visible = False
            pb_temp.Location = New Point(548, 59)
        End If

        pb_stop.Image = My.Forms.graphics.pb_stop_disabled.Image
        pb_stop.Enabled = False
        StopGame.Enabled = False
    End Sub

End Class

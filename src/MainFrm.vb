' Main game window for a board game. On load it sets the log file paths and prepares players and
' pawns. A new game starts from the menu or the button, which show a player-selection dialog; the
' game then waits for a throw. Clicking the die or spinner starts a timer whose tick draws a value
' from 1 to 5, reports it, updates the images, disables the spinner and hands off to
' ProcessThisTurn. Board cells pass their drag and mouse events to shared DoBoard routines. The
' handlers coordinate through the shared flags Init.GameStage, Init.Waiting4Dice and
' Init.CancelWasPressed.
Imports System.Data.SQLite

Partial Public Class MainFrm
    Inherits System.Windows.Forms.Form

    Private Sub MainFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LogDir = IO.Path.Combine(My.Application.Info.DirectoryPath, "log")
        ' The file name joins year, month, day, hour, minute and second as plain ToString values
        ' with no zero padding or separators.
        DebugLogFile = IO.Path.Combine(LogDir, "Debugrun_" & Date.Now.Year.ToString & Date.Now.Month.ToString & Date.Now.Day.ToString & Date.Now.Hour.ToString & Date.Now.Minute.ToString & Date.Now.Second.ToString & ".log")
        InitPlayers()
        InitPawns()
        ' Focus goes to the new-game button, so a new game can be started from the keyboard right
        ' after load.
        pb_new.Select()
    End Sub

    Private Sub NewGameToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NewGameToolStripMenuItem.Click
        ' A running game must be confirmed before it is discarded; in any other stage the dialog
        ' opens directly.
        If Init.GameStage = "Running" Then
            Dim what As MsgBoxResult = MsgBox("Realy stop current game and reset board?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Game interrupted by user")
            If what = MsgBoxResult.Yes Then
                Nyout.ChoosePlayers.ShowDialog()
                ' The selection dialog reports Cancel through a shared flag rather than a result.
                ' The flag is reset before returning so the next dialog does not read a stale
                ' Cancel.
                If Init.CancelWasPressed Then
                    Init.CancelWasPressed = False
                    Return
                End If
                SetupNewGame()
            Else
                Log("Game continues..")
            End If
            ' Returning here keeps the dialog from opening a second time below after the
            ' running-game branch has already handled it.
            Return
        End If
        Nyout.ChoosePlayers.ShowDialog()
        If Init.CancelWasPressed Then
            Init.CancelWasPressed = False
            Return
        End If
        SetupNewGame()
    End Sub

    Public Sub spinner_Click(sender As Object, e As EventArgs) Handles die.Click
        ' A click only starts the spin animation while a throw is expected; Timer_Tick draws the
        ' actual value.
        If Init.Waiting4Dice Then
            die.Image = Nyout.graphics.spinner_gif.Image
            Timer.Enabled = True
        End If
    End Sub

    Private Sub Timer_Tick(sender As Object, e As EventArgs) Handles Timer.Tick
        ' A tick can arrive when no throw is pending, for example after the flag was cleared
        ' elsewhere, so the timer just stops.
        If Not Init.Waiting4Dice Then
            Timer.Enabled = False
            Return
        End If
        ' The flag is cleared before anything else, so further clicks or ticks during this turn
        ' cannot start or resolve a second throw.
        Init.Waiting4Dice = False
        Sam.Visible = False
        Randomize()
        ' Rnd returns a value in [0,1), so 5*Rnd lies in [0,5), Floor gives 0 to 4, and +1 gives 1
        ' to 5. For example, Rnd 0.73 gives 3.65, then 3, then 4.
        MovenPlaces = CInt(Math.Floor(5 * Rnd())) + 1
        Select Case MovenPlaces
            Case 1
                Bericht(PlayerSequence(CurrentPlayer).myAlias & " threw 1.", 1)
            Case 2, 3
                Bericht(PlayerSequence(CurrentPlayer).myAlias & " threw " & MovenPlaces.ToString & ".", 1)
            Case 4, 5
                Bericht(PlayerSequence(CurrentPlayer).myAlias & " threw " & MovenPlaces.ToString & ".", 1)
                ' Only throws of 4 or 5 set PlayItAgainSam. Nothing in this handler clears it.
                PlayItAgainSam = True
        End Select
        Timer.Enabled = False
        Select Case MovenPlaces
            Case 1
                die.Image = Nyout.graphics.spinner1.Image
            Case 2
                die.Image = Nyout.graphics.spinner2.Image
            Case 3
                die.Image = Nyout.graphics.spinner3.Image
            Case 4
                die.Image = Nyout.graphics.spinner4.Image
            Case 5
                die.Image = Nyout.graphics.spinner5.Image
        End Select
        spinner.Image = Nyout.graphics.spinner_disabled.Image
        spinner.Enabled = False
        ' DoEvents lets the form repaint the final die face and the disabled spinner before
        ' ProcessThisTurn runs the move.
        Application.DoEvents()
        ProcessThisTurn()
    End Sub

    Private Sub pb_new_Click(sender As Object, e As EventArgs) Handles pb_new.Click
        ' The menu handler ignores its arguments, so passing Nothing reuses the same
        ' confirm-and-setup path.
        NewGameToolStripMenuItem_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Same behaviour as spinner_Click, but for the spinner control, so clicking either control
    ''' starts a throw.
    ''' </summary>
    Private Sub spinner_Click_1(sender As Object, e As EventArgs) Handles spinner.Click
        If Init.Waiting4Dice Then
            die.Image = Nyout.graphics.spinner_gif.Image
            Timer.Enabled = True
        End If
    End Sub

    Private Sub btn_clear_Click(sender As Object, e As EventArgs) Handles btn_clear.Click
        lst_log.Items.Clear()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)
        GenerateVeldenDefinitie()
    End Sub

    ''' <summary>
    ''' Every board cell has its own set of handlers. Each one only forwards to the shared DoBoard
    ''' routine, passing the cell itself as the target.
    ''' </summary>
    Private Sub cr1_DragEnter(sender As Object, e As DragEventArgs) Handles cr1.DragEnter
        DoBoardDragEnter(sender, e, sender)
    End Sub

    Private Sub cr1_DragDrop(sender As Object, e As DragEventArgs) Handles cr1.DragDrop
        ' The dragged pawn is taken from the drag data as a PictureBox and passed along with the
        ' cell it was dropped on.
        DoBoardDragDrop(sender, e, e.Data.GetData(GetType(PictureBox)), sender)
    End Sub

    Private Sub cr1_MouseMove(sender As Object, e As MouseEventArgs) Handles cr1.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub cr1_MouseDown(sender As Object, e As MouseEventArgs) Handles cr1.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub cr1_MouseEnter(sender As Object, e As EventArgs) Handles cr1.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub cr1MouseLeave(sender As Object, e As EventArgs) Handles cr1.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub cr1_DragLeave(sender As Object, e As EventArgs) Handles cr1.DragLeave
        ' The named cell control is passed here; it is the same object as sender for this handler.
        DoBoardDragLeave(sender, e, (cr1))
    End Sub

    Private Sub c17_DragEnter(sender As Object, e As DragEventArgs) Handles c17.DragEnter
        DoBoardDragEnter(sender, e, sender)
    End Sub

    Private Sub c17_DragDrop(sender As Object, e As DragEventArgs) Handles c17.DragDrop
        DoBoardDragDrop(sender, e, e.Data.GetData(GetType(PictureBox)), sender)
    End Sub

    Private Sub c17_MouseMove(sender As Object, e As MouseEventArgs) Handles c17.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub c17_MouseDown(sender As Object, e As MouseEventArgs) Handles c17.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub c17_MouseEnter(sender As Object, e As EventArgs) Handles c17.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub c17MouseLeave(sender As Object, e As EventArgs) Handles c17.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub c17_DragLeave(sender As Object, e As EventArgs) Handles c17.DragLeave
        ' Same forwarding pattern as cr1, for cell c17.
        DoBoardDragLeave(sender, e, (c17))
    End Sub

    Private Sub c16_DragEnter(sender As Object, e As DragEventArgs) Handles c16.DragEnter
        DoBoardDragEnter(sender, e, sender)
    End Sub

    Private Sub c16_DragDrop(sender As Object, e As DragEventArgs) Handles c16.DragDrop
        DoBoardDragDrop(sender, e, e.Data.GetData(GetType(PictureBox)), sender)
    End Sub

    Private Sub c16_MouseMove(sender As Object, e As MouseEventArgs) Handles c16.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub c16_MouseDown(sender As Object, e As MouseEventArgs) Handles c16.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub c16_MouseEnter(sender As Object, e As EventArgs) Handles c16.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub c16MouseLeave(sender As Object, e As EventArgs) Handles c16.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub c16_DragLeave(sender As Object, e As EventArgs) Handles c16.DragLeave
        ' Same forwarding pattern, for cell c16.
        DoBoardDragLeave(sender, e, (c16))
    End Sub


    Private Sub c11_DragEnter(sender As Object, e As DragEventArgs) Handles c11.DragEnter
        DoBoardDragEnter(sender, e, sender)
    End Sub

    Private Sub c11_DragDrop(sender As Object, e As DragEventArgs) Handles c11.DragDrop
        DoBoardDragDrop(sender, e, e.Data.GetData(GetType(PictureBox)), sender)
    End Sub

    Private Sub c11_MouseMove(sender As Object, e As MouseEventArgs) Handles c11.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub c11_MouseDown(sender As Object, e As MouseEventArgs) Handles c11.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub c11_MouseEnter(sender As Object, e As EventArgs) Handles c11.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub c11MouseLeave(sender As Object, e As EventArgs) Handles c11.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub c11_DragLeave(sender As Object, e As EventArgs) Handles c11.DragLeave
        ' Same forwarding pattern, for cell c11.
        DoBoardDragLeave(sender, e, (c11))
    End Sub


    Private Sub c12_DragEnter(sender As Object, e As DragEventArgs) Handles c12.DragEnter
        DoBoardDragEnter(sender, e, sender)
    End Sub

    Private Sub c12_DragDrop(sender As Object, e As DragEventArgs) Handles c12.DragDrop
        ' Same drop forwarding as the other cells, for cell c12.
        DoBoardDragDrop(sender, e, e.Data.GetData(GetType(PictureBox)), sender)
    End Sub

End Class

''' <summary>
''' Drives the board rules through the main form on the shared UI thread. Each test starts a fresh
''' two-human game, then writes Init's shared state directly (horse cells, the score, player types)
''' instead of playing up to a position. Place and Spin fake the end of a move and a throw, and
''' MainMod.DoBoardDragDrop or ProcessThisTurn then runs as a drop or a turn would. Checks read Init
''' and the form's controls back, so NewGame must come first in every test: the cells that Place and
''' the assertions use belong to the form it returns.
''' </summary>
Public Class GameTests

    ''' <summary>
    ''' A new game between two humans, blue to move; the fresh main form is returned.
    ''' </summary>
    Private Function NewGame() As MainFrm
        ' NewMainForm replaces the default instance, so Init and the form start from the program's
        ' opening state before the players are set.
        Dim form = Ui.NewMainForm()
        Init.PlayerSequence(0).myTypeOfPlayer = Init.HumanOpponent
        Init.PlayerSequence(1).myTypeOfPlayer = Init.HumanOpponent
        Init.SetupNewGame()
        Return form
    End Function

    ''' <summary>
    ''' Puts a horse on a cell as a move leaves it there.
    ''' </summary>
    Private Sub Place(pawn As Integer, cell As PictureBox)
        ' A cell's Tag of "occupied" is what marks it as taken, so the old cell is cleared first.
        ' When two horses are placed on one cell, as for a stack, the second call only clears that
        ' horse's own old cell.
        Init.Pawns(pawn).MyCurrentLocation.Tag = ""
        Init.Pawns(pawn).MyCurrentLocation = cell
        cell.Tag = "occupied"
    End Sub

    ''' <summary>
    ''' Setting the score and listing moves is what a throw does, minus the random die, so the
    ''' result is fixed.
    ''' </summary>
    Private Sub Spin(score As Integer)
        Init.MovenPlaces = score
        Init.GetPossibleMoves()
    End Sub

    <Fact>
    Public Sub PossibleMovesEnterAtC2AndOfferTheShortcutAtACorner()
        Ui.Run(
            Sub()
                Dim form = NewGame()
                ' From a stable a throw of n lands on c(n+1): 2 gives c3, and there is no second
                ' target off a corner.
                Spin(2)
                Assert.Same(form.c3, Init.Pawns(0).Destination)
                Assert.Null(Init.Pawns(0).Destination2)
                Place(0, form.c6)
                ' From the corner c6 a 2 offers both c8 along the edge and cl2 on the shortcut, so
                ' pawn 0 supplies two of the five listed moves.
                Spin(2)
                Assert.Same(form.c8, Init.Pawns(0).Destination)
                Assert.Same(form.cl2, Init.Pawns(0).Destination2)
                Assert.Equal(5, Init.PossibleMoves.Length)
            End Sub)
    End Sub

    <Fact>
    Public Sub SpinThrowsOneToFiveAndListsTheMoves()
        Ui.Run(
            Sub()
                Dim form = NewGame()
                ' The handler is called directly. The throw finishes later, so the loop pumps
                ' messages until Waiting4Dice drops or 5 seconds pass.
                form.spinner_Click(Nothing, Nothing)
                Dim deadline = Date.Now.AddSeconds(5)
                While Init.Waiting4Dice AndAlso Date.Now < deadline
                    Application.DoEvents()
                    Threading.Thread.Sleep(10)
                End While
                Dim score = Init.MovenPlaces
                Dim faces = {Global.Nyout.My.MyProject.Forms.graphics.spinner1, Global.Nyout.My.MyProject.Forms.graphics.spinner2, Global.Nyout.My.MyProject.Forms.graphics.spinner3, Global.Nyout.My.MyProject.Forms.graphics.spinner4, Global.Nyout.My.MyProject.Forms.graphics.spinner5}
                Assert.InRange(score, 1, 5)
                Assert.Contains("Blue Horse threw " & score & ".", form.lst_log.Items.Cast(Of String)())
                Assert.Same(faces(score - 1).Image, form.die.Image)
                Assert.Equal("c" & (1 + score), Init.Pawns(0).Destination.Name)
                Assert.Equal("Blue Horse make your move.", form.txt_info.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub AMoveLeavesTheSourceAndPassesTheTurn()
        Ui.Run(
            Sub()
                Dim form = NewGame()
                Spin(2)
                ' Pawn 0 starts in pb_stable1, so dropping on c3 after a 2 is its legal entry
                ' move.
                MainMod.DoBoardDragDrop(form.c3, Nothing, form.pb_stable1, form.c3)
                Assert.Same(form.c3, Init.Pawns(0).MyCurrentLocation)
                Assert.Equal("", form.pb_stable1.Tag)
                Assert.Equal("occupied", form.c3.Tag)
                Assert.Equal(1, Init.CurrentPlayer)
                Assert.Equal("Yellow Horse, move the Spinner-Die.", form.txt_info.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub AStackMovesTogetherAndAFourSpinsAgain()
        Ui.Run(
            Sub()
                Dim form = NewGame()
                ' Two blue horses on one cell form a stack. A 4 takes both from c3 to c7, shown
                ' with the two-horse picture.
                Place(0, form.c3)
                Place(1, form.c3)
                Spin(4)
                MainMod.DoBoardDragDrop(form.c7, Nothing, form.c3, form.c7)
                Assert.Same(form.c7, Init.Pawns(0).MyCurrentLocation)
                Assert.Same(form.c7, Init.Pawns(1).MyCurrentLocation)
                Assert.Same(Global.Nyout.My.MyProject.Forms.graphics.pb_blue2.Image, form.c7.Image)
                Assert.Equal("", form.c3.Tag)
                ' A 4 keeps the turn, so blue is still to move and a new throw is awaited.
                Assert.Equal(0, Init.CurrentPlayer)
                Assert.True(Init.Waiting4Dice)
            End Sub)
    End Sub

    <Fact>
    Public Sub AHitSendsTheVictimHomeAndTheMoverSpinsAgain()
        Ui.Run(
            Sub()
                Dim form = NewGame()
                Place(0, form.c3)
                ' Pawn 4 is a yellow horse whose home is pb_stable5, which is where the hit sends
                ' it back.
                Place(4, form.c5)
                Spin(2)
                Assert.True(Init.PossibleMoves.Single(Function(m) m.Destination Is form.c5).MakesAKill)
                MainMod.DoBoardDragDrop(form.c5, Nothing, form.c3, form.c5)
                Assert.Same(form.pb_stable5, Init.Pawns(4).MyCurrentLocation)
                Assert.Same(form.c5, Init.Pawns(0).MyCurrentLocation)
                Assert.Equal(0, Init.CurrentPlayer)
                Assert.Equal("Same Player Shoots Again", form.lst_log.Items(1))
                Assert.Equal("Blue Horse hit opponent, same Player Shoots Again", form.lst_log.Items(2))
            End Sub)
    End Sub

    <Fact>
    Public Sub TheLastHorseOffAtC1WinsTheGame()
        Ui.Run(
            Sub()
                Dim form = NewGame()
                ' With pawns 1 to 3 finished and on their finish cells, pawn 0 is blue's last
                ' horse on the board.
                For pawn = 1 To 3
                    Init.Pawns(pawn).Finished = True
                    Place(pawn, Init.Pawns(pawn).MyFinishLocation)
                Next
                Place(0, form.c19)
                Spin(3)
                Assert.Same(form.c1, Init.Pawns(0).Destination)
                ' The win opens a modal box that would block DoBoardDragDrop, so its OK is queued
                ' before the drop.
                Ui.Answer("OK")
                MainMod.DoBoardDragDrop(form.c1, Nothing, form.c19, form.c1)
                Assert.True(Init.Pawns(0).Finished)
                Assert.Same(form.pb_meadow1, Init.Pawns(0).MyCurrentLocation)
                Assert.NotNull(form.pb_meadow1.Image)
                Assert.True(form.pb_crown.Visible)
                Assert.Equal("Game Over", form.txt_info.Text)
                Assert.Equal("Idle", Init.GameStage)
            End Sub)
    End Sub

    <Fact>
    Public Sub TheComputerPlaysItsBestRankedMove()
        Ui.Run(
            Sub()
                Dim form = NewGame()
                ' Blue becomes the computer after SetupNewGame, and the score is preset so
                ' ProcessThisTurn plays without a throw.
                Init.PlayerSequence(0).myTypeOfPlayer = Init.ComputerOpponent
                Place(0, form.c6)
                Place(1, form.c2)
                ' Of c9, cmidden (from c6), c5 (from c2) and c4 (from a stable), the shortcut
                ' into the centre is worth the most to blue.
                Init.MovenPlaces = 3
                MainMod.ProcessThisTurn()
                Assert.Same(form.cmidden, Init.Pawns(0).MyCurrentLocation)
                Assert.Same(form.c2, Init.Pawns(1).MyCurrentLocation)
                Assert.Equal(1, Init.CurrentPlayer)
                ' Horses in the stables add nothing to the ranking: with one horse on c6 and a 1,
                ' the way into the cross is worth more than a new horse on c2.
                form = NewGame()
                Init.PlayerSequence(0).myTypeOfPlayer = Init.ComputerOpponent
                Place(0, form.c6)
                Init.MovenPlaces = 1
                MainMod.ProcessThisTurn()
                ' With a 1 from the corner c6, cl1 is the first cell of the cross.
                Assert.Same(form.cl1, Init.Pawns(0).MyCurrentLocation)
            End Sub)
    End Sub

    <Fact>
    Public Sub StopEndsTheGame()
        Ui.Run(
            Sub()
                Dim form = NewGame()
                ' pb_stop has no PerformClick, so the protected OnClick is invoked to raise Click
                ' as a real click would.
                GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.pb_stop, {EventArgs.Empty})
                Assert.Equal("User has ended this Game", form.lst_log.Items(0))
                Assert.Equal("Game Idle", form.txt_info.Text)
                Assert.Equal("Idle", Init.GameStage)
                Assert.False(form.spinner.Enabled)
                Assert.False(form.pb_stop.Enabled)
                Assert.False(form.StopGame.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub CancelledExitKeepsTheGameRunning()
        Ui.Run(
            Sub()
                Dim form = NewGame()
                ' The exit question is modal and PerformClick returns only once it closes, so
                ' "Cancel" must be queued first.
                Ui.Answer("Cancel")
                form.ExitGameToolStripMenuItem.PerformClick()
                Assert.Equal("Game continues..", form.status.Text)
                Assert.Equal("Running", Init.GameStage)
                Assert.True(form.Visible)
            End Sub)
    End Sub
End Class

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests

    <Fact>
    Public Sub StartShowsTheHorsesInTheirStablesAndAnIdleGame()
        Ui.Run(
            Sub()
                ' Only the form is created, with no game, so every horse should still sit in its
                ' stable.
                Dim form = Ui.NewMainForm()
                Dim stables = {form.pb_stable1, form.pb_stable2, form.pb_stable3, form.pb_stable4,
                               form.pb_stable5, form.pb_stable6, form.pb_stable7, form.pb_stable8}
                ' Pawn i belongs in stable i + 1: pawns 0 to 3 in stables 1 to 4, pawns 4 to 7 in
                ' stables 5 to 8.
                For i = 0 To 7
                    Assert.Same(stables(i), Init.Pawns(i).MyCurrentLocation)
                    Assert.NotNull(stables(i).Image)
                Next
                Assert.Equal("Press 'New' to start a new Game", form.lst_log.Items(0))
                Assert.Equal("Game Idle", form.txt_info.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub NewGameStoresTheChosenPlayersAndStartsTheGame()
        Ui.Run(
            Sub()
                Dim form = Ui.NewMainForm()
                ' GameStage is shared state that an earlier test may have left as "Running", so it
                ' is set back to Idle.
                Init.GameStage = "Idle"
                ' The player dialog is modal, so the answer is queued before the click. Only
                ' yellow is changed, and blue keeps its human default.
                Ui.Answer("OK", Sub(box) DirectCast(box, ChoosePlayers).cmb_yellow.SelectedItem = Init.ComputerOpponent)
                form.NewGameToolStripMenuItem.PerformClick()
                Assert.Equal(Init.HumanOpponent, Init.PlayerSequence(0).myTypeOfPlayer)
                Assert.Equal(Init.ComputerOpponent, Init.PlayerSequence(1).myTypeOfPlayer)
                Assert.Contains("Game on", form.lst_log.Items.Cast(Of String)())
                Assert.True(form.spinner.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub CancelledNewGameChangesNothing()
        Ui.Run(
            Sub()
                Dim form = Ui.NewMainForm()
                Init.GameStage = "Idle"
                Ui.Answer("Cancel",
                    Sub(box)
                        ' Both players are switched to the computer before Cancel, so the checks
                        ' prove that a cancelled dialog's choices never reach PlayerSequence.
                        DirectCast(box, ChoosePlayers).cmb_blue.SelectedItem = Init.ComputerOpponent
                        DirectCast(box, ChoosePlayers).cmb_yellow.SelectedItem = Init.ComputerOpponent
                    End Sub)
                form.NewGameToolStripMenuItem.PerformClick()
                Assert.Equal(Init.HumanOpponent, Init.PlayerSequence(0).myTypeOfPlayer)
                Assert.Equal(Init.HumanOpponent, Init.PlayerSequence(1).myTypeOfPlayer)
                ' The flag is expected cleared again once the cancel has been handled.
                Assert.False(Init.CancelWasPressed)
                Assert.Equal("Press 'New' to start a new Game", form.lst_log.Items(0))
                Assert.Equal("Game Idle", form.txt_info.Text)
            End Sub)
    End Sub
End Class

''' <summary>
''' Runs the turn cycle of a two-player board game on the main form, for human and computer players
''' alike. ProcessThisTurn computes the current player's options and either waits for a drag or
''' plays the first computed move for a computer. Mouse-down, mouse-move and drag-drop on board
''' cells then validate the pick, move the pawn, send any captured opponent home and decide between
''' an extra spin and SwapPlayers. MoveFromA2B animates each move with a temporary picture box. The
''' methods share module state (CurrentPlayer, PlayerSequence, Pawns, GameStage and the Waiting4
''' flags) and rely on cell Tags being non-empty only where a pawn stands.
''' </summary>
Module MainMod
    Public Sub ProcessThisTurn()
        Try
            ' The stop request is checked first, so an ended game returns here without touching
            ' the spinner or the move lists.
            If (UserBreaksOffGame) Then
                GameStage = "Idle"
                Bericht("User has ended this Game")
                Log("User has ended this Game")
                Info("Game Idle")
                Exit Sub
            End If


            ' Stays True for a human turn until a drop hands control on; the no-move and
            ' extra-spin paths below set it back to False.
            Waiting4Selection = True

            '   Force The spinner to be disabled!
            MainFrm.spinner.Image = graphics.spinner_disabled.Image
            ' DoEvents lets the disabled spinner image paint before move generation and any
            ' animation tie up the UI thread.
            System.Windows.Forms.Application.DoEvents()
            MainFrm.spinner.Enabled = False
            DiceClickBeingProcessed = False

            ' Get Possible Moves
            GetPossibleMoves()

            ' Check for COM-Opponent
            If (PlayerSequence(CurrentPlayer).myTypeOfPlayer = ComputerOpponent) Then
                ' Only the colours "Blue" and "Yellow" are handled; any other colour calls neither
                ' analysis routine.
                Select Case PlayerSequence(CurrentPlayer).myColor
                    Case "Blue"
                        AnalyseBlueMoves()
                    Case "Yellow"
                        AnalyseYellowMoves()
                End Select


                ' A computer player with no moves loses the turn at once, even after a 4 or 5,
                ' unlike a human player below.
                If PossibleMoves Is Nothing Then
                    Bericht("Computer Opponent " & PlayerSequence(CurrentPlayer).myAlias & " has no possible moves. Turn goes to next player.")
                    SwapPlayers()
                Else
                    ' A computer player always plays the first entry of PossibleMoves, in whatever
                    ' order the analysis left it.
                    MoveIndex = 0
                    Dim Src As PictureBox = PossibleMoves(MoveIndex).Source
                    Dim Dst As PictureBox = PossibleMoves(MoveIndex).Destination
                    ' The drop handler is called directly with the destination as both sender and
                    ' pb_sender; its DragEventArgs is not read, so Nothing is passed.
                    DoBoardDragDrop(Dst, Nothing, Src, Dst)
                End If
            Else ' Human Opponent
                ' If PossibleMoves Is empty
                If PossibleMoves Is Nothing Then
                    ' Example: a human spins 5 with no legal move and keeps the turn with a fresh
                    ' spin; spinning 2 with no move passes the turn instead.
                    If (MovenPlaces = 4 Or MovenPlaces = 5) Then
                        Bericht(PlayerSequence(CurrentPlayer).myAlias & " throw offers no possible moves. Please try again.")
                        Clear_Info()
                        Info(PlayerSequence(CurrentPlayer).myAlias & " spin the spinner again.")
                        Waiting4Selection = False
                        Waiting4Dice = True
                        MainFrm.spinner.Enabled = True
                        MainFrm.spinner.Image = graphics.spinner_enabled.Image
                    Else
                        Bericht(PlayerSequence(CurrentPlayer).myAlias & " has no possible moves. Turn goes to next player.")
                        SwapPlayers()
                    End If

                Else
                    ' PossibleMoves is set, so the routine returns with Waiting4Selection still
                    ' True and the move completes later through mouse-down, mouse-move and
                    ' drag-drop.
                    Clear_Info()
                    Info(PlayerSequence(CurrentPlayer).myAlias & " make your move.")
                    Bericht(PlayerSequence(CurrentPlayer).myAlias & " make your move.")
                End If
            End If

        Catch ex As Exception
            ' The detailed dump is written only in debug runs, but the message box is shown on
            ' every error.
            If (Debugrun) Then
                WriteLog("------ERROR DUMP------")
                WriteLog("[ProcessThisTurn] Error")
                WriteLog(GetErrorLineNumber(ex))
                WriteLog(ex.Message)
                WriteLog(ex.StackTrace)
                WriteLog("----------------------")
            End If
            MsgBox("[ProcessThisTurn] Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Hands the turn to the other player, refreshes the current-player picture and re-arms the
    ''' spinner. For a computer player it clicks the spinner itself, so that player's turn starts
    ''' inside this call.
    ''' </summary>
    Public Sub SwapPlayers()
        ' Only indexes 0 and 1 are used: 0 becomes 1, and 1 becomes 2, which wraps to 0.
        CurrentPlayer += 1
        If (CurrentPlayer = 2) Then CurrentPlayer = 0
        Select Case PlayerSequence(CurrentPlayer).myColor
            Case "Blue"
                MainFrm.pctCurrPlayer.Image = graphics.blue_horse.Image
                AnalyseBlueMoves()
            Case "Yellow"
                MainFrm.pctCurrPlayer.Image = graphics.yellow_horse.Image
                AnalyseYellowMoves()
        End Select

        Waiting4Selection = False
        Waiting4Dice = True
        MainFrm.spinner.Enabled = True
        MainFrm.spinner.Image = graphics.spinner_enabled.Image
        ' Player types other than HumanOpponent and ComputerOpponent fall through, leaving the
        ' spinner enabled with no prompt text.
        Select Case PlayerSequence(CurrentPlayer).myTypeOfPlayer

            Case HumanOpponent
                MainFrm.txt_info.Text = PlayerSequence(CurrentPlayer).myAlias & ", move the Spinner-Die."
                Bericht(PlayerSequence(CurrentPlayer).myAlias & ", move the Spinner-Die.")

            Case ComputerOpponent
                ' A computer player needs no click, so the spinner handler is invoked here with
                ' placeholder arguments.
                MainFrm.txt_info.Text = "Computer Opponent " & PlayerSequence(CurrentPlayer).myAlias & " moves the Spinner-Die."
                Bericht("Computer Opponent " & PlayerSequence(CurrentPlayer).myAlias & " moves the Spinner-Die.")
                ' Fire the spinner
                MainFrm.spinner_Click(vbNull, Nothing)


        End Select
    End Sub

    Public Sub DoBoardDragLeave(ByRef sender As Object, ByRef e As System.EventArgs, ByRef pb As PictureBox)

    End Sub

    ''' <summary>
    ''' Starts the drag for a press that DoBoardMouseDown accepted. It enables dropping only on the
    ''' pressed cell and on the chosen pawn's one or two destinations, and puts the highlight boxes
    ''' on those destinations.
    ''' </summary>
    Public Sub DoBoardMouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            Dim clickedPictureBox As PictureBox = CType(sender, PictureBox)
            ' MouseIsDown is set only by DoBoardMouseDown after it finds a movable pawn of the
            ' current player on that cell.
            If MouseIsDown Then
                ' Every board cell is closed to drops first, so the only drop targets left are the
                ' ones re-enabled below.
                DisAllowDropInALL()
                For i As Integer = 0 To 7
                    If (Pawns(i).MyColor = PlayerSequence(CurrentPlayer).myColor) And (Pawns(i).CanMove) And Pawns(i).MyCurrentLocation.Name = clickedPictureBox.Name Then
                        MouseDownOnPB = clickedPictureBox
                        ' The source cell accepts drops as well, so dropping back where the drag
                        ' began reaches the early return in DoBoardDragDrop.
                        clickedPictureBox.AllowDrop = True
                        If Not Pawns(i).Destination Is Nothing Then
                            ' Putting the highlight inside the destination at (0,0) overlays it on
                            ' that cell; DoBoardDragDrop later moves it back to MainFrm.park.
                            MainFrm.highlight1.Parent = Pawns(i).Destination
                            MainFrm.highlight1.Location = New Drawing.Point(0, 0)
                            MainFrm.highlight1.BringToFront()
                            MainFrm.highlight1.Visible = True
                            Pawns(i).Destination.AllowDrop = True
                        End If
                        If Not Pawns(i).Destination2 Is Nothing Then
                            MainFrm.highlight2.Parent = Pawns(i).Destination2
                            MainFrm.highlight2.Location = New Drawing.Point(0, 0)
                            MainFrm.highlight2.BringToFront()
                            MainFrm.highlight2.Visible = True
                            Pawns(i).Destination2.AllowDrop = True
                        End If
                        Exit For
                    End If
                Next

                ' DoDragDrop blocks until the drop ends, so DoBoardDragDrop has already run before
                ' the next line clears MouseIsDown.
                If (e.Button = MouseButtons.Left And MouseIsDown) Then
                    sender.DoDragDrop(sender, DragDropEffects.Copy)
                End If
                ' Cleared after every drag attempt, so one press starts at most one drag.
                MouseIsDown = False
            End If

        Catch ex As Exception
            If (Debugrun) Then
                WriteLog("------ERROR DUMP------")
                WriteLog("[DoBoardMouseMove] Error")
                WriteLog(GetErrorLineNumber(ex))
                WriteLog(ex.Message)
                WriteLog(ex.StackTrace)
                WriteLog("----------------------")
            End If
            MsgBox("[DoBoardMouseMove] Error: " & ex.Message)
        End Try

    End Sub

    Public Sub DoBoardMouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)

        If Waiting4Selection Then
        Else
            ' cell selected
        End If

    End Sub

    ''' <summary>
    ''' Completes a move: sends any opponent pawn on the target cell home, moves the current
    ''' player's pawn there and checks for a win. It then grants another spin or passes the turn.
    ''' sender is the target cell, pb_source the cell dragged from, and pb_sender the cell compared
    ''' with the source and focused afterwards.
    ''' </summary>
    Public Sub DoBoardDragDrop(ByRef sender As Object, ByRef e As System.Windows.Forms.DragEventArgs, pb_source As PictureBox, pb_sender As PictureBox)
        Try

            Dim VictoryDropped As Boolean = False
            Dim MyColor As String = PlayerSequence(CurrentPlayer).myColor

            ' Dropping back on the source cell changes nothing and returns before the highlights
            ' are removed.
            If (pb_sender.Name = pb_source.Name) Then
                ' drop back in original cel 
                Exit Sub
            End If

            ' Sender = Destination
            Dim i As Integer
            ' Checks all eight pawns, so Pawns must hold at least eight entries. Every opponent
            ' pawn on the target is captured, not only the first.
            i = 0
            Do
                If Pawns(i).MyCurrentLocation.Name = sender.name And Pawns(i).MyColor <> MyColor Then
                    VictoryDropped = True
                    ' Remove Occupant from this cell :
                    SetCellImage(sender, 1)
                    Application.DoEvents()
                    ' VictoryDropped is True here, so MoveFromA2B draws the moving pawn in the
                    ' opponent's colour while it travels to its base.
                    MoveFromA2B(CType(sender, PictureBox), Pawns(i).MyBaseLocation, 1, VictoryDropped)
                    ' Giving the base cell a non-empty Tag lets DoBoardMouseDown accept presses on
                    ' it again.
                    Pawns(i).MyBaseLocation.Tag = Pawns(i).MyBaseLocation.Name
                    Pawns(i).MyCurrentLocation = Pawns(i).MyBaseLocation
                    SetCellImage(Pawns(i).MyBaseLocation, 0)
                End If
                i += 1
            Loop Until i = 8

            ' DROP Source in Destination
            For i = 0 To 7
                ' There is no Exit For, so every current-player pawn on the source cell moves;
                ' after one moves its location is sender, so it is not matched again.
                If Pawns(i).MyCurrentLocation.Name = pb_source.Name And Pawns(i).MyColor = MyColor Then
                    ' Source to Sender
                    SetCellImage(pb_source, 1)
                    Application.DoEvents()
                    MoveFromA2B(pb_source, CType(sender, PictureBox), 1)
                    Pawns(i).MyCurrentLocation = CType(sender, PictureBox)
                    ' The Tag now marks the target cell as occupied, and pb_source.Tag is cleared
                    ' after the loop.
                    sender.Tag = "occupied"
                    ' Landing on "c1" does not end the move there: the pawn is animated on to its
                    ' finish cell, marked Finished, and the "c1" Tag is cleared.
                    If sender.name = "c1" Then ' If Horse located before this  Homebase
                        ' Source to Myhome
                        MoveFromA2B(CType(sender, PictureBox), Pawns(i).MyFinishLocation, 1)
                        Pawns(i).MyCurrentLocation = Pawns(i).MyFinishLocation
                        Pawns(i).Finished = True
                        Pawns(i).MyFinishLocation.Tag = Pawns(i).MyBaseLocation.Name
                        SetCellImage(Pawns(i).MyFinishLocation, 0)
                        sender.tag = ""
                    End If

                    SetCellImage(sender, 0)
                End If
            Next

            pb_source.Tag = ""

            ' Remove the cell-highlights
            MainFrm.highlight1.Visible = False
            ' Parking both highlights on MainFrm.park takes them off the board cells they overlaid
            ' during the drag.
            MainFrm.highlight1.Parent = MainFrm.park
            MainFrm.highlight2.Visible = False
            MainFrm.highlight2.Parent = MainFrm.park
            pb_sender.Select()

            ' Check for winner
            '   Only if Status is a Game actually playing
            If GameStage = "Idle" Then
                Exit Sub
            End If
            ' The win test counts only pawns of the player who just moved: one unfinished pawn of
            ' that colour makes WinnerIsFound False.
            Dim WinnerIsFound As Boolean = True
            For Each pawn In Pawns
                If pawn.MyColor = PlayerSequence(CurrentPlayer).myColor And Not pawn.Finished Then
                    WinnerIsFound = False
                End If
            Next
            If WinnerIsFound Then
                ' GAME OVER
                MainFrm.Label1.Visible = False
                MainFrm.pb_crown.Visible = True
                MainFrm.txt_info.Text = "Game Over"
                GameStage = "Idle"
                Waiting4Selection = False
                MsgBox(PlayerSequence(CurrentPlayer).myAlias & " has finished the Game.", MsgBoxStyle.Information, "Game Over")
                Exit Sub
            End If

            ' Check if same player shoots again
            If MovenPlaces = 4 Or MovenPlaces = 5 Or VictoryDropped = True Then
                ' We Throwed a 4 or 5 

                ' Ask for another SPIN
                MainFrm.Sam.Visible = True
                ' Reached when MovenPlaces is 4 or 5 or a capture happened. The same player spins
                ' again, and a computer player's spin starts at once inside this call.
                If (VictoryDropped) Then
                    Bericht(PlayerSequence(CurrentPlayer).myAlias & " hit opponent, same Player Shoots Again")
                Else
                    Bericht(PlayerSequence(CurrentPlayer).myAlias & " spun " & MovenPlaces & " and Shoots Again")
                End If

                Bericht("Same Player Shoots Again")
                Waiting4Selection = False
                Waiting4Dice = True
                MainFrm.spinner.Enabled = True
                MainFrm.spinner.Image = graphics.spinner_enabled.Image
                Select Case PlayerSequence(CurrentPlayer).myTypeOfPlayer
                    Case HumanOpponent
                        MainFrm.txt_info.Text = PlayerSequence(CurrentPlayer).myAlias & ", move the Spinner-Die."
                        Bericht(PlayerSequence(CurrentPlayer).myAlias & ", move the Spinner-Die.")
                    Case ComputerOpponent
                        MainFrm.txt_info.Text = "Computer Opponent " & PlayerSequence(CurrentPlayer).myAlias & " moves the Spinner-Die."
                        Bericht("Computer Opponent " & PlayerSequence(CurrentPlayer).myAlias & " moves the Spinner-Die.")
                        ' Fire the spinner
                        MainFrm.spinner_Click(vbNull, Nothing)
                End Select

            Else
                ' Swap Players
                MainFrm.Sam.Visible = False
                ' Every other move ends the turn; SwapPlayers also re-enables the spinner for the
                ' next player.
                SwapPlayers()
            End If

        Catch ex As Exception
            If (Debugrun) Then
                WriteLog("------ERROR DUMP------")
                WriteLog("[DoBoardDragDrop] Error")
                WriteLog(GetErrorLineNumber(ex))
                WriteLog(ex.Message)
                WriteLog(ex.StackTrace)
                WriteLog("----------------------")
            End If
            MsgBox("[DoBoardDragDrop] Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' The left button arms a drag only on a cell with a non-empty Tag while the game is not idle.
    ''' In debug runs the right button shows what is known about the clicked cell.
    ''' </summary>
    Public Sub DoBoardMouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Try

            Dim clickedPictureBox As PictureBox = CType(sender, PictureBox)
            Dim i As Integer
            Dim Inx As Integer = -1

            ' The Tag test limits drags to cells marked as holding a pawn; MouseIsDown then
            ' decides whether DoBoardMouseMove starts one.
            If e.Button = MouseButtons.Left And clickedPictureBox.Tag <> "" Then

                ' Check if Game is still in progress
                If GameStage = "Idle" Then
                    Exit Sub
                End If

                '  Select Pawn-Record to Move by Clicked Picturebox
                For Each EnkelPion In Pawns
                    With EnkelPion
                        ' MouseIsDown is set only when a movable pawn of the current player is on
                        ' this cell, so opponent pawns and blocked pawns never start a drag.
                        If (.MyColor = PlayerSequence(CurrentPlayer).myColor) And (.CanMove) And (.MyCurrentLocation.Name = clickedPictureBox.Name) Then
                            MouseIsDown = True
                            Exit For
                        End If
                    End With
                Next

            ElseIf (e.Button = MouseButtons.Right And Debugrun) Then

                ' The right-click report also runs while GameStage is "Idle", since the idle check
                ' sits only in the left-button branch.
                Dim msg As String = ""
                ' Find destination of a pawn clicked from the clicked cell

                If (clickedPictureBox.Tag = "") Then
                    ' No horse found.
                    msg = "Empty Cell:" & vbNewLine
                    msg &= "Location Clicked :" & clickedPictureBox.Name & vbNewLine
                    msg &= "Allow DragDrop : " & clickedPictureBox.AllowDrop & vbNewLine
                Else
                    ' Horse here with a destination
                    For i = 0 To Pawns.Length - 1
                        If Pawns(i).MyCurrentLocation.Name = clickedPictureBox.Name Then
                            ' The first pawn whose location name matches is reported, whatever its
                            ' colour.
                            Inx = i
                            Exit For
                        End If
                    Next

                    msg = "Cell:" & vbNewLine
                    msg &= "Location Clicked :" & clickedPictureBox.Name & vbNewLine
                    msg &= "Allow DragDrop : " & clickedPictureBox.AllowDrop & vbNewLine
                    msg &= "Tag : " & clickedPictureBox.Tag & vbNewLine

                    ' When no pawn matches, Inx stays -1 and the report shows the cell data
                    ' without destinations.
                    If Inx <> -1 Then

                        If Not Pawns(Inx).Destination Is Nothing Then
                            msg &= "Destination : " & Pawns(Inx).Destination.Name & vbNewLine
                        End If
                        If Not Pawns(Inx).Destination2 Is Nothing Then
                            msg &= "Destination2 : " & Pawns(Inx).Destination2.Name & vbNewLine
                        End If
                    End If

                End If
                MsgBox(msg, MsgBoxStyle.Information, "Game says")
            End If
            ' DoEvents runs for every button press, including those that matched neither branch.
            Application.DoEvents()

        Catch ex As Exception
            If (Debugrun) Then
                WriteLog("------ERROR DUMP------")
                WriteLog("[DoBoardMouseDown] Error")
                WriteLog(GetErrorLineNumber(ex))
                WriteLog(ex.Message)
                WriteLog(ex.StackTrace)
                WriteLog("----------------------")
            End If
            MsgBox("[DoBoardMouseDown] Error: " & ex.Message)
        End Try

    End Sub

    Public Sub DoBoardMouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Public Sub DoBoardDragEnter(ByRef sender As Object, ByRef e As System.Windows.Forms.DragEventArgs, pb As PictureBox)
        ' Copy matches the effect that DoBoardMouseMove allows in DoDragDrop; a different effect
        ' would refuse the drop.
        e.Effect = DragDropEffects.Copy
    End Sub

    ''' <summary>
    ''' Counts pawns of colour Kleur whose current location has Pb's name, matching by name rather
    ''' than by reference; returns 0 when none match.
    ''' </summary>
    Public Function NumberOfHorsesOnCel(ByRef Pb As PictureBox, ByRef Kleur As String) As Integer
        Dim AantalPionnenOpCel As Integer = 0
        For Each EnkelPion In Pawns
            With EnkelPion
                If .MyCurrentLocation.Name = Pb.Name And Kleur = .MyColor Then
                    AantalPionnenOpCel += 1
                End If
            End With
        Next
        NumberOfHorsesOnCel = AantalPionnenOpCel
    End Function

    Public Sub DisAllowDropInALL()
        ' Only direct children of MainFrm are visited, so picture boxes inside other containers
        ' keep their AllowDrop setting.
        For Each pictBox As PictureBox In MainFrm.Controls.OfType(Of PictureBox)()
            ' Any name starting with "c" matches, as does any name starting with "pb_stable";
            ' every other picture box is left alone.
            If Left(pictBox.Name, 1) = "c" Or Left(pictBox.Name, 9) = "pb_stable" Then
                pictBox.AllowDrop = False
            End If
        Next
    End Sub

    ''' <summary>
    ''' Animates a move from cell Bron to cell Bestemming with MainFrm.pb_temp and hides it again
    ''' afterwards. Pawn records and Tags are left to the caller. Number2Move picks one of four
    ''' images, and MoveHasKilled switches to the opponent's colour.
    ''' </summary>
    Public Sub MoveFromA2B(Bron As PictureBox, Bestemming As PictureBox, Number2Move As Integer, Optional ByRef MoveHasKilled As Boolean = False)
        If (Debugrun) Then
            WriteLog("[MoveFromA2B] 1")
        End If
        Try
            'Destination
            ' Checks if af finish, else take color from Number2Move
            If InStr(Bestemming.Name, "home") Then
                If CurrentPlayer = 0 Then
                    MainFrm.pb_temp.Image = graphics.pb_blue.Image
                Else
                    MainFrm.pb_temp.Image = graphics.pb_yellow.Image
                End If
            Else
                If CurrentPlayer = 0 Then
                    ' Player index 0 is drawn blue and index 1 yellow. A Number2Move outside 1 to
                    ' 4 leaves the image pb_temp already had.
                    Select Case Number2Move
                        'COLOR
                        Case 1
                            MainFrm.pb_temp.Image = graphics.pb_blue.Image
                        Case 2
                            MainFrm.pb_temp.Image = graphics.pb_blue2.Image
                        Case 3
                            MainFrm.pb_temp.Image = graphics.pb_blue3.Image
                        Case 4
                            MainFrm.pb_temp.Image = graphics.pb_blue4.Image
                    End Select
                Else
                    Select Case Number2Move
                        'COLOR
                        Case 1
                            MainFrm.pb_temp.Image = graphics.pb_yellow.Image
                        Case 2
                            MainFrm.pb_temp.Image = graphics.pb_yellow2.Image
                        Case 3
                            MainFrm.pb_temp.Image = graphics.pb_yellow3.Image
                        Case 4
                            MainFrm.pb_temp.Image = graphics.pb_yellow4.Image
                    End Select
                End If
            End If

            '   if "Dropped" a pawn on a occupied cell , Other Pawn must be Kill by change the color of the dropped pawn
            If MoveHasKilled Then
                ' A captured pawn being sent home is drawn in the colour opposite the current
                ' player, overriding the choice above.
                Select Case PlayerSequence(CurrentPlayer).myColor
                    Case "Blue"
                        MainFrm.pb_temp.Image = graphics.pb_yellow.Image
                    Case "Yellow"
                        MainFrm.pb_temp.Image = graphics.pb_blue.Image

                End Select
            End If

            ' pb_temp is reparented to the form so that cell locations, which are form coordinates
            ' here, can be used directly.
            MainFrm.pb_temp.Parent = MainFrm
            MainFrm.pb_temp.Location = Bron.Location
            Application.DoEvents()
            MainFrm.pb_temp.Visible = True
            '   Hoe lang vertragen voor visual effect
            Dim vertraging As Integer = 10
            Dim rangehorizontal As Integer = 50

            ' Move
            MainFrm.pb_temp.BringToFront()
            Dim beginpositiehor As Long = MainFrm.pb_temp.Location.X
            Dim beginpositievert As Long = MainFrm.pb_temp.Location.Y
            Dim eindpositiehor As Long = Bestemming.Location.X
            Dim eindpositievert As Long = Bestemming.Location.Y

            Dim RangeX As Single
            Dim RangeY As Single
            Dim CurrentY As Single
            Dim snelheid As Long

            ' The path depends only on Y: equal Y moves horizontally, while any change in Y uses
            ' the sloped path below, even for a purely vertical move.
            If beginpositievert = eindpositievert Then
                ' Moevement is over the x-axis (Horizontally)
                '    Y-axis does not move
                If eindpositiehor > beginpositiehor Then
                    snelheid = 5
                Else
                    snelheid = -5
                End If
                ' LOOP FOR EVERY PIXEL
                '   rangeX= moevement in pixels horizontally
                RangeY = 1 ' Amount of pixels each increment Vertically
                CurrentY = beginpositievert ' This does NOT move, Vertical axis constant

                ' Horizontal frames move 5 pixels every 10 ms. Example: X from 100 to 213 draws
                ' 100, 105 … 210, and the next line snaps Left to 213.
                For RangeX = beginpositiehor To eindpositiehor Step snelheid * RangeY
                    MainFrm.pb_temp.Location = New System.Drawing.Point(RangeX, CurrentY)
                    Application.DoEvents()
                    System.Threading.Thread.Sleep(vertraging)
                    MainFrm.pb_temp.BringToFront()
                Next RangeX
                ' The loop can stop short of the target when the distance is not a multiple of 5,
                ' so Left is set exactly here.
                MainFrm.pb_temp.Left = Bestemming.Left
            Else
                ' Moevement is over the Y-axis (vertical)
                If eindpositievert > beginpositievert Then
                    snelheid = 10
                Else
                    snelheid = -10
                End If

                ' Bereken de richting en de snelheid in beide wisselende richtingen
                RangeY = (eindpositiehor - beginpositiehor) / Math.Abs(beginpositievert - eindpositievert)


                ' RangeY holds the X shift per pixel of Y. Example: (100,50) to (160,170) gives
                ' 60/120 = 0.5, so each 10-pixel Y step adds 5 to X.
                RangeX = beginpositiehor
                ' Each vertical frame waits 50 ms. In the example Y runs 50, 60 … 170 over 13
                ' frames while X reaches 165, since it is advanced before each draw.
                For CurrentY = beginpositievert To eindpositievert Step snelheid
                    RangeX += RangeY * Math.Abs(snelheid)
                    MainFrm.pb_temp.Location = New System.Drawing.Point(RangeX, CurrentY)
                    Application.DoEvents()
                    System.Threading.Thread.Sleep(rangehorizontal)
                    MainFrm.pb_temp.BringToFront()
                Next CurrentY
                ' Left and Top are snapped to the destination so the final frame is exact, however
                ' far the stepped path landed.
                MainFrm.pb_temp.Left = Bestemming.Left
                MainFrm.pb_temp.Top = Bestemming.Top
            End If
            MainFrm.pb_temp.BringToFront()
            Bestemming.BringToFront()
            ' pb_temp is hidden and returned to (0,0), so the next call starts from a hidden box.
            MainFrm.pb_temp.Visible = False
            MainFrm.pb_temp.Location = New System.Drawing.Point(0, 0)
            If (Debugrun) Then
                WriteLog("[MoveFromA2B] einde")
            End If
        Catch ex As Exception
            If (Debugrun) Then
                WriteLog("------ERROR DUMP------")
                WriteLog("[MoveFromA2B] Error")
                WriteLog(GetErrorLineNumber(ex))
                WriteLog(ex.Message)
                WriteLog(ex.StackTrace)
                WriteLog("----------------------")
            End If
            MsgBox("[MoveFromA2B] Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Returns the index of the first pawn of any colour whose current location has pb's name, or
    ''' -1 when none does.
    ''' </summary>
    Public Function GetPawnInx(pb As PictureBox) As Integer
        Dim InX As Integer = -1

        If (Debugrun) Then
            WriteLog("[GetPawnInx] pb= " & pb.Name)
        End If
        For i As Integer = 0 To Pawns.Length - 1
            If Pawns(i).MyCurrentLocation.Name = pb.Name Then
                InX = i
                Exit For
            End If
        Next
        GetPawnInx = InX
    End Function

    ''' <summary>
    ''' Runs MySQL and returns the first column of the first row as a string. It returns an empty
    ''' string when there are no rows, when the value is DBNull, or after any exception, which is
    ''' also shown in a message box.
    ''' </summary>
    Public Function Get_String(MySQL As String) As String
        Dim tmp As String

        Try
            ' The shared Connect is closed and reopened on every call, so any open reader or
            ' pending work on it ends here.
            Connect.Close()
            If Connect.State = ConnectionState.Closed Then
                Connect.Open()
            End If
            With Connect.CreateCommand
                .CommandText = MySQL

                Dim rdr As SQLite.SQLiteDataReader
                rdr = .ExecuteReader
                rdr.Read()
                ' Read has already run, so a missing row and a DBNull value both come back as an
                ' empty string.
                If rdr.HasRows Then
                    ' Found A Record
                    If Not IsDBNull(rdr.Item(0)) Then
                        tmp = CType(rdr.Item(0), String)
                    Else
                        tmp = ""
                    End If
                Else
                    tmp = ""
                End If

                rdr.Close()
                .Dispose()
            End With

        Catch ex As Exception
            MsgBox("[Get_String] error " & ex.Message,
                   MsgBoxStyle.Exclamation, "Garletec says:")
            tmp = ""
        End Try
        Get_String = tmp
    End Function

    Public Sub Info(tekst As String)
        MainFrm.txt_info.Text = tekst
    End Sub

    Public Sub Clear_Info()
        MainFrm.txt_info.Text = ""
    End Sub

    ''' <summary>
    ''' Appends Msg and a newline to DebugLogFile, creating LogDir first if it is missing. A write
    ''' failure appears as a message box instead of an exception.
    ''' </summary>
    Public Sub WriteLog(Msg As String)
        Try
            If Not System.IO.Directory.Exists(LogDir) Then
                System.IO.Directory.CreateDirectory(LogDir)
            End If
            ' The Using block closes the file after each message, so the log stays complete if the
            ' program stops.
            Using Writer = System.IO.File.AppendText(DebugLogFile)
                Writer.Write(Msg & vbNewLine)
                Writer.Flush()
            End Using
        Catch ex As Exception
            MsgBox("[WriteLog] error: " & ex.Message)
        End Try

    End Sub

    Public Sub LeegStatus()
        MainFrm.lbl_status.Items("status").Text = ""
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Shows Bericht in the status strip item keyed "status"; DoEvents makes it visible even while
    ''' a long loop is running.
    ''' </summary>
    Public Sub MeldStatus(Bericht As String)
        MainFrm.lbl_status.Items("status").Text = Bericht
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Writes to the status strip, not to the debug log file that WriteLog appends to.
    ''' </summary>
    Public Sub Log(Txt As String)
        MeldStatus(Txt)
    End Sub

    ''' <summary>
    ''' Frame 0 is where the exception was thrown. Without debug symbols GetFileLineNumber reports
    ''' 0.
    ''' </summary>
    Function GetErrorLineNumber(ByRef ex As Exception) As String
        Dim trace As StackTrace = New StackTrace(ex, True)
        GetErrorLineNumber = "Error at Line: " & trace.GetFrame(0).GetFileLineNumber().ToString
    End Function

    ''' <summary>
    ''' Inserting at index 0 keeps the newest message at the top of lst_log.
    ''' </summary>
    Sub Bericht(ByRef Txt As String, Optional ByRef Mode As Integer = 1)
        MainFrm.lst_log.Items.Insert(0, Txt)
    End Sub

End Module

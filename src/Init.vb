''' <summary>
''' Holds the shared game state for a two-player board game with eight pawns, blue at indices 0–3
''' and yellow at 4–7, and the routines that reset the board, start a game and list legal moves.
''' ResetBoard clears the board cells, redraws the stables and calls InitPawns to put every pawn
''' back in its stable. SetupNewGame builds on ResetBoard, gives the first turn to player 0 and
''' starts the spinner itself when that player is the computer. GetPossibleMoves reads the current
''' player's colour and MovenPlaces, queries the Destinations table for each unfinished pawn, and
''' fills PossibleMoves while setting CanMove and the destinations on the pawns. SetCellImage
''' redraws one cell from the number of pawns of each colour standing on it.
''' </summary>
Module Init
    ''' <summary>
    ''' One pawn; each location is the PictureBox it occupies, and Destination and Destination2 hold
    ''' up to two targets found by the last GetPossibleMoves call.
    ''' </summary>
    Public Structure PawnRecord
        Dim MyCurrentLocation As PictureBox
        Dim MyBaseLocation As PictureBox
        Dim MyFinishLocation As PictureBox
        Dim MyColor As String
        Dim CanMove As Boolean
        Dim Destination As PictureBox
        Dim Destination2 As PictureBox
        Dim Finished As Boolean
    End Structure
    ''' <summary>
    ''' One entry per player; myTypeOfPlayer is compared against HumanOpponent or ComputerOpponent
    ''' to decide who spins.
    ''' </summary>
    Public Structure PlayerSequenceRecord
        Dim myAlias As String
        Dim myTypeOfPlayer As String
        Dim myColor As String
        Dim XtraTurnAllowed As Boolean
    End Structure

    ''' <summary>
    ''' One candidate move for the current player; Bezetting is the number of pawns that would stand
    ''' on Destination after the move, and Profit is set to 0 when the move is listed.
    ''' </summary>
    Public Structure PossibleMovesRecord
        Dim Source As PictureBox
        Dim SourceDescription As String
        Dim Destination As PictureBox
        Dim DestinationDescription As String
        Dim MakesAKill As Boolean
        Dim Bezetting As Integer
        Dim NumberOfMoves As Integer
        Dim Profit As Integer
    End Structure
    Public Structure SimulatedMoveRecord
        Dim OriginalLocation As PictureBox
        Dim OriginalDestination As PictureBox
        Dim PawnInx As Integer
        Dim SimulateHit As Boolean
    End Structure
    Public Structure HitVictimsRecord
        Dim VictimLocation As PictureBox
        Dim VictimBase As PictureBox
        Dim VictimInx As Integer
    End Structure
    Public Const HumanOpponent As String = "Human Opponent"
    Public Const ComputerOpponent As String = "Computer Opponent"
    ''' <summary>
    ''' Indices 0–3 are blue and 4–7 yellow, as set in InitPawns; SetCellImage and GetPossibleMoves
    ''' scan all eight entries.
    ''' </summary>
    Public Pawns(7) As PawnRecord
    Public SimPawns(7) As PawnRecord
    ''' <summary>
    ''' Index into PlayerSequence, where 0 is the blue player and 1 the yellow one.
    ''' </summary>
    Public CurrentPlayer As Integer = 0
    Public PlayerSequence(1) As PlayerSequenceRecord
    Public GameStage As String = "Idle"
    ''' <summary>
    ''' Distance of the current spin; GetPossibleMoves uses it as the Score key in the Destinations
    ''' query.
    ''' </summary>
    Public MovenPlaces As Integer = 0
    ''' <summary>
    ''' Rebuilt by GetPossibleMoves and left as Nothing when the current colour has no legal move.
    ''' </summary>
    Public PossibleMoves() As PossibleMovesRecord
    Public SimulatedMove() As SimulatedMoveRecord
    Public MoveIndex As Integer = -1
    Public HitVictims() As Init.HitVictimsRecord = Nothing
    Public DebugLogFile As String = ""
    Public LogDir As String = ""
    Public MouseDownOnPB As PictureBox = Nothing
    Public MouseIsDown As Boolean = False
    Public CancelWasPressed As Boolean = False
    Public Debugrun As Boolean = False
    ''' <summary>
    ''' The relative data source resolves against the process working directory, so Nyout.db must be
    ''' found there.
    ''' </summary>
    Public Connect As New SQLite.SQLiteConnection("Data Source=Nyout.db;version=3;")
    Public ZetMetMuisToegestaan As Boolean = False
    Public BlueValue As Integer = 0
    Public YellowValue As Integer = 0
    Public DiceClickBeingProcessed As Boolean = False
    Public Waiting4Selection As Boolean = True
    Public Waiting4Dice As Boolean = False
    Public UserBreaksOffGame As Boolean = False
    Public PlayItAgainSam As Boolean = False
    '----------------------------------------------------------------------------------------------------------
    Public Sub SetCellImage(ByRef Bestemming As PictureBox, Optional Subtract As Integer = 0)
        ' Counts blue and yellow pawns whose current location has the same Name as Bestemming;
        ' Subtract lets a caller discount pawns that are about to leave the cell.
        Dim XX As Integer = 0
        Dim YY As Integer = 0
        For Each Pawn As PawnRecord In Pawns
            If Pawn.MyCurrentLocation.Name = Bestemming.Name Then
                Select Case Pawn.MyColor
                    Case "Blue"
                        XX = XX + 1
                    Case "Yellow"
                        YY = YY + 1
                End Select
            End If
        Next
        ' Subtract is taken from one colour only, yellow if any yellow pawn is present and blue
        ' otherwise; for example two yellow pawns with Subtract 1 give YY = 1 and the
        ' single-yellow image.
        If YY > 0 Then
            YY = YY - Subtract
        ElseIf XX > 0 Then
            XX = XX - Subtract
        End If
        If YY = 0 And XX = 0 Then
            Bestemming.Image = Nothing
            Exit Sub
        End If
        ' Yellow wins when both colours were counted, and any count outside 1 to 4 matches no case
        ' and leaves the current image in place.
        If YY > 0 Then
            Select Case YY
                Case 1
                    Bestemming.Image = graphics.pb_yellow.Image
                Case 2
                    Bestemming.Image = graphics.pb_yellow2.Image
                Case 3
                    Bestemming.Image = graphics.pb_yellow3.Image
                Case 4
                    Bestemming.Image = graphics.pb_yellow4.Image
            End Select
        Else
            Select Case XX
                Case 1
                    Bestemming.Image = graphics.pb_blue.Image
                Case 2
                    Bestemming.Image = graphics.pb_blue2.Image
                Case 3
                    Bestemming.Image = graphics.pb_blue3.Image
                Case 4
                    Bestemming.Image = graphics.pb_blue4.Image
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds PossibleMoves for the player in CurrentPlayer using MovenPlaces, and records on
    ''' each of that player's unfinished pawns whether it can move and where.
    ''' </summary>
    Public Sub GetPossibleMoves()
        Dim InBaseInx As Integer = 0
        Dim indx As Integer = 0
        Dim PawnInx As Integer = -1
        Dim Color As String = PlayerSequence(CurrentPlayer).myColor
        Dim Bestemming As PictureBox = Nothing
        Dim Bezetting As Integer = 0
        Dim LocationName As String = ""
        ' Starting from Nothing makes the first move found take index 0 through the first branch
        ' of the ReDim below.
        If PossibleMoves IsNot Nothing Then PossibleMoves = Nothing
        For InBaseInx = 0 To Pawns.Length - 1
            If Pawns(InBaseInx).MyColor = Color And Pawns(InBaseInx).Finished = False Then
                Pawns(InBaseInx).CanMove = False
                Pawns(InBaseInx).Destination = Nothing
                Pawns(InBaseInx).Destination2 = Nothing
                LocationName = Pawns(InBaseInx).MyCurrentLocation.Name
                ' The Options column holds comma-separated destination names for this position and
                ' score; quotes in the name are doubled so the SQL literal stays closed.
                Dim DestinationList() As String = Get_String("select Options from Destinations where Position = '" & LocationName.Replace("'", "''") & "' and Score=" & MovenPlaces).Split(CChar(","))
                For Each DestinationName As String In DestinationList
                    ' "nomove" ends this pawn's list, "finish" maps to cell c10, and any other
                    ' name is looked up as a form control.
                    Select Case DestinationName
                        Case "nomove"
                            Exit For
                        Case "finish"
                            Bestemming = MainFrm.c10
                        Case Else
                            Bestemming = TryCast(MainFrm.Controls(DestinationName), PictureBox)
                    End Select
                    ' The first move fills index 0 and every later move grows the array by one, so
                    ' indx is always the last filled slot; a pawn with two options followed by one
                    ' with a single option fills indices 0, 1 and 2.
                    If PossibleMoves Is Nothing Then
                        ReDim PossibleMoves(indx)
                    Else
                        indx = indx + 1
                        ReDim Preserve PossibleMoves(indx)
                    End If
                    Pawns(InBaseInx).CanMove = True
                    ' The first option goes to Destination and the second to Destination2; a third
                    ' option would overwrite Destination2.
                    If Pawns(InBaseInx).Destination Is Nothing Then
                        Pawns(InBaseInx).Destination = Bestemming
                    Else
                        Pawns(InBaseInx).Destination2 = Bestemming
                    End If
                    Bezetting = 0
                    ' A non-empty Tag marks an occupied cell. If it holds the same colour,
                    ' Bezetting is the pawns already there plus the mover, so two blue pawns
                    ' become 3. If it holds an opponent, the move is flagged as a kill with
                    ' Bezetting 1.
                    If Bestemming.Tag <> "" Then    ' Bestemming is bezet -> check color
                        PawnInx = GetPawnInx(Bestemming) ' Get Bezetter index
                        If Color = Pawns(PawnInx).MyColor Then  ' door eigen kleur bezet?
                            Bezetting = NumberOfHorsesOnCel(Bestemming, Color) + 1
                        Else                                    ' Bezet door tegenstander -> Set MakesAKill to true (1 = you can hit at most one opponent)
                            If Color <> Pawns(PawnInx).MyColor Then  ' door tegenstander bezet?
                                PossibleMoves(indx).MakesAKill = True
                                Bezetting = 1
                            End If
                        End If
                    End If
                    PossibleMoves(indx).Destination = Bestemming
                    PossibleMoves(indx).Source = Pawns(InBaseInx).MyCurrentLocation
                    PossibleMoves(indx).NumberOfMoves = MovenPlaces
                    PossibleMoves(indx).Bezetting = Bezetting ' Count bezetting
                    PossibleMoves(indx).Profit = 0
                Next
            End If
        Next
    End Sub
    ''' <summary>
    ''' ResetBoard runs first so a fresh board and pawn set exist before the flags are set;
    ''' Waiting4Dice is true and the spinner enabled before a computer player's spin is triggered
    ''' below.
    ''' </summary>
    Public Sub SetupNewGame()
        ResetBoard()
        GameStage = "Running"
        CurrentPlayer = 0
        PlayerSequence(0).XtraTurnAllowed = False
        PlayerSequence(1).XtraTurnAllowed = False
        MainFrm.pctCurrPlayer.Image = graphics.blue_horse.Image
        MainFrm.spinner.Enabled = True
        MainFrm.spinner.Image = graphics.spinner_enabled.Image
        Waiting4Dice = True
        Waiting4Selection = False
        MainFrm.StopGame.Enabled = True
        MainFrm.pb_stop.Enabled = True
        MainFrm.pb_stop.Image = graphics.pb_stop_enabled.Image
        UserBreaksOffGame = False
        MainFrm.pctCurrPlayer.Select()
        MainFrm.lst_log.Items.Clear()
        Bericht("Game on", 1)
        ' CurrentPlayer is reset above, so blue, player 0, takes the first spin.
        Select Case PlayerSequence(CurrentPlayer).myTypeOfPlayer
            Case HumanOpponent
                MainFrm.txt_info.Text = PlayerSequence(CurrentPlayer).myAlias & ", move the Spinner-Die."
                Bericht(PlayerSequence(CurrentPlayer).myAlias & ", move the Spinner-Die.", 1)
            Case ComputerOpponent
                MainFrm.txt_info.Text = ComputerOpponent & " " & PlayerSequence(CurrentPlayer).myAlias & " moves the Spinner-Die."
                Bericht(ComputerOpponent & " " & PlayerSequence(CurrentPlayer).myAlias & " moves the Spinner-Die.", 1)

                ' A computer first player has its spin started directly through the spinner click
                ' handler, without waiting for user input.
                MainFrm.spinner_Click(vbNull, Nothing)
        End Select

    End Sub
    ''' <summary>
    ''' Pawn i is linked to stable i+1 as both base and current location and to meadow i+1 as its
    ''' finish location.
    ''' </summary>
    Public Sub InitPawns()
        Dim PawnInx As Integer = 0
        ' Just do it !!!
        Pawns(0).MyBaseLocation = MainFrm.pb_stable1
        Pawns(1).MyBaseLocation = MainFrm.pb_stable2
        Pawns(2).MyBaseLocation = MainFrm.pb_stable3
        Pawns(3).MyBaseLocation = MainFrm.pb_stable4
        Pawns(4).MyBaseLocation = MainFrm.pb_stable5
        Pawns(5).MyBaseLocation = MainFrm.pb_stable6
        Pawns(6).MyBaseLocation = MainFrm.pb_stable7
        Pawns(7).MyBaseLocation = MainFrm.pb_stable8
        '-----Current locaties = basislocaties------------------
        Pawns(0).MyCurrentLocation = MainFrm.pb_stable1
        Pawns(1).MyCurrentLocation = MainFrm.pb_stable2
        Pawns(2).MyCurrentLocation = MainFrm.pb_stable3
        Pawns(3).MyCurrentLocation = MainFrm.pb_stable4
        Pawns(4).MyCurrentLocation = MainFrm.pb_stable5
        Pawns(5).MyCurrentLocation = MainFrm.pb_stable6
        Pawns(6).MyCurrentLocation = MainFrm.pb_stable7
        Pawns(7).MyCurrentLocation = MainFrm.pb_stable8
        ' Each pawn's meadow carries the same number as its stable, so pawn 0 goes from pb_stable1
        ' to pb_meadow1.
        Pawns(0).MyFinishLocation = MainFrm.pb_meadow1
        Pawns(1).MyFinishLocation = MainFrm.pb_meadow2
        Pawns(2).MyFinishLocation = MainFrm.pb_meadow3
        Pawns(3).MyFinishLocation = MainFrm.pb_meadow4
        Pawns(4).MyFinishLocation = MainFrm.pb_meadow5
        Pawns(5).MyFinishLocation = MainFrm.pb_meadow6
        Pawns(6).MyFinishLocation = MainFrm.pb_meadow7
        Pawns(7).MyFinishLocation = MainFrm.pb_meadow8

        For PawnInx = 0 To 3
            Pawns(PawnInx).MyColor = "Blue"
            Pawns(PawnInx).CanMove = True         ' Paard mag lopen.
            Pawns(PawnInx).Destination = Nothing  ' Bestemming is nog niet gevuld.
            Pawns(PawnInx).Finished = False       ' Paard staat niet op de weide.
        Next
        For PawnInx = 4 To 7
            Pawns(PawnInx).MyColor = "Yellow"
            Pawns(PawnInx).CanMove = True         ' Paard mag lopen.
            Pawns(PawnInx).Destination = Nothing  ' Bestemming is nog niet gevuld.
            Pawns(PawnInx).Finished = False       ' Paard staat niet op de weide.
        Next
    End Sub
    ''' <summary>
    ''' Both players start as human; player 0 is blue to match pawns 0–3, and each alias appears in
    ''' the turn prompts.
    ''' </summary>
    Public Sub InitPlayers()
        PlayerSequence(0).myAlias = "Blue Horse"
        PlayerSequence(0).myTypeOfPlayer = HumanOpponent
        PlayerSequence(0).myColor = "Blue"
        PlayerSequence(0).XtraTurnAllowed = False  ' Assume extra turn is not allowed.
        PlayerSequence(1).myAlias = "Yellow Horse"
        PlayerSequence(1).myTypeOfPlayer = HumanOpponent
        PlayerSequence(1).myColor = "Yellow"
        PlayerSequence(1).XtraTurnAllowed = False  ' Assume extra turn is not allowed.
    End Sub
    Public Sub ResetBoard()
        ' --------------------------------------------------------------------------
        ' Verwijder alle plaatjes en tags van de tafelvelden
        ' -> ALLE velden behalve de 8 weide-velden
        ' --------------------------------------------------------------------------
        For Each btn As PictureBox In MainFrm.Controls.OfType(Of PictureBox)()
            ' Every PictureBox whose name starts with "c", including the finish cell c10, loses
            ' its image and gets an empty Tag, which GetPossibleMoves reads as an empty cell.
            If Left(btn.Name, 1) = "c" Then
                btn.Image = Nothing
                btn.Tag = ""
            End If
        Next

        ' -----------------------------------------------------------------------
        ' Verwijder de pawn-image van alle 8 WEIDE-velden en stel tag in
        ' -----------------------------------------------------------------------
        MainFrm.pb_meadow1.Image = Nothing : MainFrm.pb_meadow1.Tag = "" : MainFrm.pb_stable1.Tag = "pb_stable1"
        MainFrm.pb_meadow2.Image = Nothing : MainFrm.pb_meadow2.Tag = "" : MainFrm.pb_stable2.Tag = "pb_stable2"
        MainFrm.pb_meadow3.Image = Nothing : MainFrm.pb_meadow3.Tag = "" : MainFrm.pb_stable3.Tag = "pb_stable3"
        MainFrm.pb_meadow4.Image = Nothing : MainFrm.pb_meadow4.Tag = "" : MainFrm.pb_stable4.Tag = "pb_stable4"
        MainFrm.pb_meadow5.Image = Nothing : MainFrm.pb_meadow5.Tag = "" : MainFrm.pb_stable5.Tag = "pb_stable5"
        MainFrm.pb_meadow6.Image = Nothing : MainFrm.pb_meadow6.Tag = "" : MainFrm.pb_stable6.Tag = "pb_stable6"
        MainFrm.pb_meadow7.Image = Nothing : MainFrm.pb_meadow7.Tag = "" : MainFrm.pb_stable7.Tag = "pb_stable7"
        MainFrm.pb_meadow8.Image = Nothing : MainFrm.pb_meadow8.Tag = "" : MainFrm.pb_stable8.Tag = "pb_stable8"
        ' -------------------------------------------------------------------
        ' Stel plaatjes van de STAL-velden (start positie van de 8 paarden)
        ' -------------------------------------------------------------------

        MainFrm.pb_stable1.Image = graphics.pb_blue.Image
        MainFrm.pb_stable2.Image = graphics.pb_blue.Image
        MainFrm.pb_stable3.Image = graphics.pb_blue.Image
        MainFrm.pb_stable4.Image = graphics.pb_blue.Image
        MainFrm.pb_stable5.Image = graphics.pb_yellow.Image
        MainFrm.pb_stable6.Image = graphics.pb_yellow.Image
        MainFrm.pb_stable7.Image = graphics.pb_yellow.Image
        MainFrm.pb_stable8.Image = graphics.pb_yellow.Image
        MainFrm.pctCurrPlayer.Image = graphics.grey_horse.Image
        ' InitPawns runs after the stable images are drawn, so every pawn's current location
        ' matches a stable showing one pawn.
        InitPawns()
        LeegStatus()
        MainFrm.Label1.Visible = True
        MainFrm.pb_crown.Visible = False
        PlayerSequence(0).XtraTurnAllowed = False  ' Assume extra turn is not allowed.
        PlayerSequence(1).XtraTurnAllowed = False  ' Assume extra turn is not allowed.
    End Sub

    ''' <summary>
    ''' Writes the text of a MouseMove handler to the log through WriteLog for each stable
    ''' PictureBox, in three lines per stable, which gives the declarations needed to wire up those
    ''' controls.
    ''' </summary>
    Public Sub GenerateVeldenDefinitie()
        For Each btn As PictureBox In Nyout.MainFrm.Controls.OfType(Of PictureBox)()
            If Left(btn.Name, 9) = "pb_stable" Then
                WriteLog("Private sub " & btn.Name & "_MouseMove(sender As Object, e As MouseEventArgs) Handles " & btn.Name & ".MouseMove")
                WriteLog("DoBoardMouseMove(sender, e)")
                WriteLog("End Sub" & vbCrLf & vbCrLf)
            End If
        Next
    End Sub

End Module

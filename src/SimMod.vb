Module SimMod
    Public Sub AnalyseBlueMoves()
        Dim MyPawn As Integer = 0
        ' SimPawns gets the same length and indices as Pawns. PawnInx, VictimInx and the error
        ' restore in ReverseASimulation all rely on that.
        ReDim SimPawns(Pawns.Length - 1)

        'Haal huidige situatie op van het bord....(maak een kopie van de Pawns)
        For MyPawn = 0 To Pawns.Length - 1
            SimPawns(MyPawn) = Pawns(MyPawn)
        Next

        If Not PossibleMoves Is Nothing Then
            'Eerst voor alle aanwezige Possiblemoves de pro/con waarde berekenen
            'dit is immers een voorwaarde vooreen goede sort.
            For MyMove As Integer = 0 To PossibleMoves.Length - 1
                'simulate the move if a hit occurs, then also count that piece satus as hit....
                If PossibleMoves(MyMove).MakesAKill Then
                    SimulateAMove(PossibleMoves(MyMove).Source, PossibleMoves(MyMove).Destination, PossibleMoves(MyMove).Destination)
                Else
                    SimulateAMove(PossibleMoves(MyMove).Source, PossibleMoves(MyMove).Destination)
                End If

                GetSimBoardvalues()
                ' Positive means the board favours Blue after this move.
                PossibleMoves(MyMove).Profit = BlueValue - YellowValue
                'bord weer terug in de oude waarde
                ReverseASimulation()
            Next

            'alle mogelijke zetten op waarde sorteren v. b. Profit
            Dim ReCompareStep As Long = PossibleMoves.Length - 1
            Dim MySwapped As Integer
            Dim TempMyPosMove As PossibleMovesRecord
            Dim item2 As Long
            Do
                ' Comb sort with shrink factor 1.3, and Int rounds down. With 10 moves the gap
                ' goes 9, 6, 4, 3, 2, 1.
                ReCompareStep = Int(ReCompareStep / 1.3) ' its the Shrink factor....
                ' Gap 1 makes the last passes a plain bubble sort. With zero moves the gap starts
                ' at -1 and is raised to 1. The For loop then has no iterations and the Do ends at
                ' once.
                If ReCompareStep < 1 Then ReCompareStep = 1

                MySwapped = 0
                For i As Integer = 0 To CInt(PossibleMoves.Length - 1 - ReCompareStep)
                    item2 = i + ReCompareStep

                    ' Swaps when the left entry is lower, so the list ends highest Profit first.
                    ' Moves with equal Profit may change order.
                    If PossibleMoves(i).Profit < PossibleMoves(CInt(item2)).Profit Then
                        'swap them...
                        TempMyPosMove = PossibleMoves(i)
                        PossibleMoves(i) = PossibleMoves(CInt(item2))
                        PossibleMoves(CInt(item2)) = TempMyPosMove
                        MySwapped = MySwapped + 1
                    End If
                Next
            Loop Until MySwapped = 0 And ReCompareStep = 1
        End If
    End Sub
    Public Sub AnalyseYellowMoves()
        Dim MyPawn As Integer = 0
        ReDim SimPawns(Pawns.Length - 1)

        'Haal huidige situatie op van het bord....(maak een kopie van de Pawns)
        For MyPawn = 0 To Pawns.Length - 1
            SimPawns(MyPawn) = Pawns(MyPawn)
        Next


        If Not PossibleMoves Is Nothing Then
            'Eerst voor alle aanwezige Possiblemoves de pro/con waarde berekenen
            'dit is immers een voorwaarde vooreen goede sort.
            For MyMove As Integer = 0 To PossibleMoves.Length - 1
                'simulate the move if a hit occurs, then also count that piece satus as hit....
                If PossibleMoves(MyMove).MakesAKill Then
                    SimulateAMove(PossibleMoves(MyMove).Source, PossibleMoves(MyMove).Destination, PossibleMoves(MyMove).Destination)
                Else
                    SimulateAMove(PossibleMoves(MyMove).Source, PossibleMoves(MyMove).Destination)
                End If
                GetSimBoardvalues()
                'hier is het dus Yelloww MINUS BlueValue, omdat Yellow de initiator is.....
                PossibleMoves(MyMove).Profit = YellowValue - BlueValue
                'bord weer terug in de oude waarde
                ReverseASimulation()
            Next

            'alle mogelijke zetten op waarde sorteren v. b. Profit
            Dim ReCompareStep As Long = PossibleMoves.Length - 1
            Dim MySwapped As Integer
            Dim TempMyPosMove As PossibleMovesRecord
            Dim item2 As Long
            Do
                ReCompareStep = Int(ReCompareStep / 1.3) ' its the Shrink factor....
                If ReCompareStep < 1 Then ReCompareStep = 1

                MySwapped = 0
                For i As Integer = 0 To CInt(PossibleMoves.Length - 1 - ReCompareStep)
                    item2 = i + ReCompareStep

                    If PossibleMoves(i).Profit < PossibleMoves(CInt(item2)).Profit Then
                        'swap them...
                        TempMyPosMove = PossibleMoves(i)
                        PossibleMoves(i) = PossibleMoves(CInt(item2))
                        PossibleMoves(CInt(item2)) = TempMyPosMove
                        MySwapped = MySwapped + 1
                    End If
                Next
            Loop Until MySwapped = 0 And ReCompareStep = 1
        End If
    End Sub
    Public Sub GetSimBoardvalues()
        Dim MyValue As Integer = 0
        Dim MyFieldValue As Integer = 0
        Dim MyFinishVal As Integer = 500
        BlueValue = 0
        YellowValue = 0

        'Voor alle Pawns blauw en geel , waarde optellen
        For MyPawn As Integer = 0 To SimPawns.Length - 1
            ' InStr returns 0 when "stable" is not in the name. Only pawns that are not finished
            ' and not in a stable get a field value here; the others add nothing.
            MyValue = 0
            If Not SimPawns(MyPawn).Finished And InStr(SimPawns(MyPawn).MyCurrentLocation.Name, "stable") = 0 Then
                ' Every pawn on a cell counts the whole stack. Two pawns on c5 each add 50 * 2, so
                ' 200 in total.
                MyValue = CountHorsesOnSimCell(SimPawns(MyPawn).MyCurrentLocation)
                Select Case SimPawns(MyPawn).MyCurrentLocation.Name
                    Case "cl1"
                        ' Finish cells get 500 on top of the step value, e.g. cl1 = 18 * 10 + 500
                        ' = 680 and cmidden = 691.
                        MyFieldValue = (18 * 10) + MyFinishVal
                    Case "cl2"
                        MyFieldValue = (19 * 10) + MyFinishVal
                    Case "cmidden"
                        MyFieldValue = (19 * 10) + MyFinishVal + 1
                    Case "co1"
                        MyFieldValue = (18 * 10) + MyFinishVal
                    Case "co2"
                        MyFieldValue = (19 * 10) + MyFinishVal
                    Case "cr1"
                        MyFieldValue = (17 * 10) + MyFinishVal
                    Case "cr2"
                        MyFieldValue = (18 * 10) + MyFinishVal
                    Case "cb1"
                        MyFieldValue = (19 * 10) + MyFinishVal + 3
                    Case "cb2"
                        MyFieldValue = (19 * 10) + MyFinishVal + 2
                    Case "c10"
                        MyFieldValue = 1000000
                    Case Else
                        ' Other names must be "c" plus digits, e.g. "c7" gives 70. A name that is
                        ' not a number makes CInt throw.
                        MyFieldValue = CInt(SimPawns(MyPawn).MyCurrentLocation.Name.Replace("c", "")) * 10
                End Select
            End If

            'De Pawn's van beide kleuren optellen bij de BlueValue/YellowValue
            Select Case SimPawns(MyPawn).MyColor
                Case "Blue"
                    BlueValue = BlueValue + (MyFieldValue * MyValue)
                Case "Yellow"
                    YellowValue = YellowValue + (MyFieldValue * MyValue)
            End Select
        Next
    End Sub
    Public Function CountHorsesOnCell(ByVal Pb As PictureBox) As Integer
        Dim MyVal As Integer = 0

        For Each item In Pawns
            ' Cells are matched by Name, not by object reference.
            If item.MyCurrentLocation.Name = Pb.Name Then MyVal = MyVal + 1
        Next
        Return MyVal
    End Function
    Public Function CountHorsesOnSimCell(ByVal Pb As PictureBox) As Integer
        Dim MyVal As Integer = 0

        For Each item In SimPawns
            If item.MyCurrentLocation.Name = Pb.Name Then MyVal = MyVal + 1
        Next
        Return MyVal
    End Function
    Public Sub SimulateAMove(ByVal Van As PictureBox, ByVal Naar As PictureBox, Optional HitField As PictureBox = Nothing)
        Try
            Dim MyVZ As Integer = 0

            ReDim SimulatedMove(0)

            'enable  HitVictimes reset
            If Not HitVictims Is Nothing Then HitVictims = Nothing

            'Get move details...
            SimulatedMove(0).OriginalLocation = Van 'moet blijven staan omdat anders naar basis pion verplaatst zou worden! 
            SimulatedMove(0).OriginalDestination = Naar

            ' The mover is the first pawn found on Van. If none is found, this loop does not set
            ' PawnInx.
            For i As Integer = 0 To SimPawns.Length - 1
                If SimPawns(i).MyCurrentLocation.Name = Van.Name Then
                    SimulatedMove(0).PawnInx = i
                    Exit For
                End If
            Next

            ' Victims are looked up before the mover is placed. Otherwise the mover, standing on
            ' the destination, could be found as its own victim.
            If Not HitField Is Nothing Then
                SimulatedMove(0).SimulateHit = True

                For i As Integer = 0 To SimPawns.Length - 1
                    If SimPawns(i).MyCurrentLocation.Name = HitField.Name Then

                        If HitVictims Is Nothing Then
                            'ReDim of ReDim Preserve....
                            ReDim HitVictims(MyVZ)
                        Else
                            MyVZ = MyVZ + 1
                            ReDim Preserve HitVictims(MyVZ)
                        End If

                        HitVictims(MyVZ).VictimBase = SimPawns(i).MyBaseLocation
                        HitVictims(MyVZ).VictimLocation = HitField
                        HitVictims(MyVZ).VictimInx = i

                        SimPawns(i).MyCurrentLocation = SimPawns(i).MyBaseLocation
                        ' Exit For stops after the first pawn on HitField, so at most one victim
                        ' is sent back to its base.
                        Exit For
                    End If
                Next
            Else
                SimulatedMove(0).SimulateHit = False
            End If

            SimPawns(SimulatedMove(0).PawnInx).MyCurrentLocation = SimulatedMove(0).OriginalDestination
            ' DoEvents handles pending window messages during the analysis loop.
            Application.DoEvents()
        Catch ex As Exception
            If Debugrun Then WriteLog("------ERROR DUMP------")
            If Debugrun Then WriteLog("[SimulateAMove] Error")
            If Debugrun Then WriteLog(GetErrorLineNumber(ex))
            If Debugrun Then WriteLog(ex.Message)
            If Debugrun Then WriteLog(ex.StackTrace)
            If Debugrun Then WriteLog("----------------------")
            ' The message box is always shown; the log lines are written only when Debugrun is
            ' set.
            MsgBox("[SimulateAMove] Error: " & ex.Message)
        End Try
    End Sub
    Public Sub ReverseASimulation()
        Try
            If SimulatedMove(0).OriginalLocation Is Nothing Then
                MsgBox("Nothing to reverse")
            Else
                ' The mover goes back first. Victims are then returned to the hit field, which is
                ' where the mover just stood.
                SimPawns(SimulatedMove(0).PawnInx).MyCurrentLocation = SimulatedMove(0).OriginalLocation


                If SimulatedMove(0).SimulateHit Then
                    'Toegevoegd issue213 , when a simulation resulted in a hit, the original location is not restored.
                    For Each element In HitVictims
                        SimPawns(element.VictimInx).MyCurrentLocation = element.VictimLocation
                    Next
                End If
            End If
        Catch ex As Exception
            If Debugrun Then WriteLog("------ERROR DUMP------")
            If Debugrun Then WriteLog("[ReverseASimulation] Error")
            If Debugrun Then WriteLog(GetErrorLineNumber(ex))
            If Debugrun Then WriteLog(ex.Message)
            If Debugrun Then WriteLog(ex.StackTrace)
            If Debugrun Then WriteLog("----------------------")
            'With an error, just restore from the main Pawns
            For MyPawn As Integer = 0 To Pawns.Length - 1
                ' The fallback copies the whole real board back into SimPawns and drops any
                ' partial undo.
                SimPawns(MyPawn) = Pawns(MyPawn)
            Next
        End Try
    End Sub
End Module

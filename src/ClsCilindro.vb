Public Class ClsCilindro
    ''' <summary>
    ''' Written into column 0 of every row this class adds and used in its row filters, so cylinder
    ''' rows stay apart from other types that share the same DsCalcoli tables.
    ''' </summary>
    Private _CodiceTipo As String = "CI"
    ''' <summary>
    ''' Sentinel for no result: eigenvalue searches return it on failure, arrays are pre-filled with
    ''' it, and the consumers stop at the first value less than or equal to it.
    ''' </summary>
    Private Const NessunaSoluzione As Single = ValoreErratoP

    ' Punti per il diagramma
    Friend PuntiBaseX() As Integer = {0, 4, 30, 150, 350}
    Friend PuntiAsseX() As Single = {0, 0.1, 1, 2, 3, 4, 6, 8, 10, 14, 18, 22, 26, 30, 50, 70, 100, 120, 140, 150, 250, 350}
    Friend PuntiAsseY() As Single = {0.001, 0.002, 0.003, 0.004, 0.005, 0.007, 0.01, 0.02, 0.03, 0.04, 0.05, 0.07, 0.1, 0.2, 0.3, 0.4, 0.5, 0.7, 1}

    ''' <summary>
    ''' Values of 1/Bi for the diagram, one PuntiDiagramma row each; TrovaPuntiDiagramma turns the
    ''' entry 0 into Bi = 10000 instead of dividing by zero.
    ''' </summary>
    Friend InversoBiot() As Single = {0, 0.1, 0.2, 0.3, 0.4, 0.5, 0.6, 0.8, 1, 1.2, 1.4, 1.6, 1.8, _
                                        2, 2.5, 3, 3.5, 4, 5, 6, 7, 8, 9, 10, 12, 14, 16, _
                                        18, 20, 25, 30, 35, 40, 45, 50, 60, 70, 80, 90, 100}

    ''' <summary>
    ''' An upper bound of 20 gives 21 entries; entries Indice and Indice + 1 bound the search for
    ''' eigenvalue Indice in TrovaValoreDeltan, so only indices 0 to 19 can be searched.
    ''' </summary>
    Friend MX_in(20) As Double
    Friend TabellaDelta As Data.DataTable

    ''' <summary>
    ''' Fills MX_in once per instance; every eigenvalue search depends on it, so no other member
    ''' gives valid results before the constructor has run.
    ''' </summary>
    Public Sub New()
        MX_in(0) = 0     '0
        Dim Int As Integer
        ' MX_in.Count is 21, so entries 1 to 20 are computed and entry 0 stays 0.
        For Int = 1 To MX_in.Count - 1
            Dim Xm As Double = MX_in(Int - 1) 'inizializzo una volta per Precedente
            ' Each search starts from the entry found just before, with tolerance 1e-11, so every
            ' entry depends on the previous one, and an error early in the chain shifts all later
            ' brackets.
            Dim Risultato As Double = TrovaZero_Bessel(1, Xm, 0.00000000001)

            MX_in(Int) = Risultato
        Next
    End Sub

    ''' <summary>
    ''' Trova_A reads the 'CI' rows of Delta_n, so TrovaDelta or TrovaMatriceDeltan must have run
    ''' first; TrovaValori_Bessel does not depend on them.
    ''' </summary>
    Friend Sub CalcolaValorimatrici()
        Trova_A()
        ' The step is Math.Round(20 / 21, 1) = 1.0, so J0 to J5 are tabulated at x = 0, 1, ...,
        ' 20, which gives 21 rows.
        TrovaValori_Bessel(20, 21)

    End Sub

    Friend Sub CalcolaValoriTotali()
        ' Needs only the MX_in brackets, not the Delta_n table, because TrovaTeta solves its own
        ' eigenvalues on each call.
        TrovaPuntiDiagramma()
    End Sub

    ''' <summary>
    ''' Writes one Delta_n row per Biot, from Biot_min up to Biot_max, with up to NumeroDelta
    ''' eigenvalues in columns 2 onward; the step grows with Biot. A NumeroDelta above 20 indexes
    ''' past MX_in, and the resulting exception is caught, reported and ends that row.
    ''' </summary>
    Friend Sub TrovaDelta(ByVal Biot_min As Single, ByVal Biot_max As Single, ByVal NumeroDelta As Integer)
        Dim Biot As Single = Biot_min ' se è zero non va

        While True
            Dim Riga As Data.DataRow
            Dim Delta_n As Single
            Dim Int As Integer = 0

            Dim Max As Single = NumeroDelta

            Riga = DsCalcoli.Delta_n.NewDelta_nRow

            Riga(0) = _CodiceTipo
            Riga(1) = Biot

            Do
                Try
                    ' Eigenvalue number Int is searched between MX_in(Int) and MX_in(Int + 1); a
                    ' sentinel result means no root there and leaves the remaining columns DBNull.
                    Delta_n = CSng(TrovaValoreDeltan(Biot, Int))
                    If Delta_n <= NessunaSoluzione Then
                        Exit Do


                    Else
                        ' Rounded to 6 decimals and stored in column Int + 2, so eigenvalue 0 goes
                        ' in column 2.
                        Dim NoMila As Single = CSng(Math.Round(Delta_n, 6))

                        Riga(Int + 2) = NoMila
                    End If

                Catch ex As Exception
                    ShowError()
                    Exit Do
                End Try

                Int += 1
                If Int >= Max Then
                    Exit Do
                End If

            Loop
            ' The row is added even when no eigenvalue was found, so it may hold only the type
            ' code and Biot.
            DsCalcoli.Delta_n.Rows.Add(Riga)

            ' Exact equality works because the clamp below sets Biot to Biot_max once a step would
            ' pass it, so the walk ends with a row at Biot_max unless the above-199 case stops it
            ' first.
            If Biot = Biot_max Then
                Exit While
            End If
            ' Cases are tested in order and the first match wins, so a value on a shared bound
            ' takes the smaller step: 9 matches 0.9 To 9 and becomes 9.1. Likewise 0.5 becomes
            ' 0.51 and 60 becomes 62.
            Select Case Biot
                Case 0 To 0.009
                    ' Rounding to the step's decimals after each addition keeps the Single values
                    ' on the grid, e.g. 0.0012 rather than an accumulated 0.00120001.
                    Biot = CSng(Math.Round(Biot + 0.0001, 4))

                Case 0.009 To 0.09
                    Biot = CSng(Math.Round(Biot + 0.001, 3))

                Case 0.09 To 0.9
                    Biot = CSng(Math.Round(Biot + 0.01, 2))

                Case 0.9 To 9
                    Biot = CSng(Math.Round(Biot + 0.1, 1))

                Case 9 To 49
                    Biot = CSng(Math.Round(Biot + 1, 0))

                Case 49 To 199
                    Biot = CSng(Math.Round(Biot + 2, 0))

                ' A Biot above 199 ends the walk even when Biot_max is larger.
                Case Is > 199

                    Exit While
            End Select

            ' The overshoot is pulled back to Biot_max, so the final row lands exactly on it and
            ' the equality test above ends the loop.
            If Biot > Biot_max Then
                Biot = Biot_max
            End If

        End While

    End Sub
    ''' <summary>
    ''' Builds one Coef_A row per 'CI' Delta_n row, with 2·J1(δ)/(δ·(J0(δ)² + J1(δ)²)) for each eigenvalue
    ''' in columns 2 to 16. Biot is rounded to 2 decimals below 1 and to 1 decimal otherwise.
    ''' </summary>
    Private Sub Trova_A()
        Dim Biot As Single
        Dim ConteggioDecimali As Integer
        ' The pattern has no wildcard, so 'like' works as an equality test on the type code.
        For Each Riga As Data.DataRow In DsCalcoli.Delta_n.Select("CodiceTipo like '" & _CodiceTipo & "'")
            Biot = CSng(Riga("Biot"))

            ConteggioDecimali = 1
            If Biot < 1 Then
                ConteggioDecimali = 2
            End If

            Dim RigaA As Data.DataRow
            RigaA = DsCalcoli.Coef_A.NewCoef_ARow
            RigaA(0) = _CodiceTipo
            RigaA(1) = Math.Round(Biot, ConteggioDecimali)
            Dim Int As Integer = 2

            Do
                ' Columns after the last eigenvalue found are DBNull, which ends this row early.
                If IsDBNull(Riga(Int)) Then
                    Exit Do
                End If
                Dim Risultato As Single = 0
                Dim Detlta_n As Single = CSng(Riga(Int))
                ' A stored sentinel leaves the whole For Each, so this Coef_A row is not added and
                ' the later Delta_n rows get no row.
                If Detlta_n <= NessunaSoluzione Then
                    Exit For
                End If


                ' δ here is the value stored in Delta_n, already rounded to 6 or 5 decimals by the
                ' routine that wrote it.
                Risultato = CSng(2 / Detlta_n * Bessel(1, Detlta_n) / (Bessel(0, Detlta_n) ^ 2 + Bessel(1, Detlta_n) ^ 2))
                RigaA(Int) = Risultato

                Int += 1

                If Int > 16 Then
                    Exit Do
                End If
            Loop
            DsCalcoli.Coef_A.Rows.Add(RigaA)
        Next
    End Sub

    ''' <summary>
    ''' For each 1/Bi in InversoBiot, adds one PuntiDiagramma row with θ at Fo = 4, 30 and 150 in
    ''' F1, F2 and F3, then completes the 'CI' rows with their starting point and the point where θ
    ''' falls to 0.001. Each TrovaTeta call with Fo above 0 solves its eigenvalues again.
    ''' </summary>
    Private Sub TrovaPuntiDiagramma()
        For Each InverisoBiot As Single In InversoBiot
            Dim Riga As Data.DataRow
            Riga = DsCalcoli.PuntiDiagramma.NewRow()

            ' 1/Bi = 0 is represented by Bi = 10000; otherwise, for example, 0.1 gives Bi = 10.
            Dim StessoBiot As Single = 10000
            If InverisoBiot > 0 Then
                StessoBiot = 1 / InverisoBiot

            End If

            Riga("CodiceTipo") = _CodiceTipo
            Riga("InvBiot") = InverisoBiot
            Riga("Biot") = StessoBiot
            Riga("Foin") = 0 'Mettere
            ' TetaIn starts at 1 and is replaced by TrovaPuntiIniziali.
            Riga("TetaIn") = 1

            For Each Punto As Integer In PuntiBaseX
                Dim PuntoX As Single = CSng(Punto)
                Dim RisX As Single = TrovaTeta(StessoBiot, PuntoX)

                ' Values not above 0.001, the same threshold TrovaPuntiIntersezioneAsseX searches
                ' for, leave the F column DBNull; which columns stay null decides where that
                ' search starts.
                If RisX > 0.001 Then
                    ' Only 4, 30 and 150 have a column; the 0 and 350 entries of PuntiBaseX are
                    ' evaluated but not stored.
                    Select Case PuntoX
                        Case 4
                            Riga("F1") = RisX
                        Case 30
                            Riga("F2") = RisX
                        Case 150
                            Riga("F3") = RisX

                    End Select

                End If

            Next
            DsCalcoli.PuntiDiagramma.Rows.Add(Riga)
            MsgBarra(InverisoBiot.ToString, 1, FrmDiagramma_Pelviza)


        Next
        ' Both follow-ups select the 'CI' rows just added, so they must run after the loop.
        TrovaPuntiIniziali()
        TrovaPuntiIntersezioneAsseX()
    End Sub

    Friend Sub TrovaPuntiIniziali()

        Dim Prova As Single = Rnd(2)
        For Each Rgo As Object In DsCalcoli.PuntiDiagramma.Select("CodiceTipo ='" & _CodiceTipo & "'")
            Dim InvBiot As Single = Rgo.Item("InvBiot")
            Dim Biot As Single = Rgo.Item("Biot")

            ' Every row gets FoIn = 0.1 except the 1/Bi = 0 row, which gets 0 and so θ = 1 from
            ' TrovaTeta's Fo = 0 shortcut.
            Dim FoIn As Single = 0.1
            If InvBiot = 0 Then
                FoIn = 0
            End If

            If FoIn > 0.4 Then
                FoIn -= 0.4
            End If
            ' Rounded to 4 decimals, like the θ values of the end points.
            Dim TiIn As Single = CSng(Math.Round(TrovaTeta(Biot, FoIn), 4))
            Rgo.Item("FoIn") = FoIn
            Rgo.Item("TetaIn") = TiIn


            MsgBarra(Biot.ToString, 1, FrmDiagramma_Pelviza)

        Next
    End Sub

    ''' <summary>
    ''' For each 'CI' diagram row, searches for the Fo at which the rounded centre θ equals 0.001
    ''' and stores it in FoFin and TetaFin; a row where the search fails keeps those columns unset.
    ''' </summary>
    Friend Sub TrovaPuntiIntersezioneAsseX()
        Dim Biot As Single
        Dim TetaA As Single
        Dim Fo2 As Single
        Dim Delta As Single
        Dim TetaMin As Single = 0.001
        Dim Riga As Data.DataRow
        Dim InvBiot As Single

        For Each Riga In DsCalcoli.PuntiDiagramma.Select("CodiceTipo ='" & _CodiceTipo & "'")
            InvBiot = CSng(Riga("InvBiot"))

            Biot = CSng(Riga("Biot"))

            Delta = NessunaSoluzione
            Fo2 = NessunaSoluzione
            Dim Fo1 As Single = 0

            ' The search starts at the last base point whose θ was above 0.001. Example: F1 null
            ' gives start 0.4, step 0.4 and limit 4 + 0.4 = 4.4; all three set gives start 150,
            ' step 100 and limit 350 + 100 = 450.
            If Riga.IsNull("F1") Then
                Fo2 = 0.4
                Delta = 0.4

                Fo1 = 4
            ElseIf Riga.IsNull("F2") Then
                Fo2 = 4
                Delta = 4

                Fo1 = 30
            ElseIf Riga.IsNull("F3") Then
                Fo2 = 30
                Delta = 30
                Fo1 = 150
            Else
                Fo2 = 150
                Delta = 100

                Fo1 = 350
            End If

            Fo1 += Delta

            Dim Conteggio1 As Integer = 0
            ' Steps forward by Delta while θ stays above TetaMin; after an undershoot it steps
            ' back and halves the step, closing in on the crossing.
            Do
                TetaA = CSng(Math.Round(TrovaTeta(Biot, Fo2), 4))
                ' A negative θ, such as a sentinel from TrovaTeta, ends the search with nothing
                ' stored.
                If TetaA < 0 Then
                    Exit Do
                End If
                ' Since TetaA is rounded to 4 decimals, this holds only when it rounds to exactly
                ' 0.0010.
                If Math.Abs(TetaA - TetaMin) < 0.0000001 Then
                    Riga("FoFin") = Fo2
                    Riga("TetaFin") = TetaA
                    Exit Do

                ElseIf TetaA < TetaMin Then
                    ' Combined with the forward step below, the net move is back by half the old
                    ' step. Example: Fo2 = 8, Delta = 4 and θ too low give Fo2 = 4 and Delta = 2,
                    ' then Fo2 = 6.
                    Fo2 -= Delta
                    Delta /= 2
                End If
                Fo2 += Delta

                ' Going past Fo1, or more than 30 iterations, without a match leaves FoFin and
                ' TetaFin unset for this row.
                If Fo2 > Fo1 Then
                    Exit Do
                End If
                Conteggio1 += 1
                If Conteggio1 > 30 Then
                    Exit Do
                End If

            Loop

            MsgBarra(Biot.ToString, 1, FrmDiagramma_Pelviza)
        Next


    End Sub
    ''' <summary>
    ''' Finds eigenvalue Indice for Biot, the root of J0(x)/J1(x) = x/Biot, between MX_in(Indice)
    ''' and MX_in(Indice + 1). It bisects until the bracket is under 5e-6 wide, then intersects
    ''' straight lines fitted to both ratios at the bracket ends. No return type is declared, so the
    ''' function returns a Double or the Single sentinel, and callers convert with CSng or CDbl.
    ''' </summary>
    Friend Function TrovaValoreDeltan(ByVal Biot As Single, ByVal Indice As Integer)
        Dim Prec As Single

        Prec = MX_in(Indice)
        Dim Succ As Single = MX_in(Indice + 1)
        Dim EstremoInf As Single
        ' The 1e-5 offset keeps the search off the left end; for Indice 0 that end is 0, where J1
        ' is 0 and J0/J1 would divide by zero.
        EstremoInf = Prec + 0.00001



        Dim Increm As Integer = 0
        While Succ - EstremoInf > 0.000005
            Dim DeltaA As Double = (Succ + EstremoInf) / 2
            Dim RapporJx As Single = NessunaSoluzione
            Dim RapporJx1 As Single = NessunaSoluzione
            Try
                TrovaRapportoJ(Biot, CSng(DeltaA), RapporJx, RapporJx1)
            Catch ex As Exception
                Return NessunaSoluzione
            End Try

            ' Ratios that agree within 1e-5 end the search at the midpoint, which is returned as a
            ' Double without the line fit.
            If Math.Abs(RapporJx - RapporJx1) < 0.00001 Then
                Return DeltaA
            ElseIf RapporJx1 < RapporJx Then
                EstremoInf = CSng(DeltaA)
            Else
                Succ = CSng(DeltaA)

            End If

            Increm += 1
            If Increm >= 1000 Then
                Return NessunaSoluzione
            End If

        End While
        ' After narrowing, each ratio is treated as a straight line across the final bracket:
        ' Pendenza and Intesezione for J0/J1, and PendenzaA and IntesezioneA for x/Biot.
        Dim ProSinistra As Double = NessunaSoluzione
        Dim ProDestra As Double = NessunaSoluzione

        TrovaRapportoJ(Biot, EstremoInf, ProSinistra, ProDestra)

        Dim ProSx As Double = NessunaSoluzione
        Dim ProDx As Double = NessunaSoluzione
        TrovaRapportoJ(Biot, Succ, ProSx, ProDx)
        Dim Pendenza As Double = (ProSx - ProSinistra) / (Succ - EstremoInf)
        Dim Intesezione As Double = ProSx - Pendenza * Succ

        Dim PendenzaA As Double = (ProDx - ProDestra) / (Succ - EstremoInf)
        Dim IntesezioneA As Double = ProDx - PendenzaA * Succ


        ' The lines meet where Pendenza·x + Intesezione = PendenzaA·x + IntesezioneA, which gives
        ' x = (IntesezioneA - Intesezione) / (Pendenza - PendenzaA).
        Return (IntesezioneA - Intesezione) / (Pendenza - PendenzaA)


    End Function

    ''' <summary>
    ''' Same walk as TrovaDelta but with larger steps, Biot stored rounded to 2 decimals below 1 and
    ''' to 1 decimal otherwise, eigenvalues rounded to 5 decimals, and progress shown on FrmTabelle
    ''' before each eigenvalue.
    ''' </summary>
    Friend Sub TrovaMatriceDeltan(ByVal Biot_min As Single, ByVal Biot_max As Single, ByVal NumeroDelta As Integer)

        Dim Biot As Single = Biot_min ' se è zero non va

        While True

            Dim Delta_n As Single
            Dim Int As Integer = 0
            Dim Max As Single = NumeroDelta

            Dim RigaD As Data.DataRow = DsCalcoli.Delta_n.NewDelta_nRow
            Dim ConteggioDecimali As Integer = 1 ' 1
            If Biot < 1 Then ConteggioDecimali = 2

            RigaD(0) = _CodiceTipo
            ' TrovaMDelta_n matches Biot exactly with Find, so a later query at a grid value such
            ' as 0.05 hits this stored row instead of being interpolated.
            RigaD(1) = Math.Round(Biot, ConteggioDecimali)
            Do
                Dim Messaggio As String = "Biot " & Biot.ToString & "  - delta   n" & Int.ToString
                MsgBarra(Messaggio, 0, FrmTabelle)
                Try
                    Delta_n = CSng(TrovaValoreDeltan(Biot, Int))
                    If Delta_n <= NessunaSoluzione Then
                        Exit Do

                    Else
                        RigaD(Int + 2) = Math.Round(Delta_n, 5)
                    End If

                Catch ex As Exception
                    ShowError()
                    Exit Do
                End Try

                Int += 1
                If Int >= Max Then
                    Exit Do
                End If

            Loop
            DsCalcoli.Delta_n.Rows.Add(RigaD)

            If Biot = Biot_max Then
                Exit While
            End If
            ' Examples: 0.05 becomes 0.06, 0.5 becomes 0.6, 5 becomes 6 and 19 becomes 29; 49
            ' matches the earlier 9 To 49 case and becomes 59.
            Select Case Biot
                Case 0 To 0.09
                    Biot = CSng(Math.Round(Biot + 0.01, 2))
                Case 0.09 To 0.9
                    Biot = CSng(Math.Round(Biot + 0.1, 1))
                Case 0.9 To 9
                    Biot = CSng(Math.Round(Biot + 1, 0))
                Case 9 To 49
                    Biot = CSng(Math.Round(Biot + 10, 0))
                Case 49 To 199
                    Biot = CSng(Math.Round(Biot + 20, 0))
                Case Is > 199
                    Exit While
            End Select

            If Biot > Biot_max Then
                Biot = Biot_max
            End If

        End While

    End Sub 'Sub TrovaMatriceDeltan(ByVal Biot_min As Single, ByVal Biot_max As Single, ByVal NumeroDelta As Integer)

    ''' <summary>
    ''' Returns J0(x)/J1(x) in L1 and x/Biot in L2, the two sides TrovaValoreDeltan compares. The
    ''' result is False when the Bessel step fails, and L1 and L2 are then left as passed in.
    ''' </summary>
    Private Function TrovaRapportoJ(ByVal Biot As Single, ByVal x As Single, ByRef L1 As Single, ByRef L2 As Single, Optional ByVal Precisione As Single = 0.00001) As Boolean

        Dim BesselX, BesselY As Single
        BesselX = NessunaSoluzione
        BesselY = NessunaSoluzione
        Try
            BesselX = Bessel(0, x, 0.000000000001)
            BesselY = Bessel(1, x, 0.000000000001)
            If (BesselX Or BesselY) = -20000 Then
                Return False
            End If


            L1 = BesselX / BesselY
            L2 = x / Biot
        Catch ex As Exception
            MostraErrore(ex, "Calcolo rapporto J")
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Adds one Coef_A row per Delta_n row, with A1 = 2J1(δ)/(δ(J0² + J1²)) taken from the column
    ''' N01. Unlike Trova_A, it reads every Delta_n row whatever its type code and sets only Biot
    ''' and N01 in the new row.
    ''' </summary>
    Friend Sub TrovaMatriceAn()
        Dim N01, BesselX, BesselY As Single
        Dim Riga As Data.DataRow
        Dim RigaNew As Data.DataRow

        For Each Riga In DsCalcoli.Delta_n.Rows
            N01 = 0
            Dim Deltan As Single = CSng(Riga("N01"))
            BesselX = Bessel(0, Deltan, 0.000000000001)
            BesselY = Bessel(1, Deltan, 0.000000000001)
            N01 = CSng(2 / Deltan * BesselY / (BesselY ^ 2 + BesselX ^ 2))

            RigaNew = DsCalcoli.Coef_A.NewRow()
            RigaNew("Biot") = Riga("Biot")

            RigaNew("N01") = N01
            DsCalcoli.Coef_A.Rows.Add(RigaNew)

        Next

    End Sub

    ''' <summary>
    ''' Scans J1 from x = 0 in steps of 0.5 and writes 15 of its zeros to Zeri_Bessel. A sign change
    ''' between consecutive samples steps back and halves the step, and a sample is accepted when
    ''' |J1| &lt; 1e-5 or the step has shrunk below 1e-6.
    ''' </summary>
    Private Sub TrovaZeri_Bessel()
        Dim Xr1 As Single = 0
        Dim Xr2 As Single = 0.5
        Dim zer As Integer = 0

        Dim BesselX As Single
        BesselX = Bessel(1, Xr1, 0.000000000001)
        Dim Debole As Single = 1 / 100000000

        Const NumeroZeri As Integer = 15
        ' J1(0) = 0, so x = 0 is written as zero number 0 and the scan restarts at 1.0.
        If Math.Abs(BesselX) < 0.00000001 Then
            Dim Riga As Data.DataRow
            Riga = DsCalcoli.Zeri_Bessel.NewRow
            Riga(0) = zer
            Riga(1) = Xr1
            Riga(2) = Bessel(1, Xr1, Debole)
            DsCalcoli.Zeri_Bessel.Rows.Add(Riga)
            MsgBarra("zer " & zer.ToString, 0, FrmTabelle)
            zer += 1
            Xr1 = Xr1 + 2 * Xr2
            BesselX = Bessel(1, Xr1, 0.000000000001)

        End If
        While True
            Dim Riga As Data.DataRow

            Xr1 += Xr2
            Dim BesselY As Single = Bessel(1, Xr1, Debole)

            If Xr2 < 0.000001 Or Math.Abs(BesselY) < 0.00001 Then

                Riga = DsCalcoli.Zeri_Bessel.NewRow
                Riga(0) = zer
                Riga(1) = Xr1
                Riga(2) = Bessel(1, Xr1, Debole)
                DsCalcoli.Zeri_Bessel.Rows.Add(Riga)

                MsgBarra("zer " & zer.ToString, 0, FrmDiagramma_Pelviza)

                zer += 1
                If zer = NumeroZeri Then
                    Exit While
                ElseIf zer = 8 Then 'esempio di come saltare zero troppo vicini a asintoto
                    Dim prova As Integer = 0
                End If
                Xr2 = 0.5
                ' After a zero, the scan restarts at the next integer plus 0.5; for example, a
                ' zero accepted at 3.83 restarts at 4.5.
                Xr1 = Math.Truncate(Xr1) + 1 + Xr2 'evito anche l'ultima cifra 48.9 va a 49__

                BesselY = Bessel(1, Xr1, Debole)
            ElseIf BesselY * BesselX < 0 Then
                Xr1 -= Xr2
                Xr2 /= 2
                BesselY = Bessel(1, Xr1, Debole)

            End If
            BesselX = BesselY

        End While

    End Sub

    ''' <summary>
    ''' Tabulates J0 to J5 from 0 to xmax with step Math.Round(xmax / Nmax, 1); xmax / Nmax must be
    ''' at least 0.05, since a step that rounds to 0 never advances i.
    ''' </summary>
    Private Sub TrovaValori_Bessel(ByVal xmax As Single, ByRef Nmax As Single)
        Dim zer As Integer = 0
        Dim x2 As Single

        x2 = CSng(Math.Round(xmax / Nmax, 1))

        Dim i As Single
        For i = 0 To xmax Step x2
            Dim Riga As Data.DataRow
            Riga = DsCalcoli.Funzioni_Bessel.NewRow
            Riga(0) = zer
            Riga(1) = Math.Round(i, 3)
            Riga(2) = Math.Round(Bessel(0, i, 0.000000000001), 7)
            Riga(3) = Math.Round(Bessel(1, i, 0.000000000001), 7)
            Riga(4) = Math.Round(Bessel(2, i, 0.000000000001), 7)
            Riga(5) = Math.Round(Bessel(3, i, 0.000000000001), 7)
            Riga(6) = Math.Round(Bessel(4, i, 0.000000000001), 7)
            Riga(7) = Math.Round(Bessel(5, i, 0.000000000001), 7)
            DsCalcoli.Funzioni_Bessel.Rows.Add(Riga)
            zer += 1
            Dim Messaggio As String = "zer " & zer.ToString
            MsgBarra(Messaggio, 0, FrmTabelle)
        Next
    End Sub

    ''' <summary>
    ''' Centre temperature ratio: the sum of A_n·J0(0)·e^-(δ_n²Fo) over at most seven
    ''' eigenvalues, capped at 1. Fo = 0 returns 1 without computing, and an error is reported and
    ''' gives 0.
    ''' </summary>
    Friend Function TrovaTeta(ByVal Biot As Single, ByVal Fo As Single) As Single
        If Fo = 0 Then
            Return 1
        End If
        ' An upper bound of 7 gives 8 slots; TrovaDeltaPerBiot fills at most indices 0 to 6, so
        ' slot 7 always keeps the sentinel and ends the sum.
        Dim Mdelta(7), M_A(7) As Single
        Dim Bessel0, Coef1, Coef2 As Single
        ' At radial position zero J0(0) = 1, so each term reduces to A_n·e^-(δ_n²Fo) and the
        ' result is the centre value.
        Const Argomento As Single = 0

        Try
            ' Pre-filling both arrays with the sentinel lets the sum stop at the first eigenvalue
            ' that was not found.
            For Int As Integer = 0 To Mdelta.Count - 1
                Mdelta(Int) = NessunaSoluzione
                M_A(Int) = NessunaSoluzione
            Next
            TrovaDeltaPerBiot(Biot, Mdelta)

            Trova_A_PerBiot(Mdelta, M_A)

            ' Checked after the searches, so a sentinel Biot still goes through them before the
            ' sentinel is returned.
            If Biot = NessunaSoluzione Then
                Return NessunaSoluzione
            End If

            Dim Somma As Single = 0

            For n = 0 To Mdelta.Count - 1
                If Mdelta(n) <= NessunaSoluzione Or M_A(n) <= NessunaSoluzione Then
                    Exit For
                End If
                Coef1 = Mdelta(n)
                Bessel0 = Bessel(0, Coef1 * Argomento, 0.00001)
                Coef2 = M_A(n)
                Somma += Coef2 * Bessel0 * Math.E ^ -(Coef1 ^ 2 * Fo)
            Next

            If Somma > 1 Then
                Somma = 1
            End If
            Return Somma
        Catch ex As Exception
            MostraErrore(ex, "Calcolo albero")
            Return 0
        End Try 'Function TrovaTeta(ByVal Biot As Single, ByVal Fo As Single) As Single
    End Function
    ''' <summary>
    ''' Fills Mdelta from index 0 with eigenvalues rounded to 5 decimals and stops at the first
    ''' sentinel or error; the Until test stops one short, so the last slot is never written.
    ''' </summary>
    Private Sub TrovaDeltaPerBiot(ByVal Biot As Single, ByRef Mdelta() As Single)
        Dim Delta As Single
        Dim NumDelta As Integer = 0


        Do
            Try
                Delta = CSng(TrovaValoreDeltan(Biot, NumDelta))
                If Delta <= NessunaSoluzione Then
                    Exit Do
                Else
                    Mdelta(NumDelta) = CSng(Math.Round(Delta, 5))
                End If

            Catch ex As Exception
                ShowError()
                Exit Do
            End Try
            NumDelta += 1
        Loop Until NumDelta >= Mdelta.Count - 1

    End Sub 'Private Sub TrovaDeltaPerBiot(ByVal Biot As Single, ByRef Mdelta() As Single)

    ''' <summary>
    ''' Computes A_n = 2J1(δ)/(δ(J0² + J1²)) for each eigenvalue up to the first sentinel; later M_A
    ''' slots keep whatever the caller put there.
    ''' </summary>
    Private Sub Trova_A_PerBiot(ByVal Delta() As Single, ByRef M_A As Single())
        For n As Integer = 0 To Delta.Count - 1
            Dim N01, Coef1, Coef2, Coef3 As Single
            N01 = 0

            Coef1 = Delta(n)
            If Coef1 <= NessunaSoluzione Then Exit For
            Coef2 = Bessel(0, Coef1, 0.000000000001)
            Coef3 = Bessel(1, Coef1, 0.000000000001)

            N01 = CSng(2 / Coef1 * Coef3 / (Coef3 ^ 2 + Coef2 ^ 2))
            M_A(n) = N01
        Next

    End Sub

    ''' <summary>
    ''' Interpolates NumeroDelta + 1 eigenvalues for _Biot from the Delta_n table and returns Q from
    ''' TrovaQ_Bi. Delta_n must hold 'CI' rows at or around _Biot with enough eigenvalue columns,
    ''' because slots the lookup cannot fill stay 0 and TrovaQ_Bi needs nonzero entries.
    ''' </summary>
    Friend Function TrovaPuntoTrasportoTermico_Corrente(ByRef _Biot As Single, ByRef _Fo As Single, ByRef NumeroDelta As Integer) As Single

        If _Biot = NessunaSoluzione Or _Fo = NessunaSoluzione Then

            Return NessunaSoluzione
        End If
        Dim Mdelta(NumeroDelta) As Double


        TrovaMDelta_n(Mdelta, _Biot)
        Return TrovaQ_Bi(Mdelta, _Biot, _Fo, NumeroDelta)
    End Function

    ''' <summary>
    ''' With "Bi", draws one Biot curve per value in NumeriBiot_PerCurve_Trasporto. Otherwise it
    ''' walks Biot from 0.001 to 100 and, at each Biot, adds one point to every Fo curve in
    ''' NumeriFo_PerCurve_Trasporto, using three interpolated eigenvalues.
    ''' </summary>
    Friend Sub TrovaPuntiTrasportoTermico(ByVal TipoCalcolo As Object)
        'ottengo i vai valori in X 
        If TipoCalcolo = "Bi" Then
            For Each Bii As Single In NumeriBiot_PerCurve_Trasporto

                TrovaPuntiTrasportoTermico_Biot(Bii)
            Next
        Else

            Dim NumeriFo_PerCurve_Trasporto() As Single = VbAvvio.NumeriFo_PerCurve_Trasporto
            Dim NumDelta As Integer = 2
            Dim CurvaBiot As Single = 0.001
            While CurvaBiot <= 100
                Dim m_Delta(NumDelta) As Double
                ' The eigenvalues are interpolated once per Biot and shared by every Fo at that
                ' Biot.
                TrovaMDelta_n(m_Delta, CurvaBiot)

                For Each FoNum As Single In NumeriFo_PerCurve_Trasporto
                    Dim Q_Biennein As Double = TrovaQ_Bi(m_Delta, CurvaBiot, FoNum, NumDelta)
                    ' The three-term series can give Q slightly below 0 at small Fo; such values
                    ' are stored as 0.
                    If Q_Biennein < 0 Then
                        Q_Biennein = 0
                    End If
                    'uso la funzione comune per aggiungere nuovi dati

                    AggiungiRigaTrasporto(_CodiceTipo, FoNum, CurvaBiot, Q_Biennein, -1000)
                Next

                ' Reached exactly because the clamp below caps the step at 100.
                If CurvaBiot = 100 Then Exit While
                ' e ora gioco a saltare Biot.....

                Select Case CurvaBiot

                    Case 0 To 0.009
                        CurvaBiot = CSng(Math.Round(CurvaBiot + 0.0001, 4))

                    Case 0.009 To 0.09
                        CurvaBiot = CSng(Math.Round(CurvaBiot + 0.001, 3))

                    Case 0.09 To 0.9
                        CurvaBiot = CSng(Math.Round(CurvaBiot + 0.01, 2))

                    Case 0.9 To 9
                        CurvaBiot = CSng(Math.Round(CurvaBiot + 0.1, 1))

                    Case 9 To 49
                        CurvaBiot = CSng(Math.Round(CurvaBiot + 1, 0))

                    Case 49 To 199
                        CurvaBiot = CSng(Math.Round(CurvaBiot + 2, 0))

                    Case Is > 199

                        Exit While
                End Select

                If CurvaBiot > 100 Then
                    CurvaBiot = 100
                End If

            End While

        End If
    End Sub

    ''' <summary>
    ''' Computes the current Biot curve and the current Fo curve only when
    ''' PuntiTrasportoTermico_Corrente has no row for them yet. Biot-curve rows are found by a
    ''' positive Bi2_Fo and fixed-Fo rows by the -1000 marker, so repeated calls with the same
    ''' values add nothing.
    ''' </summary>
    Friend Sub TrovaPuntiTrasportoTermico_Corrente(ByVal _Biot As Single, ByVal _Fo As Single, ByVal _TipoGrafico As String)
        Dim Stringa As String = ""


        If _Biot > NessunaSoluzione Then
            ' Biot is written as text into the filter, so a match depends on its string form
            ' agreeing with the stored value.
            Stringa = "CodiceTipo = '" & _CodiceTipo & "' and Biot = '" & _Biot & "' and Bi2_Fo > 0"
            If DsCalcoli.PuntiTrasportoTermico_Corrente.Select(Stringa).Count <= 0 Then
                TrovaPuntiTrasportoTermico_Biot(_Biot, True)
            End If

        End If
        If _Fo > NessunaSoluzione Then
            Stringa = "CodiceTipo = '" & _CodiceTipo & "' and Fo = '" & _Fo & "' and Bi2_Fo < -100 "
            If DsCalcoli.PuntiTrasportoTermico_Corrente.Select(Stringa).Count <= 0 Then
                TrovaPuntiTrasportoTermico_Fo(_Fo, True)
            End If

        End If
    End Sub 'Friend Sub TrovaPuntiTrasportoTermico_Corrente(ByVal _Biot As Single, ByVal _Fo As Single, ByVal _TipoGrafico As String)

    ''' <summary>
    ''' Builds one Q curve for a fixed Biot as Bi²Fo (Conteggio2) runs from 1e-5 up to 10000, with
    ''' Fo = Bi²Fo / Bi² and 13 interpolated eigenvalues. A coarse first loop stops once Q exceeds
    ''' 0.85, and a finer second loop finishes the curve.
    ''' </summary>
    Friend Sub TrovaPuntiTrasportoTermico_Biot(ByRef _Biot As Single, Optional ByVal Corrente As Boolean = False) 'Corrente False

        Dim BiennePrec, Bienne As Single


        Dim Conteggio2, VariBiennein As Single
        Dim NumeroDelta As Integer

        'trovo zeri
        NumeroDelta = 12
        Dim m_delta(NumeroDelta) As Double
        TrovaMDelta_n(m_delta, _Biot)

        BiennePrec = 0.00001

        Bienne = 0.00001
        ' Example: Bi = 2 gives Fo = 0.00001 / 2 / 2 = 2.5e-6.
        VariBiennein = Bienne / _Biot / _Biot
        Dim Q As Double = TrovaQ_Bi(m_delta, _Biot, VariBiennein, NumeroDelta)

        'uso la funzione comune per aggiungere nuovi dati

        AggiungiRigaTrasporto(_CodiceTipo, VariBiennein, _Biot, Q, Bienne, Corrente)
        Conteggio2 = Bienne

        ' After the first point at 0.00001, the walk continues from 0.01 for Bi ≥ 5, from 0.001
        ' for Bi ≥ 1, and from the next step, 0.00002, below.
        If _Biot >= 5 Then
            Conteggio2 *= 1000
        ElseIf _Biot >= 1 Then
            Conteggio2 *= 100
        Else
            Conteggio2 += BiennePrec
        End If

        While True
            VariBiennein = Conteggio2 / _Biot / _Biot

            Q = TrovaQ_Bi(m_delta, _Biot, VariBiennein, NumeroDelta)

            ' This coarse pass runs up to Q = 0.85. The second loop writes that Bi²Fo and continues
            ' from it, with steps mostly ten times smaller.
            If Q > 0.85 Then Exit While
            ' This pass never writes a row at 10000; when it stops, the second loop starts by
            ' writing the current Bi²Fo.
            If Conteggio2 >= 10000 Then Exit While
            AggiungiRigaTrasporto(_CodiceTipo, VariBiennein, _Biot, Q, Conteggio2, Corrente)
            If Math.Abs(1 - Q) < 0.001 And Conteggio2 < 10000 Then
                Conteggio2 = 10000
            Else


                ' The step is the decade of Conteggio2, and the first matching case wins on shared
                ' bounds. Examples: 0.003 steps by 0.001 to 0.004 and 250 by 100 to 350; from 1000
                ' the steps are 500.
                Select Case Conteggio2

                    Case Is < 0.0001
                        BiennePrec = 0.00001
                    Case 0.0001 To 0.001
                        BiennePrec = 0.0001
                    Case 0.001 To 0.01
                        BiennePrec = 0.001
                    Case 0.01 To 0.1
                        BiennePrec = 0.01
                    Case 0.1 To 1
                        BiennePrec = 0.1
                    Case 1 To 10
                        BiennePrec = 1
                    Case 10 To 100
                        BiennePrec = 10
                    Case 100 To 1000
                        BiennePrec = 100
                    Case 1000 To 10000

                        BiennePrec = 500

                End Select
                ' Rounding to 5 decimals keeps the points on a clean grid, such as 0.00003.
                Conteggio2 = CSng(Math.Round(Conteggio2 + BiennePrec, 5))
            End If
        End While


        'trasporto termico come bienne a 0 diventa meno 1
        While True

            VariBiennein = Conteggio2 / _Biot / _Biot
            ' The 4 does not shorten the sum: TrovaQ_Bi uses all 13 entries of m_delta.
            Dim Q2 As Double = TrovaQ_Bi(m_delta, _Biot, VariBiennein, 4)
            AggiungiRigaTrasporto(_CodiceTipo, VariBiennein, _Biot, Q2, Conteggio2, Corrente)
            ' The row is written before this test, so the last point of a curve is at a Bi²Fo of
            ' 10000 or just beyond it.
            If Conteggio2 >= 10000 Then
                Exit While
            ElseIf Math.Abs(1 - Q2) < 0.001 And Conteggio2 < 10000 Then
                Conteggio2 = 10000
            Else

                ' Examples: from 0.5 the step is 0.01 and from 250 it is 10; below 0.01 a flat
                ' 0.0005 is used.
                Select Case Conteggio2
                    Case Is < 0.01
                        BiennePrec = 0.0005
                    Case 0.01 To 0.1
                        BiennePrec = 0.001
                    Case 0.1 To 1
                        BiennePrec = 0.01
                    Case 1 To 10
                        BiennePrec = 0.1
                    Case 10 To 100
                        BiennePrec = 1
                    Case 100 To 1000
                        BiennePrec = 10
                    Case 1000 To 10000

                        BiennePrec = 100
                End Select
                Conteggio2 = CSng(Math.Round(Conteggio2 + BiennePrec, 5))
            End If
        End While


    End Sub

    ''' <summary>
    ''' Builds one Q curve for a fixed Fo as Biot runs from Q_Iniziale(Fo) up to 100, interpolating
    ''' three eigenvalues again at every Biot; the -1000 marks the rows as a fixed-Fo curve.
    ''' </summary>
    Friend Sub TrovaPuntiTrasportoTermico_Fo(ByRef _Fo As Single, Optional ByVal Corrente As Boolean = False) 'Corrente False

        Dim Bienne As Single
        Dim NumeroDelta As Integer

        'trovo zeri
        NumeroDelta = 2
        Bienne = Q_Iniziale(_Fo)

        ' 100 falls in the 10 To 100 case and steps to 105, which ends the loop, so 100 is the
        ' last Biot written when the walk lands on it.
        While Bienne <= 100

            Dim m_delta(NumeroDelta) As Double
            TrovaMDelta_n(m_delta, Bienne)
            Dim Q As Double = TrovaQ_Bi(m_delta, Bienne, _Fo, NumeroDelta)
            AggiungiRigaTrasporto(_CodiceTipo, _Fo, Bienne, Q, -1000, Corrente)


            ' Example: 0.1 matches 0.01 To 0.1 first and steps by 0.005 to 0.105, then is rounded
            ' to 3 decimals.
            Select Case Bienne
                Case Is < 0.01
                    Bienne = CSng(Bienne + 0.001)
                    Bienne = CSng(Math.Round(Bienne, 3))
                Case 0.01 To 0.1
                    Bienne = CSng(Bienne + 0.005)
                    Bienne = CSng(Math.Round(Bienne, 3))
                Case 0.1 To 1
                    Bienne = CSng(Bienne + 0.01)
                    Bienne = CSng(Math.Round(Bienne, 2))
                Case 1 To 10
                    Bienne = CSng(Bienne + 0.5)
                    Bienne = CSng(Math.Round(Bienne, 1))
                Case 10 To 100
                    Bienne = CSng(Bienne + 5)
                    Bienne = CSng(Math.Round(Bienne, 0))
                Case Else

            End Select
        End While

    End Sub

    ''' <summary>
    ''' Fraction of heat exchanged: Q/Q0 = 1 - sum of 4Bi²/(δ²(δ²+Bi²))·e^-(δ²Fo) over every
    ''' entry of m_Delta. NumeroDelta does not limit the sum. Every entry must be a nonzero
    ''' eigenvalue, because δ = 0 divides by zero. Only the full series sums to 1 at Fo = 0, so a
    ''' truncated one leaves Q slightly off 0 there.
    ''' </summary>
    Private Function TrovaQ_Bi(ByRef m_Delta() As Double, ByRef Biot As Single, ByRef Fo As Single, ByRef NumeroDelta As Integer) As Single


        Dim Risultato As Single

        Dim Delta As Double
        Dim Coef_A As Double
        For k As Integer = 0 To m_Delta.Count - 1
            Delta = m_Delta(k)
            ' Example: Bi = 1 and δ = 2 give 4·1/(4·(4 + 1)) = 0.2, weighted by e^-(4Fo).
            Coef_A = 4 * Biot ^ 2 / (Delta ^ 2 * (Delta ^ 2 + Biot ^ 2))
            Risultato += Coef_A * Math.E ^ -(Delta ^ 2 * Fo)
        Next
        ' Risultato is a Single, so the terms are added up in single precision.
        Return (1 - Risultato)
    End Function

    ''' <summary>
    ''' Returns the starting Biot for a fixed-Fo curve: the larger Fo, the smaller the start. Cases
    ''' are tested in order, so a bound takes the earlier case's value: Fo = 0.1 gives 0.1 and Fo =
    ''' 25 gives 0.001.
    ''' </summary>
    Private Function Q_Iniziale(ByVal _Fo As Single) As Single
        Select Case _Fo
            Case Is < 0.01
                Return 1

            Case 0.01 To 0.1
                Return 0.1

            Case 0.1 To 0.25
                Return 0.05

            Case 0.25 To 0.5
                Return 0.03

            Case 0.5 To 1
                Return 0.01

            Case 1 To 2.5
                Return 0.005

            Case 2.5 To 5
                Return 0.004

            Case 5 To 10
                Return 0.003

            Case 10 To 25
                Return 0.001

            Case Is >= 25
                Return 0.0005
        End Select

        ' Every number falls in one of the cases, so the sentinel is returned only for a value
        ' that compares false with all of them, such as NaN.
        Return NessunaSoluzione
    End Function

    ''' <summary>
    ''' With "Bi", 17 eigenvalues are solved, not interpolated, for each Bi²Fo value BiPrec and each
    ''' Biot in BienneInX, and Fo = BiPrec / Bi². Otherwise only the first term is used, Q = 1 -
    ''' 2·A1·J1(δ1)/δ1·e^-(δ1²Fo), and column 4 holds Bi²Fo.
    ''' </summary>
    Friend Sub BakTrovaPuntiTrasportoTermico(ByVal TipoCalcolo As String)
        Dim BiPrec As Single


        If TipoCalcolo = "Bi" Then
            'Fo biennein Y  da 0.01 a 500

            Dim BienneInX() As Single = {0.001, 0.002, 0.005, 0.01, 0.02, 0.05, 0.1, 1, 5, 10, 20, 50}
            BiPrec = 0.00001
            While BiPrec <= 10000

                MsgBarra(BiPrec.ToString, 0, MdiInizio)

                For Each BiennePunto As Single In BienneInX
                    ' 17 eigenvalues, indices 0 to 16, whose brackets all lie within the 21
                    ' entries of MX_in.
                    Dim m_Delta(16) As Double


                    'trovo zeri
                    Dim Int As Integer = 0
                    Do
                        m_Delta(Int) = CDbl(TrovaValoreDeltan(BiennePunto, Int))
                        Int += 1
                    Loop Until Int > 16

                    ' Fo = Bi²Fo / Bi²; for example, BiPrec 0.01 and Bi 0.1 give Fo = 1.
                    Dim BiennePunto2 As Single = BiPrec / (BiennePunto * BiennePunto)


                    ' TrovaQ_Bi does not use the 18; the sum covers the 17 slots.
                    Dim Q As Double = TrovaQ_Bi(m_Delta, BiennePunto, BiennePunto2, 18)

                    Dim Riga As Data.DataRow = DsCalcoli.PuntiTrasportoTermico.NewRow
                    Riga(0) = _CodiceTipo
                    Riga(1) = Math.Round(BiennePunto2, 9)
                    Riga(2) = Math.Round(BiennePunto, 5)
                    Riga(3) = Math.Round(Q, 7)
                    Riga(4) = Math.Round(BiPrec, 7) '1 - Misto
                    DsCalcoli.PuntiTrasportoTermico.Rows.Add(Riga)

                Next
                ' BiPrec is not rounded after each step, so Single error accumulates; the stored
                ' value is rounded to 7 decimals.
                Select Case BiPrec

                    Case Is < 0.0001
                        BiPrec += 0.00001

                    Case 0.0001 To 0.001
                        BiPrec += 0.0001

                    Case 0.001 To 0.01
                        BiPrec += 0.001

                    Case 0.01 To 0.1
                        BiPrec += 0.01

                    Case 0.1 To 1
                        BiPrec += 0.1

                    Case 1 To 10
                        BiPrec += 1

                    Case 10 To 100
                        BiPrec += 10

                    Case 100 To 400
                        BiPrec += 20

                    Case 400 To 1000
                        BiPrec += 50

                    Case 1000 To 10000
                        BiPrec += 500
                End Select
            End While

        Else
            Dim BiennePunto() As Single = {0.02, 0.05, 0.1, 0.5, 1, 2, 5, 10, 20, 50}
            BiPrec = 0.0005
            While BiPrec <= 100

                Dim bb As Double = CDbl(TrovaValoreDeltan(BiPrec, 0))
                Dim JX, JY As Single
                JX = Bessel(0, bb, 0.000000000001)
                JY = Bessel(1, bb, 0.000000000001)
                ' N1 is A1 for the first eigenvalue, computed once per Biot and reused for all ten
                ' Fo values.
                Dim N1 As Double = 2 / bb * JY / ((JY ^ 2 + JX ^ 2))

                For Each Fonum As Single In BiennePunto

                    Dim Q As Double = 0
                    Dim Coef As Double = N1 * Math.E ^ -(bb ^ 2 * Fonum)
                    Q = 1 - 2 * Coef * JY / bb

                    Dim Riga As Data.DataRow = DsCalcoli.PuntiTrasportoTermico.NewRow
                    Riga(0) = _CodiceTipo
                    Riga(1) = Math.Round(Fonum, 2)
                    Riga(2) = Math.Round(BiPrec, 5)
                    Riga(3) = Math.Round(Q, 5)
                    Riga(4) = Math.Round(BiPrec ^ 2 * Fonum, 7) '2 - BiFo
                    DsCalcoli.PuntiTrasportoTermico.Rows.Add(Riga)

                Next
                ' Starts at 0.0005 with steps of 0.0001 below 0.001, then steps equal to the
                ' decade up to 10, and 5 from 10 to 100.
                Select Case BiPrec

                    Case Is < 0.001
                        BiPrec += 0.0001

                    Case 0.001 To 0.01
                        BiPrec += 0.001

                    Case 0.01 To 0.1
                        BiPrec += 0.01

                    Case 0.1 To 1
                        BiPrec += 0.1

                    Case 1 To 10
                        BiPrec += 1

                    Case 10 To 100
                        BiPrec += 5
                End Select
            End While

        End If

    End Sub

    ''' <summary>
    ''' For Bi &lt; 50 and Fo ≥ 0.35 only the first term is used; otherwise three terms of N1·(1 -
    ''' e^-(δ²Fo)) are summed. N1 = 4J1²/(δ²(J0²+J1²)) equals TrovaQ_Bi's 4Bi²/(δ²(δ²+Bi²))
    ''' whenever δ·J1(δ) = Bi·J0(δ).
    ''' </summary>
    Private Function BakTrovaQ_cor(ByRef Biot As Single, ByRef Fo As Single, ByRef NumeroDelta As Integer) As Single

        If Biot < 50 And Fo >= 0.35 Then
            Dim dd As Double = CDbl(TrovaValoreDeltan(Biot, 0))
            Dim JX, JY As Single
            JX = Bessel(0, dd, 0.000000000001)
            JY = Bessel(1, dd, 0.000000000001)
            Dim N1 As Double = 2 / dd * JY / ((JY ^ 2 + JX ^ 2))
            Dim Coef As Double = N1 * Math.E ^ -(dd ^ 2 * Fo)
            Dim Q As Double = 1 - 2 * Coef * JY / dd
            Return Q
        End If

        Dim Q2(NumeroDelta), t_delta(NumeroDelta) As Double
        Dim Somma As Double

        Dim Int As Integer = 0
        ' Always sums the first three eigenvalues, so NumeroDelta must be at least 2 for Q2 and
        ' t_delta to hold them.
        While Int <= 2
            Dim dELTA As Double = CDbl(TrovaValoreDeltan(Biot, Int))
            Dim JX, JY As Single
            JX = Bessel(0, dELTA, 0.000000000001)
            JY = Bessel(1, dELTA, 0.000000000001)
            Dim N1 As Double = 4 / dELTA ^ 2 * (JY ^ 2 / (JY ^ 2 + JX ^ 2))
            Somma += (1 - Math.E ^ (-dELTA ^ 2 * Fo)) * N1
            Q2(Int) = dELTA
            t_delta(Int) = N1
            Int += 1
        End While
        Return CSng(Somma)
    End Function

    ''' <summary>
    ''' For 1/Bi (Bi_Prec) from 0.02 to 100 and each x/L in x_l, stores J0(δ1·x/L), the first-term
    ''' temperature at x/L relative to the centre, with δ1 in column 3.
    ''' </summary>
    Friend Sub TrovaPuntiCorrezione()


        Dim x_l() As Single = {0, 0.2, 0.4, 0.6, 0.8, 0.9, 1}
        Dim Bi_Prec As Double = 0.02

        While Bi_Prec <= 100
            ' Example: Bi_Prec = 0.02 gives Bi = 50, and Bi_Prec = 100 gives Bi = 0.01.
            Dim Bi1 As Double = 1 / Bi_Prec
            ' TrovaTeta_XL solves the same δ1 again for each x/L, so δ1 is found eight times per
            ' Biot.
            Dim j01 As Single = CSng(TrovaValoreDeltan(CSng(Bi1), 0))
            For Each numx As Single In x_l
                Dim teta_l As Single = TrovaTeta_XL(CSng(Bi1), numx)
                Dim Riga As Data.DataRow = DsCalcoli.PuntiCorrezione.NewRow
                Riga(0) = _CodiceTipo
                Riga(1) = numx
                Riga(2) = Bi_Prec
                Riga(3) = j01
                Riga(4) = Math.Round(teta_l, 4)
                DsCalcoli.PuntiCorrezione.Rows.Add(Riga)

            Next
            ' Steps of 0.005 below 0.1, then 0.05, 0.5 and 5; the first matching case wins on
            ' shared bounds.
            Select Case Bi_Prec

                Case Is < 0.1
                    Bi_Prec += 0.005
                Case 0.1 To 1
                    Bi_Prec += 0.05
                Case 1 To 10

                    Bi_Prec += 0.5
                Case 10 To 100
                    Bi_Prec += 5
            End Select
        End While
    End Sub
    ''' <summary>
    ''' Uses only the first eigenvalue: x/L = 0 gives J0(0) = 1, and x/L = 1 gives J0(δ1) at the
    ''' surface.
    ''' </summary>
    Friend Function TrovaTeta_XL(ByVal Biot As Single, ByRef X_L As Single) As Single
        'Se supera i 40er tendente a 1
        Dim Delta0 As Single = CSng(TrovaValoreDeltan(Biot, 0))
        Return Bessel(0, Delta0 * X_L, 0.000000000001)

    End Function

    ''' <summary>
    ''' Same walk as TrovaPuntiCorrezione for a single x/L, writing into the given table, which
    ''' needs the same five leading columns; a sentinel x/L adds nothing.
    ''' </summary>
    Friend Sub PuntiCorrezione_X_L(ByRef x_l As Single, ByVal TabellaPunti As Data.DataTable)
        If x_l <= NessunaSoluzione Then
            Exit Sub
        End If
        Dim Bi_Prec As Double = 0.02
        While Bi_Prec <= 100
            Dim Bi1 As Double = 1 / Bi_Prec

            Dim j01 As Single = CSng(TrovaValoreDeltan(CSng(Bi1), 0))
            Dim teta_l As Single = TrovaTeta_XL(CSng(Bi1), x_l)
            Dim Riga As Data.DataRow = TabellaPunti.NewRow
            Riga(0) = _CodiceTipo
            Riga(1) = x_l
            Riga(2) = Bi_Prec
            Riga(3) = j01
            Riga(4) = Math.Round(teta_l, 4)
            TabellaPunti.Rows.Add(Riga)

            Select Case Bi_Prec

                Case Is < 0.1
                    Bi_Prec += 0.005
                Case 0.1 To 1
                    Bi_Prec += 0.05
                Case 1 To 10

                    Bi_Prec += 0.5
                Case 10 To 100
                    Bi_Prec += 5
            End Select
        End While
    End Sub

    ''' <summary>
    ''' Fills every slot of Delta from the 'CI' Delta_n rows: from columns 2 onward of the row whose
    ''' Biot equals _Biot, or with values interpolated between the nearest rows below and above it.
    ''' Returns False when no row lies on one side.
    ''' </summary>
    Private Function TrovaMDelta_n(ByRef Delta() As Double, ByVal _Biot As Single) As Boolean
        Dim Vista As New DataView(DsCalcoli.Delta_n)
        Vista.RowFilter = "CodiceTipo = 'CI'"
        ' ToTable copies the filtered rows into a new table, so the view over it can be sorted and
        ' refiltered without touching DsCalcoli.
        Dim da1 As DataTable = Vista.ToTable
        Dim a3 As New DataView(da1)
        a3.Sort = "Biot ASC"

        ' Find searches the sort key, Biot, for an exact match, so only a Biot that is stored in
        ' the table takes this branch.
        Dim Eco As Integer = a3.Find(_Biot)
        If Eco >= 0 Then
            For Int As Integer = 0 To Delta.Count - 1
                ' This copy is outside the Try, so a DBNull or missing column raises to the caller
                ' instead of returning False.
                Delta(Int) = a3(Eco).Item(Int + 2)
            Next
            Return True

        End If

        Dim Biot_Prec, Biot_Suc, Delta_Prec, Delta_Suc As Single
        Try
            ' With an ascending sort, the last row below _Biot and the first row above it are its
            ' nearest neighbours; with no row below, a3(-1) throws and the method returns False.
            a3.RowFilter = "Biot < '" & _Biot & "'"
            Dim Riga1 As System.Data.DataRowView = a3(a3.Count - 1)

            a3.RowFilter = Nothing
            a3.RowFilter = "Biot > '" & _Biot & "'"
            Dim Riga2 As Data.DataRowView = a3(0)

            For Int As Integer = 0 To Delta.Count - 1
                Delta_Prec = Riga1.Item(Int + 2)
                Delta_Suc = Riga2.Item(Int + 2)
                Biot_Prec = Riga1.Item("Biot")
                Biot_Suc = Riga2.Item("Biot")

                Dim risu As Double = NessunaSoluzione


                ' Interpola receives _Biot, the two neighbouring Biot values and their δ for this
                ' column; risu, preset to the sentinel, is the value stored.
                Interpola(_Biot, risu, Biot_Prec, Biot_Suc, Delta_Prec, Delta_Suc)

                Delta(Int) = risu
            Next
        Catch ex As Exception

            ' Slots filled before the failure keep their values.
            Return False
        End Try
        Return True

    End Function


End Class

''' <summary>
''' Computes a series solution built on roots δ of cot δ = (1 − Biot)/δ, and from them the
''' coefficients A_n = 4(sin δ − δ cos δ)/(2δ − sin 2δ), the centre ratio Σ A_n·e^(−δ²Fo), the
''' position ratio sin(δx)/(δx) and the ratio 1 − Σ 6Bi²/(δ²(δ²+Bi²−Bi))·e^(−δ²Fo).
''' TrovaValoreDeltan finds each root; the other routines call it directly, call it through
''' TrovaDeltaPerBiot, or read its results back from the Delta_n table. Results go into tables of
''' the shared VbAvvio.DsCalcoli data set, each row tagged with _CodiceTipo, which later routines
''' use to select their own rows. Delta_n must be filled by TrovaDelta or TrovaMatriceDeltan before
''' Trova_A or TrovaMatriceAn read it. TrovaPuntiDiagramma adds the PuntiDiagramma rows that
''' TrovaPuntiIniziali and TrovaPuntiIntersezioneAsseX then complete.
''' </summary>
Public Class ClsSfera

    Friend DatoErrore As String = ""
    Friend CalcoloEffettuato As Boolean = False
    ''' <summary>
    ''' Sentinel compared throughout the class: any root, coefficient or input at or below it counts
    ''' as failed or absent. Arrays in TrovaTeta and TrovaMatriceDeltan are pre-filled with it so
    ''' that unfilled slots end the loops that read them.
    ''' </summary>
    Friend ValoreErrato As Integer = ValoreErratoP

    Private _DatoErrore As String = "Dati Sfera: "
    Private _DatoErrore_Routine As String = "DASF"
    Private _Bi As Single = ValoreErrato
    Private _Fo As Single = ValoreErrato

    ' Asse X per il grafico
    Friend ValoreIntervalliAsseX() As Integer = New Integer(4) {0, 0, 5, 2, 10}
    ''' <summary>
    ''' Only the interior entries 3, 10 and 50 are evaluated by TrovaPuntiDiagramma, where the
    ''' minimum and maximum are skipped, and they map to columns F1, F2 and F3.
    ''' TrovaPuntiIntersezioneAsseX searches between the same neighbouring values.
    ''' </summary>
    Friend PuntiBaseX() As Integer = New Integer(4) {0, 3, 10, 50, 250}
    ' Asse Y per i calcoli
    Friend PuntiAsseY() As Single = New Single(18) {0.001, 0.002, 0.003, 0.004, 0.005, 0.007, 0.01, 0.02, 0.03, 0.04, 0.05, _
                                                    0.07, 0.1, 0.2, 0.3, 0.4, 0.5, 0.7, 1.0}
    ' Asse X per i calcoli (Fo per calcoli di T° in funzione di Fo, Teta° per calcoli T° in funzione di X)
    Friend PuntiAsseX() As Single = New Single(25) {0, 0.1, 0.5, 1, 1.5, 2, 2.5, _
                                                    3, 4, 5, 6, 8, 9, 10, 15, _
                                                    20, 25, 30, 35, 40, 45, 50, _
                                                    100, 150, 200, 250}

    ' Valori dell'inverso di Biot per il grafico 
    Friend InversoBiot() As Single = New Single(39) {0, 0.05, 0.1, 0.2, 0.3, 0.4, 0.6, 0.8, 1, 1.2, _
                                                    1.4, 1.6, 1.8, 2, 2.5, 3, 3.5, 4, 5, 6, _
                                                    7, 8, 9, 10, 12, 14, 16, 18, 20, 25, _
                                                    30, 35, 40, 45, 50, 60, 70, 80, 90, 100}

    ''' <summary>
    ''' Written to column 0 of every row this class adds and used in the Select filters, so rows
    ''' with other codes in the same tables are kept apart.
    ''' </summary>
    Private _CodiceTipo As String = "SF"

#Region "Calcolo valori"

    ''' <summary>
    ''' Trova_A reads the Delta_n rows tagged with _CodiceTipo, so TrovaDelta (or
    ''' TrovaMatriceDeltan) must have run first. TrovaPuntiDiagramma computes its own roots and does
    ''' not read Coef_A.
    ''' </summary>
    Friend Sub CalcolaValoriTotali()
        Trova_A()
        TrovaPuntiDiagramma()

    End Sub

    ''' <summary>
    ''' Adds one Delta_n row per Biot value from Biot_min to Biot_max, holding the first NumeroDelta
    ''' roots in columns 2 onward. The loop ends after the row for Biot_max, or when the value
    ''' passes 199.
    ''' </summary>
    Friend Sub TrovaDelta(ByVal Biot_min As Single, ByVal Biot_max As Single, ByVal NumeroDelta As Integer)
        Dim VbIncremento As Single

        VbIncremento = Biot_min

        Do
            Dim Cicla As Integer, VbDeltan As Single
            Dim Conta As Single, VbRiga As DataRow, nDecimali As Integer

            Conta = NumeroDelta
            Cicla = 0


            VbRiga = VbAvvio.DsCalcoli.Delta_n.NewDelta_nRow
            nDecimali = 1

            ' Biot below 1 keeps two decimals in column 1 and larger values keep one, matching the
            ' step sizes used below.
            If VbIncremento < 1 Then nDecimali = 2

            VbRiga(0) = _CodiceTipo
            VbRiga(1) = Math.Round(VbIncremento, nDecimali)
            Do
                Try
                    ' A failed root or an exception ends this row early. The row is still added,
                    ' with the later root columns left empty, and that empty column is where
                    ' Trova_A stops.
                    VbDeltan = TrovaValoreDeltan(VbIncremento, Cicla)
                    If VbDeltan <= ValoreErrato Then Exit Do

                    Dim aDeltan As Single = Math.Round(VbDeltan, 6)

                    VbRiga(Cicla + 2) = aDeltan
                Catch ex As Exception
                    ShowError()
                    Exit Do
                End Try
                Cicla += 1
                If Cicla >= Conta Then Exit Do
            Loop
            VbAvvio.DsCalcoli.Delta_n.Rows.Add(VbRiga)


            If VbIncremento = Biot_max Then
                Exit Do
            End If

            ' Step size grows with Biot: 0.01 up to about 0.1, then 0.1 up to 0.9, then 1. For
            ' example 0.05 becomes 0.06 and 3 becomes 4. Where two ranges share an end point, the
            ' first matching Case wins.
            Select Case VbIncremento
                Case 0 To 0.099
                    VbIncremento = Math.Round(VbIncremento + 0.01, 3)
                Case 0.099 To 0.9
                    VbIncremento = Math.Round(VbIncremento + 0.1, 2)
                Case 0.99 To 9.9
                    VbIncremento = Math.Round(VbIncremento + 1, 1)
                Case 9.9 To 49
                    VbIncremento = Math.Round(VbIncremento + 1, 0)
                Case 49 To 199
                    VbIncremento = Math.Round(VbIncremento + 1, 0)
                Case Is > 199
                    Exit Sub
            End Select
            ' Clamping makes the last step land exactly on Biot_max, so the equality test above
            ' can stop the loop.
            If VbIncremento > Biot_max Then VbIncremento = Biot_max

        Loop

    End Sub

    ''' <summary>
    ''' For each Delta_n row tagged with this code, turns every stored root into its coefficient in
    ''' the same column of a new Coef_A row. For δ = π/2, the first root when Biot is 1, the formula
    ''' gives 4/π ≈ 1.2732.
    ''' </summary>
    Private Sub Trova_A()

        Dim aA As Single, Biot_attuale As Single, NumeroDecimali As Integer, RigaCoeff As DataRow, Cicla As Integer
        Dim VbVal_Rad As Single

        For Each VbRiga As DataRow In VbAvvio.DsCalcoli.Delta_n.Select("CodiceTipo like '" & _CodiceTipo & "'")
            Biot_attuale = VbRiga("Biot")

            NumeroDecimali = 1
            If Biot_attuale < 1 Then NumeroDecimali = 2
            RigaCoeff = VbAvvio.DsCalcoli.Coef_A.NewCoef_ARow
            RigaCoeff(0) = _CodiceTipo
            RigaCoeff(1) = Math.Round(Biot_attuale, NumeroDecimali)
            Cicla = 2

            Do While True
                ' Roots are written left to right, so the first empty column ends the row.
                If IsDBNull(VbRiga(Cicla)) Then Exit Do


                aA = 0

                VbVal_Rad = VbRiga(Cicla)
                ' A failed root ends the whole routine: the current coefficient row is not added
                ' and the remaining Delta_n rows are not processed.
                If VbVal_Rad <= ValoreErrato Then Exit Sub

                aA = 4 * (Math.Sin(VbVal_Rad) - VbVal_Rad * Math.Cos(VbVal_Rad)) / ((2 * VbVal_Rad) - Math.Sin(2 * VbVal_Rad))

                RigaCoeff(Cicla) = aA

                Cicla += 1
                ' At most columns 2 to 16 are read, which gives up to 15 coefficients per row.
                If Cicla > 16 Then Exit Do

            Loop

            VbAvvio.DsCalcoli.Coef_A.Rows.Add(RigaCoeff)

        Next

    End Sub
#End Region

#Region "Punti Diagramma"
    ''' <summary>
    ''' Adds one PuntiDiagramma row per 1/Biot value, starting the curve at Fo 0 with ratio 1 and
    ''' storing the ratio at Fo 3, 10 and 50 in F1, F2 and F3. Once the ratio drops to 0.001 or
    ''' below, the remaining F columns stay null, which tells TrovaPuntiIntersezioneAsseX where to
    ''' search.
    ''' </summary>
    Private Sub TrovaPuntiDiagramma()

        Dim ArrayAsseY() As Single = New Single(39) {0, 0.05, 0.1, 0.2, 0.3, 0.4, 0.6, 0.8, 1, 1.2, _
                                                    1.4, 1.6, 1.8, 2, 2.5, 3, 3.5, 4, 5, 6, _
                                                    7, 8, 9, 10, 12, 14, 16, 18, 20, 25, _
                                                    30, 35, 40, 45, 50, 60, 70, 80, 90, 100}
        For Each invBiot As Single In ArrayAsseY
            Dim Biot As Single, VbRow As DataRow, Fo As Single, VbTeta As Single
            ' ----------------------------------
            VbRow = VbAvvio.DsCalcoli.PuntiDiagramma.NewRow

            ' A 1/Biot of 0 cannot be inverted, so that row uses Biot 10000 and no division by
            ' zero occurs.
            Biot = 10000

            If invBiot > 0 Then Biot = 1 / invBiot
            VbRow("CodiceTipo") = _CodiceTipo
            VbRow("InvBiot") = invBiot
            VbRow("Biot") = Biot
            VbRow("Foin") = 0
            VbRow("TetaIn") = 1

            For Each Fo In PuntiBaseX
                ' Skips the first and last entries of PuntiBaseX, 0 and 250.
                If Fo > PuntiBaseX.Min And Fo < PuntiBaseX.Max Then
                    VbTeta = TrovaTeta(Biot, Fo)
                    If VbTeta <= 0.001 Then
                        Exit For
                    End If
                Else
                    Continue For
                End If
                Select Case Fo
                    Case 3
                        VbRow("F1") = VbTeta
                    Case 10
                        VbRow("F2") = VbTeta
                    Case 50
                        VbRow("F3") = VbTeta
                End Select
            Next

            ' ----------------------------------
            VbAvvio.DsCalcoli.PuntiDiagramma.Rows.Add(VbRow)
            ' ----------------------------------
            MsgBarra(invBiot.ToString, 1, FrmDiagramma_Pelviza)
            ' ----------------------------------

        Next

        ' Both routines update rows already in PuntiDiagramma, so they must run after every row
        ' has been added.
        TrovaPuntiIniziali()
        TrovaPuntiIntersezioneAsseX()

    End Sub

#End Region

#Region "Calcolo Teta"

    ''' <summary>
    ''' Returns the centre ratio as the sum of up to five terms A_n·e^(−δ_n²·Fo). Example: Biot 1
    ''' and Fo 1 give δ_0 = π/2 and A_0 = 4/π, so the first term is 1.2732·e^(−2.467) ≈ 0.108, and
    ''' later terms are negligible. Errors are reported and return 0.
    ''' </summary>
    Friend Function TrovaTeta(ByVal Biot As Single, ByVal Fo As Single) As Single
        If Fo = 0 Then Return 1
        Try
            Dim i As Integer
            Dim aDelta(4), aA(4) As Single, VbRtn As Single
            ' ===================================================================================

            For i = 0 To aDelta.Count - 1
                ' Slots left at the sentinel stop the sum below, so fewer roots found simply means
                ' fewer terms.
                aDelta(i) = ValoreErrato
                aA(i) = ValoreErrato
            Next

            TrovaDeltaPerBiot(Biot, aDelta)
            Trova_A_PerBiot(aDelta, aA)

            If Biot = ValoreErrato Then
                Return ValoreErrato
            End If
            ' --------------------------------------
            VbRtn = 0

            For i = 0 To aDelta.Count - 1
                If aDelta(i) <= ValoreErrato Or aA(i) <= ValoreErrato Then Exit For
                VbRtn += aA(i) * Math.E ^ (-(aDelta(i) ^ 2) * Fo)
            Next

            ' With few terms at very small Fo the sum can exceed 1, so the ratio is capped.
            If VbRtn > 1 Then VbRtn = 1

            Return VbRtn
        Catch ex As Exception
            MostraErrore(ex, "Calcolo albero")
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Fills Mdelta with consecutive roots for this Biot. It stops at the first failure and leaves
    ''' the later slots as the caller set them.
    ''' </summary>
    Private Sub TrovaDeltaPerBiot(ByVal Biot As Single, ByRef Mdelta() As Single)
        Dim Cicla As Integer, Aux As Double = 0

        Cicla = 0

        ' With Biot exactly 1 the roots are (2n+1)·π/2, so no search is needed.
        If Biot = 1 Then
            Aux = (Math.PI / 2)
            While Cicla <= Mdelta.Count - 1
                Mdelta(Cicla) = Math.Round(Aux, 6)
                Aux += Math.PI
                Cicla += 1
            End While
            Exit Sub
        End If

        While Cicla <= Mdelta.Count - 1
            Try
                Dim Deltan As Single = TrovaValoreDeltan(Biot, Cicla)

                If Deltan <= ValoreErrato Then Exit Sub

                ' A result of exactly -1 makes the loop retry the same index. Other negative
                ' results leave the slot unchanged.
                If Deltan >= 0 Then
                    Mdelta(Cicla) = Math.Round(Deltan, 6)
                ElseIf Deltan = -1 Then
                    Cicla -= 1
                End If

            Catch ex As Exception
                ShowError()
                Exit While
            End Try
            Cicla += 1

        End While
    End Sub

    ''' <summary>
    ''' Converts each root into its coefficient with the same formula as Trova_A. It stops at the
    ''' first sentinel root, so the matching coefficient slots keep the caller's sentinel.
    ''' </summary>
    Private Sub Trova_A_PerBiot(ByVal Delta() As Single, ByRef M_A() As Single)

        Dim VbValA As Single, VbDelta As Single
        For i As Integer = 0 To Delta.Count - 1
            VbValA = 0

            VbDelta = Delta(i)
            If VbDelta <= ValoreErrato Then Exit For
            VbValA = 4 * (Math.Sin(VbDelta) - VbDelta * Math.Cos(VbDelta)) / _
             ((2 * VbDelta) - Math.Sin(2 * VbDelta))

            M_A(i) = VbValA

        Next

    End Sub

    ''' <summary>
    ''' Finds root number Indice of cot δ = (1 − Biot)/δ with a search whose step halves when it
    ''' reverses. For Biot below 1 the root lies in (nπ, nπ+π/2) and the search starts at nπ+π/2−1.4
    ''' moving down. Above 1 it lies in (nπ+π/2, (n+1)π) and starts at nπ+π/2+1.4. Example: Biot 0.5
    ''' with n 0 starts near 0.171 and settles near 1.1656.
    ''' </summary>
    Friend Function TrovaValoreDeltan(ByVal Biot As Single, ByVal Indice As Integer) As Single
        Dim VbIncBiot As Single, aRad, VbDeltanPrec, VbDeltanStim As Double, Pas As Single, V2 As Integer

        aRad = Indice * Math.PI

        VbIncBiot = 1 - Biot

        VbDeltanStim = aRad + (Math.PI / 2)

        VbDeltanPrec = -1
        V2 = 1
        Pas = 1.4

        If VbIncBiot > 0 Then
            ' VbDeltanPrec is the bracket edge the search must not cross: nπ for Biot below 1 and
            ' (n+1)π above 1.
            VbDeltanPrec = VbDeltanStim - (Math.PI / 2)
            ' The step is negative so that adding Pas moves toward smaller δ.
            Pas = Pas * -1
        ElseIf VbIncBiot < 0 Then
            VbDeltanPrec = VbDeltanStim + (Math.PI / 2)
        Else
            ' Biot exactly 1 makes the right side zero, so the root is nπ+π/2 directly.
            Return VbDeltanStim
        End If

        Dim DeltaValore As Double = VbDeltanStim + Pas

        Do
            Try

                Const VbValGrande As Integer = -20000
                Dim nFunz As Double = VbValGrande, dFunz As Double = VbValGrande
                nFunz = Math.Cos(DeltaValore) / Math.Sin(DeltaValore)
                dFunz = (1 - Biot) / DeltaValore

                ' When |(1−Biot)/δ| exceeds 2000 or 500, the accepted gap widens to 0.1 or 0.01.
                ' Otherwise the two sides must agree within 0.00001.
                If Math.Abs(dFunz) > 2000 Then
                    If Math.Abs(nFunz - dFunz) < 0.1 Then
                        Exit Do
                    End If
                ElseIf Math.Abs(dFunz) > 500 Then
                    If Math.Abs(nFunz - dFunz) < 0.01 Then
                        Exit Do
                    End If
                ElseIf Math.Abs(nFunz - dFunz) < 0.00001 Then
                    Exit Do
                End If


                ' A step toward the crossing that would leave the bracket is undone and halved
                ' until it fits. When the comparison shows the crossing is the other way, δ moves
                ' a full step back and Pas is halved.
                If VbIncBiot > 0 Then
                    If dFunz > nFunz Then ' Quindi dev'essere iterato incrementando questo valore
                        DeltaValore = DeltaValore + Pas
                        Do While DeltaValore < VbDeltanPrec
                            DeltaValore = DeltaValore - Pas
                            Pas = Pas / 2
                            DeltaValore = DeltaValore + Pas
                        Loop
                    Else
                        DeltaValore = DeltaValore - Pas
                        Pas = Pas / 2
                    End If
                ElseIf VbIncBiot < 0 Then
                    If dFunz < nFunz Then ' Deve aumentare il Valore di DeltaValore
                        DeltaValore = DeltaValore + Pas
                        Do While DeltaValore > VbDeltanPrec
                            DeltaValore = DeltaValore - Pas
                            Pas = Pas / 2
                            DeltaValore = DeltaValore + Pas
                        Loop
                    Else ' Deve diminuire il Valore di DeltaValore
                        DeltaValore = DeltaValore - Pas
                        Pas = Pas / 2
                    End If

                Else ' Se VbIncBiot=0 allora Biot = 1 e quindi i valori delta che lo soddisfano sono:
                    Return aRad
                End If

                V2 = V2 + 1

                ' After 199 passes without convergence the sentinel is returned, and it is also
                ' returned when the trigonometry throws.
                If V2 = 200 Then
                    Return ValoreErrato
                End If
            Catch ex As Exception
                Return ValoreErrato
            End Try
        Loop
        Return DeltaValore


    End Function

#End Region

    ''' <summary>
    ''' For each PuntiDiagramma row of this code, searches for the Fo where the centre ratio,
    ''' rounded to four decimals, equals 0.001, and stores it in FoFin and TetaFin. The first null F
    ''' column picks the window: F1 null searches 0.125 to 3 by 0.125, F2 null 3 to 10 by 1, F3 null
    ''' 10 to 50 by 2.5, and otherwise 50 to 250 by 10.
    ''' </summary>
    Friend Sub TrovaPuntiIntersezioneAsseX()

        Dim TetaMin As Single = 0.001
        Dim aInvBiot As Single, NewBiot As Single, Incremento As Single, VbFo As Single
        Dim MaxFo As Single, Cicla As Integer, VbRigaDati As DataRow
        Dim aTeta As Single

        For Each VbRigaDati In VbAvvio.DsCalcoli.PuntiDiagramma.Select("CodiceTipo ='" & _CodiceTipo & "'")

            aInvBiot = VbRigaDati("InvBiot")
            NewBiot = VbRigaDati("Biot")
            Incremento = ValoreErrato
            VbFo = ValoreErrato
            MaxFo = 0

            If VbRigaDati.IsNull("F1") Then
                VbFo = 0.125
                Incremento = 0.125
                MaxFo = 3
            ElseIf VbRigaDati.IsNull("F2") Then
                VbFo = 3
                Incremento = 1
                MaxFo = 10
            ElseIf VbRigaDati.IsNull("F3") Then
                VbFo = 10
                Incremento = 2.5
                MaxFo = 50
            Else
                VbFo = 50
                Incremento = 10
                MaxFo = 250
            End If

            ' Allows one extra step past the upper end of the window.
            MaxFo = MaxFo + Incremento

            Cicla = 0

            Do
                aTeta = Math.Round(TrovaTeta(NewBiot, VbFo), 4)

                ' A negative ratio skips the row, leaving FoFin and TetaFin unset.
                If aTeta < 0 Then
                    GoTo PassaAllaSuccessivaFo
                End If

                ' Because aTeta is rounded to four decimals, this matches only when it is exactly
                ' 0.0010.
                If Math.Abs(aTeta - TetaMin) < 0.0000001 Then
                    VbRigaDati("FoFin") = VbFo
                    VbRigaDati("TetaFin") = aTeta

                    Exit Do

                Else

                    ' Overshooting below 0.001 steps back and halves the step. Example: with step
                    ' 0.125, if Fo 1.5 falls below, the next Fo is 1.375 + 0.0625 = 1.4375.
                    If aTeta < TetaMin Then
                        VbFo = VbFo - Incremento
                        Incremento = Incremento / 2
                    End If

                    VbFo = VbFo + Incremento

                End If
                If VbFo > MaxFo Then Exit Do
                Cicla = Cicla + 1
                ' The search gives up after 31 evaluations or past MaxFo, leaving the row without
                ' FoFin.
                If Cicla > 30 Then Exit Do
            Loop
PassaAllaSuccessivaFo:
            ' This is the jump target, so progress is reported for every row, including skipped
            ' ones.
            MsgBarra(NewBiot.ToString, 1, FrmDiagramma_Pelviza)
        Next


    End Sub

#Region "Dati Tabella 3"
    ''' <summary>
    ''' Works like TrovaDelta, but gets up to 11 roots per Biot through TrovaDeltaPerBiot and rounds
    ''' them to five decimals into columns 2 to 12. Failed slots are left null.
    ''' </summary>
    Friend Sub TrovaMatriceDeltan(ByVal Biot_min As Single, ByVal Biot_max As Single, ByVal NumeroDelta As Integer)
        Dim VbIncrementoBiot As Single

        VbIncrementoBiot = Biot_min

        Do

            Dim aRiga As DataRow, ValDeltan() As Single, Ciclan As Integer

            aRiga = VbAvvio.DsCalcoli.Delta_n.NewDelta_nRow
            Dim nDecimali As Integer = 1

            If VbIncrementoBiot < 1 Then nDecimali = 2

            aRiga(0) = _CodiceTipo
            aRiga(1) = Math.Round(VbIncrementoBiot, nDecimali)

            ' ReDim (10) gives 11 slots, all set to the sentinel so that only the roots actually
            ' found are written.
            ReDim ValDeltan(10)
            For Ciclan = 0 To ValDeltan.Count - 1
                ValDeltan(Ciclan) = ValoreErrato
            Next

            TrovaDeltaPerBiot(VbIncrementoBiot, ValDeltan)

            For Ciclo As Integer = 0 To ValDeltan.Count - 1
                If ValDeltan(Ciclo) > ValoreErrato Then
                    aRiga(Ciclo + 2) = Math.Round(ValDeltan(Ciclo), 5)
                End If
            Next

            VbAvvio.DsCalcoli.Delta_n.Rows.Add(aRiga)

            If VbIncrementoBiot = Biot_max Then
                Exit Do
            End If

            ' Uses a coarser schedule than TrovaDelta, with steps of 10 from 9 and steps of 20
            ' from 49. With Biot_max 100 the values run 50, 70, 90, then 110, which the clamp
            ' turns into 100 for the last row.
            Select Case VbIncrementoBiot
                Case 0 To 0.09
                    VbIncrementoBiot = Math.Round(VbIncrementoBiot + 0.01, 2)
                Case 0.09 To 0.9
                    VbIncrementoBiot = Math.Round(VbIncrementoBiot + 0.1, 1)
                Case 0.9 To 9
                    VbIncrementoBiot = Math.Round(VbIncrementoBiot + 1, 0)
                Case 9 To 49
                    VbIncrementoBiot = Math.Round(VbIncrementoBiot + 10, 0)
                Case 49 To 199
                    VbIncrementoBiot = Math.Round(VbIncrementoBiot + 20, 0)
                Case Is > 199
                    Exit Sub
            End Select
            If VbIncrementoBiot > Biot_max Then VbIncrementoBiot = Biot_max

        Loop

    End Sub
    ''' <summary>
    ''' Builds one Coef_A row per Delta_n row and copies the Biot value across. It reads every
    ''' Delta_n row, whatever its CodiceTipo.
    ''' </summary>
    Friend Sub TrovaMatriceAn()


        Dim aA As Single, aRigaCoeff As DataRow, aDeltanRow As DataRow, Cicla As Integer, aDelta As Single


        For Each aDeltanRow In VbAvvio.DsCalcoli.Delta_n.Rows
            aRigaCoeff = VbAvvio.DsCalcoli.Coef_A.NewRow
            aRigaCoeff("CodiceTipo") = _CodiceTipo
            aRigaCoeff("Biot") = aDeltanRow("Biot")
            ' Il ciclo termina a 10, poichè si suppone di utilizzare i primi 2 valori come impostazione. Nella routine è 
            ' possibile in caso, modificare questo dato
            For Cicla = 2 To 10
                aA = 0

                ' An empty root column throws on conversion. The exception is swallowed and that
                ' coefficient column stays empty.
                Try
                    aDelta = aDeltanRow(Cicla)
                    aA = 4 * (Math.Sin(aDelta) - aDelta * Math.Cos(aDelta)) / _
                    ((2 * aDelta) - Math.Sin(2 * aDelta))

                    aRigaCoeff(Cicla) = aA
                Catch ex As Exception
                End Try
            Next

            VbAvvio.DsCalcoli.Coef_A.Rows.Add(aRigaCoeff)
        Next

    End Sub

#End Region

#Region "Calcolo Punti Iniziali"
    ''' <summary>
    ''' Replaces each row's FoIn/TetaIn start point with the ratio at Fo 0.06, which is 0.1 less
    ''' 0.04. The 1/Biot 0 row uses Fo 0 instead, where TrovaTeta returns 1.
    ''' </summary>
    Private Sub TrovaPuntiIniziali()

        Dim Res As Single = Rnd(2)
        Dim aRiga As Object, Biot As Single, Fo As Single, TetaFo As Single, aInvBiot As Single

        For Each aRiga In VbAvvio.DsCalcoli.PuntiDiagramma.Select("CodiceTipo ='" & _CodiceTipo & "'")

            aInvBiot = aRiga.Item("InvBiot")
            Biot = aRiga.Item("Biot")
            Fo = 0.1

            If aInvBiot = 0 Then
                ' Qua il Numero di Fo lo settiamo a 0
                Fo = 0
            End If

            If Fo > 0.04 Then Fo = Fo - 0.04

            TetaFo = Math.Round(TrovaTeta(Biot, Fo), 4)

            aRiga.Item("FoIn") = Fo
            aRiga.Item("TetaIn") = TetaFo

            MsgBarra(Biot.ToString, 1, FrmDiagramma_Pelviza)

        Next

    End Sub
#End Region

    ''' <summary>
    ''' For 1/Biot from 0.02 to 100, adds a PuntiCorrezione row for each relative position from 0 to
    ''' 1. Each row holds the first root and the ratio sin(δx)/(δx) rounded to four decimals, with
    ''' position 0 fixed at 1.
    ''' </summary>
    Friend Sub TrovaPuntiCorrezione()
        Dim VbAxl() As Single = New Single(6) {0, 0.2, 0.4, 0.6, 0.8, 0.9, 1}
        Dim VbAxBi As Double = 0.02

        Do While VbAxBi <= 100

            Dim VbX As Double, VbDeltaX As Single, VbRigaX As DataRow, vAxL As Single, VbTeta_Xl As Single
            VbX = 1 / VbAxBi
            VbDeltaX = TrovaValoreDeltan(VbX, 0)


            For Each vAxL In VbAxl
                VbTeta_Xl = TrovaTeta_XL(VbX, vAxL)

                If vAxL = 0 Then VbTeta_Xl = 1
                VbRigaX = VbAvvio.DsCalcoli.PuntiCorrezione.NewRow()

                VbRigaX(0) = _CodiceTipo
                VbRigaX(1) = vAxL
                VbRigaX(2) = VbAxBi
                VbRigaX(3) = VbDeltaX
                VbRigaX(4) = Math.Round(VbTeta_Xl, 4)
                VbAvvio.DsCalcoli.PuntiCorrezione.Rows.Add(VbRigaX)
            Next

            ' The step grows with 1/Biot: 0.005 below 0.1, 0.05 up to 1, 0.5 up to 10 and 5 up to
            ' 100, so the values run 0.02, 0.025, 0.03 and so on.
            Select Case VbAxBi
                Case Is < 0.1
                    VbAxBi = VbAxBi + 0.005
                Case 0.1 To 1
                    VbAxBi += 0.05
                Case 1 To 10
                    VbAxBi += 0.5
                Case 10 To 100
                    VbAxBi += 5
            End Select

        Loop

    End Sub
    ''' <summary>
    ''' Uses only the first root. Example: Biot 1 gives δ = π/2, and X_L 1 gives sin(π/2)/(π/2) ≈
    ''' 0.6366. X_L 0 returns 1 so that nothing is divided by zero.
    ''' </summary>
    Friend Function TrovaTeta_XL(ByVal Biot As Single, ByRef X_L As Single) As Single

        If X_L = 0 Then
            Return 1
        End If

        Dim VbValDeltan As Single

        VbValDeltan = TrovaValoreDeltan(Biot, 0)

        Return Math.Sin(VbValDeltan * X_L) / (VbValDeltan * X_L)

    End Function

    ''' <summary>
    ''' Runs the same sweep as TrovaPuntiCorrezione for one position, writing into the caller's
    ''' table. That table must take the five values in columns 0 to 4 in this order, and a sentinel
    ''' position adds nothing.
    ''' </summary>
    Friend Sub PuntiCorrezione_X_L(ByRef x_l As Single, ByVal TabellaPunti As DataTable)

        If x_l <= ValoreErrato Then Exit Sub

        Dim VbAxBi As Double = 0.02

        Do While VbAxBi <= 100

            Dim VbX As Double, VbDeltaX As Single, VbRigaX As DataRow, VbTeta_Xl As Single
            VbX = 1 / VbAxBi
            VbDeltaX = TrovaValoreDeltan(VbX, 0)

            VbTeta_Xl = TrovaTeta_XL(VbX, x_l)

            VbRigaX = TabellaPunti.NewRow()

            VbRigaX(0) = _CodiceTipo
            VbRigaX(1) = x_l
            VbRigaX(2) = VbAxBi
            VbRigaX(3) = VbDeltaX
            VbRigaX(4) = Math.Round(VbTeta_Xl, 4)
            TabellaPunti.Rows.Add(VbRigaX)

            Select Case VbAxBi
                Case Is < 0.1
                    VbAxBi = VbAxBi + 0.005
                Case 0.1 To 1
                    VbAxBi += 0.05
                Case 1 To 10
                    VbAxBi += 0.5
                Case 10 To 100
                    VbAxBi += 5
            End Select

        Loop

    End Sub

    ''' <summary>
    ''' TipoCalcolo "Bi" draws a Q-ratio curve over Fo for each Biot in
    ''' NumeriBiot_PerCurve_Trasporto. Any other value draws a curve over Biot for each Fo in
    ''' NumeriFo_PerCurve_Trasporto.
    ''' </summary>
    Friend Sub TrovaPuntiTrasportoTermico(ByVal TipoCalcolo As Object)

        If TipoCalcolo = "Bi" Then
            For Each VbBi As Single In VbAvvio.NumeriBiot_PerCurve_Trasporto
                TrovaPuntiTrasportoTermico_Biot(VbBi, False)
            Next
        Else
            For Each VbFo As Single In VbAvvio.NumeriFo_PerCurve_Trasporto
                TrovaPuntiTrasportoTermico_Fo(VbFo, False)
            Next
        End If

    End Sub
    ''' <summary>
    ''' Builds the curves for the current Biot and Fo only when PuntiTrasportoTermico_Corrente has
    ''' no matching rows yet. Biot curves are matched by Bi2_Fo &gt; 0 and Fo curves by Bi2_Fo &lt;
    ''' -100. The Fo sweep passes -1000 where the Biot sweep passes a positive Bi²·Fo.
    ''' </summary>
    Friend Sub TrovaPuntiTrasportoTermico_Corrente(ByVal _Biot As Single, ByVal _Fo As Single, ByVal _TipoGrafico As String)
        Dim VbSelett As String = ""

        If _Biot > ValoreErrato Then
            VbSelett = "CodiceTipo = '" & _CodiceTipo & "' and Biot = '" & _Biot & "' and Bi2_Fo > 0"

            If VbAvvio.DsCalcoli.PuntiTrasportoTermico_Corrente.Select(VbSelett).Count <= 0 Then
                TrovaPuntiTrasportoTermico_Biot(_Biot, True)
            End If
        End If
        If _Fo > ValoreErrato Then
            VbSelett = "CodiceTipo = '" & _CodiceTipo & "' and Fo = '" & _Fo & "' and Bi2_Fo < -100 "
            If VbAvvio.DsCalcoli.PuntiTrasportoTermico_Corrente.Select(VbSelett).Count <= 0 Then
                TrovaPuntiTrasportoTermico_Fo(_Fo, True)
            End If

        End If
    End Sub
    ''' <summary>
    ''' Returns the sentinel if either input is the sentinel; otherwise it returns the Q ratio built
    ''' from roots 0 to NumeroDelta.
    ''' </summary>
    Friend Function TrovaPuntoTrasportoTermico_Corrente(ByRef _Biot As Single, ByRef _Fo As Single, ByRef NumeroDelta As Integer) As Single


        If _Biot = ValoreErrato Or _Fo = ValoreErrato Then
            Return ValoreErrato
        End If

        Return TrovaQ_Bi(_Biot, _Fo, NumeroDelta)

    End Function

    ''' <summary>
    ''' Walks Bi²·Fo (VbDeltaFo) upward and writes one row per point, with Fo = Bi²·Fo / Bi² and the
    ''' Q ratio taken from 19 roots. Example: Biot 2 starts at Fo 0.00001/4 = 0.0000025, then jumps
    ''' to Bi²·Fo 0.001, which is Fo 0.00025.
    ''' </summary>
    Friend Sub TrovaPuntiTrasportoTermico_Biot(ByRef _Biot As Single, Optional ByVal Corrente As Boolean = False)
        Dim VbQt2 As Double, VbAggFo As Single = 0.00001, VbDeltaFo As Single, VbDeltaIniziale As Single, VbFo As Single, VbQt As Double, VbQt3 As Double

        VbDeltaIniziale = 0.00001

        VbFo = VbDeltaIniziale / _Biot / _Biot
        VbQt = TrovaQ_Bi(_Biot, VbFo, 18)
        AggiungiRigaTrasporto(_CodiceTipo, VbFo, _Biot, VbQt, VbDeltaIniziale, Corrente)

        VbDeltaFo = VbDeltaIniziale ' Salvo il valore iniziale

        ' The first point is always at Bi²Fo = 0.00001. Larger Biot numbers then jump ahead to
        ' 0.01 (Bi ≥ 5) or 0.001 (Bi ≥ 1), smaller ones go on from the next step, 0.00002.
        If _Biot >= 5 Then
            VbDeltaFo = VbDeltaFo * 1000
        ElseIf _Biot >= 1 Then
            VbDeltaFo = VbDeltaFo * 100
        Else
            VbDeltaFo += VbAggFo
        End If


        Do While True

            VbFo = VbDeltaFo / _Biot / _Biot
            VbQt3 = TrovaQ_Bi(_Biot, VbFo, 18)

            ' Phase one uses coarse steps until Q/Q0 passes 0.85 or Bi²Fo reaches 10000. Phase two
            ' writes that Bi²Fo and continues from it with finer steps.
            If VbQt3 > 0.85 Then Exit Do
            If VbDeltaFo >= 10000 Then Exit Do
            AggiungiRigaTrasporto(_CodiceTipo, VbFo, _Biot, VbQt3, VbDeltaFo, Corrente)

            ' *********************************
            If Math.Abs(1 - VbQt3) < 0.001 And VbDeltaFo < 10000 Then
                VbDeltaFo = 10000
            Else ' *********************************
                ' Each step equals the lower bound of the current decade, or 500 in the last
                ' decade, so 0.002 becomes 0.003. Rounding to five decimals keeps Single drift
                ' from missing the Case bounds.
                Select Case VbDeltaFo
                    Case Is < 0.0001
                        VbAggFo = 0.00001
                    Case 0.0001 To 0.001
                        VbAggFo = 0.0001
                    Case 0.001 To 0.01
                        VbAggFo = 0.001
                    Case 0.01 To 0.1
                        VbAggFo = 0.01
                    Case 0.1 To 1
                        VbAggFo = 0.1
                    Case 1 To 10
                        VbAggFo = 1
                    Case 10 To 100
                        VbAggFo = 10
                    Case 100 To 1000
                        VbAggFo = 100
                    Case 1000 To 10000
                        VbAggFo = 500
                End Select
                VbDeltaFo = Math.Round(VbDeltaFo + VbAggFo, 5)
            End If

        Loop

        Do While True

            VbFo = VbDeltaFo / _Biot / _Biot
            VbQt2 = TrovaQ_Bi(_Biot, VbFo, 18)
            AggiungiRigaTrasporto(_CodiceTipo, VbFo, _Biot, VbQt2, VbDeltaFo, Corrente)
            ' The point at or past 10000 is written before the loop ends.
            If VbDeltaFo >= 10000 Then Exit Do
            ' *********************************
            If Math.Abs(1 - VbQt2) < 0.001 And VbDeltaFo < 10000 Then
                VbDeltaFo = 10000
            Else ' *********************************
                ' Steps are mostly one tenth of the decade's lower bound, so 0.5 becomes 0.51 and
                ' 20 becomes 21.
                Select Case VbDeltaFo
                    Case Is < 0.01
                        VbAggFo = 0.0005
                    Case 0.01 To 0.1
                        VbAggFo = 0.001
                    Case 0.1 To 1
                        VbAggFo = 0.01
                    Case 1 To 10
                        VbAggFo = 0.1
                    Case 10 To 100
                        VbAggFo = 1
                    Case 100 To 1000
                        VbAggFo = 10
                    Case 1000 To 10000
                        VbAggFo = 100
                End Select
                VbDeltaFo = Math.Round(VbDeltaFo + VbAggFo, 5)
            End If
        Loop

    End Sub

    ''' <summary>
    ''' Sweeps Biot from 0.001 to 100 at a fixed Fo and writes one row per point. Steps are 0.001,
    ''' 0.005, 0.01, 0.5 and 5 by range, and Biot accumulates in a Single without rounding.
    ''' </summary>
    Friend Sub TrovaPuntiTrasportoTermico_Fo(ByRef _Fo As Single, Optional ByVal Corrente As Boolean = False)
        Dim VbBiot As Single = 0.001, VbQt As Double

        Do While VbBiot <= 100

            VbQt = TrovaQ_Bi(VbBiot, _Fo, 18)
            AggiungiRigaTrasporto(_CodiceTipo, _Fo, VbBiot, VbQt, -1000, Corrente)

            Select Case VbBiot
                Case Is < 0.01
                    VbBiot += 0.001
                Case 0.01 To 0.1
                    VbBiot += 0.005
                Case 0.1 To 1
                    VbBiot += 0.01
                Case 1 To 10
                    VbBiot += 0.5
                Case 10 To 100
                    VbBiot += 5
            End Select

        Loop

    End Sub

    ''' <summary>
    ''' Sums (1 − e^(−δ²Fo))·A_n over roots 0 to NumeroDelta, with A_n from the same coefficient
    ''' formula as Trova_A.
    ''' </summary>
    Friend Function TrovaQ_cor(ByRef Biot As Single, ByRef Fo As Single, ByRef NumeroDelta As Integer) As Single
        Dim VbDeltan() As Double, VbA_n() As Double, VbQt As Double, ValoreDelta As Double, VbSum As Double

        ReDim VbDeltan(NumeroDelta)
        ReDim VbA_n(NumeroDelta)

        For Cicla As Integer = 0 To NumeroDelta
            ValoreDelta = TrovaValoreDeltan(Biot, Cicla)
            VbSum = 4 * (Math.Sin(ValoreDelta) - ValoreDelta * Math.Cos(ValoreDelta)) / _
                                  ((2 * ValoreDelta) - Math.Sin(2 * ValoreDelta))
            VbQt += (1 - Math.E ^ (-(ValoreDelta ^ 2) * Fo)) * VbSum
            VbDeltan(Cicla) = ValoreDelta
            VbA_n(Cicla) = VbSum
        Next

        Return VbQt

    End Function

    ''' <summary>
    ''' Computes the Q ratio 1 − Σ 6Bi²/(δ²(δ²+Bi²−Bi))·e^(−δ²Fo) over roots 0 to NumeroDelta.
    ''' Example: for Biot 1 and Fo 1, δ_0 = π/2 gives weight 96/π⁴ ≈ 0.9855 and term 0.9855·0.0848 ≈
    ''' 0.0836, so the result is about 0.916. Larger Fo drives the result toward 1.
    ''' </summary>
    Friend Function TrovaQ_Bi(ByRef Biot As Single, ByRef Fo As Single, ByRef NumeroDelta As Integer) As Single
        Dim VbSum As Double, ValoreDelta As Double, VbQt_Qin As Single = 0

        For Cicla As Integer = 0 To NumeroDelta
            ValoreDelta = TrovaValoreDeltan(Biot, Cicla)
            VbSum = (6 * Biot ^ 2) / ((ValoreDelta ^ 2) * ((ValoreDelta ^ 2) + (Biot ^ 2) - Biot))
            VbQt_Qin += VbSum * Math.E ^ (-(ValoreDelta ^ 2) * Fo)
        Next

        Return 1 - VbQt_Qin

    End Function

End Class

Imports System.Data
Imports System.Math
Imports System.Windows

Module VbFunzioni

    ''' <summary>
    ''' Aggiunge un punto alla tabella dei punti di trasporto termico (DsCalcoli.PuntiTrasportoTermico oppure DsCalcoli.PuntiTrasportoTermico_Corrente)
    ''' </summary>
    ''' <param name="_CodiceTipo">Codice tipo Materiale/Temp_iniziale/Temperatura_ambiente</param>
    ''' <param name="Fo"></param>
    ''' <param name="Biot"></param>
    ''' <param name="Q"></param>
    ''' <param name="Biot_Fo"></param>
    ''' <remarks></remarks>
    Friend Sub AggiungiRigaTrasporto(ByRef _CodiceTipo As String, ByRef Fo As Single, ByRef Biot As Single, ByRef Q As Single, _
                                     ByRef Biot_Fo As Single, Optional ByVal Corrente As Boolean = False)

        ' Both branches fill the first five columns by position, so the two tables must share that
        ' column order. The Corrente column is False in every row of PuntiTrasportoTermico and
        ' True in every row of PuntiTrasportoTermico_Corrente.
        If Corrente = False Then
            Dim riga As DataRow
            riga = DsCalcoli.PuntiTrasportoTermico.NewRow 'riga deve essere considerata la riga della tabella dei punti di trasporto termico
            riga(0) = _CodiceTipo
            riga(1) = Round(Fo, 9)
            riga(2) = Round(Biot, 5)
            riga(3) = Round(Q, 4)
            riga(4) = Round(Biot_Fo, 7)
            riga("Corrente") = Corrente
            'Inserzione della nuova riga nel datatable
            DsCalcoli.PuntiTrasportoTermico.Rows.Add(riga)

        Else
            Dim riga As DataRow
            riga = DsCalcoli.PuntiTrasportoTermico_Corrente.NewRow 'riga deve essere considerata la riga della tabella dei punti di trasporto termico
            riga(0) = _CodiceTipo
            riga(1) = Round(Fo, 9)
            riga(2) = Round(Biot, 5)
            riga(3) = Round(Q, 4)
            riga(4) = Round(Biot_Fo, 7)
            riga("Corrente") = Corrente
            'Inserzione della nuova riga nel datatable
            DsCalcoli.PuntiTrasportoTermico_Corrente.Rows.Add(riga)
        End If
    End Sub

    Friend Function Bessel(ByVal m As Integer, ByVal x As Double, Optional ByVal Precisione As Single = 0.000000000001, Optional ByRef N0 As Integer = 0) As Single

        ' Below 10.17 the power series is summed, and from 10.17 on the integral form with 100
        ' intervals is used. The series always runs to 1e-12 whatever Precisione is.
        If (x < 10.17) Then
            Bessel = CType(Bessel1(m, x, 0.000000000001, N0), Single)
        Else
            Dim N_Max As Integer = 100 ' numero funzioni seno
            Bessel = Bessel_Cos(m, x, N_Max)
        End If

    End Function

    Private Function Bessel_Cos(ByRef n As Integer, ByRef x As Double, ByRef Nmax As Integer) As Single
        ' This is the trapezoidal rule over t in [0, π] for J_n(x) = (1/π)∫cos(x·sin t − n·t)dt
        ' with step π/Nmax. The end points t = 0 and t = π weigh half, giving 1/2 and cos(nπ)/2.
        ' The step times 1/π leaves a division by Nmax.
        Dim Bessel_Temp As Single = 0.5
        Bessel_Temp += Cos(n * PI) / 2
        Dim Aus1 As Single = 0.0
        For j As Integer = 1 To Nmax - 1
            Aus1 += Cos(x * Sin(j * PI / Nmax) - n * j * PI / Nmax)
        Next
        Bessel_Temp = (Bessel_Temp + Aus1) / Nmax
        Bessel_Cos = Bessel_Temp
    End Function

    Friend Function Bessel1(ByVal m As Integer, ByVal x As Double, Optional ByVal Precisione As Double = 0.000000000001, Optional ByRef N0 As Integer = 0) As Double

        Dim ValoreMax As Integer = -1

        Dim Aus1 As Single

        Dim Ym As Double
        Dim Aus2 As Double

        Dim X_Mezzi As Double = x / 2

        Dim Fattore_Imp(350) As Long
        Dim Fattore_Par(350) As Long

        Dim VettoreFattori(350) As Long
        Dim totale As Double
        Dim Add As Double

        Dim N_Termini As Integer

        Dim Fattoriale1_Imp As Long
        Dim Fattoriale2_Imp As Long

        Dim Sx As Single = 1, SVm As Decimal = 1, SVn As Decimal = 1

        Fattore_Imp(0) = 1
        Fattore_Par(0) = 1
        VettoreFattori(0) = 1

        N_Termini = 0
        Fattoriale1_Imp = 1
        Fattoriale2_Imp = 1

        ' Sx becomes (x/2)^m and Fattoriale2_Imp becomes m!, the numerator and denominator of the
        ' first term.
        For i As Short = 1 To m
            Fattoriale2_Imp *= (N_Termini + i)
            Sx = CSng(Sx * X_Mezzi)
        Next i

        If m = 0 Then
            Sx = 1.0
        End If

        Ym = 1
        Aus2 = (x / 2) ^ m
        Aus1 = Sx * Convert.ToSingle(SVm / Fattoriale1_Imp) * Convert.ToSingle(SVn) / Fattoriale2_Imp

        'Primo elemento della sommatoria
        totale = 0
        Try
            ' Terms are added until one falls to Precisione or below. For x = 0 and m > 0 the
            ' first term is already 0, so nothing is added and 0 is returned.
            Do While Math.Abs(Aus1) > Precisione
                totale = totale + Aus1

                N_Termini = N_Termini + 1

                Fattoriale1_Imp = Fattoriale1_Imp * N_Termini

                Fattoriale2_Imp = Fattoriale2_Imp * (N_Termini + m)

                SVm = CDec(Convert.ToDouble(SVm) * -X_Mezzi)

                SVn = CDec(Convert.ToDouble(SVn) * X_Mezzi)

                Dim ProdottoFattori As Long

                Add = Sx * Convert.ToSingle(SVm) * Convert.ToSingle(SVn)
                Ym = -x * x * Aus2 * Ym / 4
                Try
                    ' Only this product is tested for overflow of Long, which VB checks. When the
                    ' next (k+m)! step would not fit, the current k! and (k+m)! are saved as
                    ' chunks and restarted at 1. Each factorial is then the product of its saved
                    ' chunks and the running value.
                    ProdottoFattori = Fattoriale2_Imp * (N_Termini + m + 1)
                Catch ex As OverflowException

                    ValoreMax += 1
                    Fattore_Imp(ValoreMax) = Fattoriale1_Imp
                    Fattore_Par(ValoreMax) = Fattoriale2_Imp

                    Fattoriale1_Imp = 1
                    Fattoriale2_Imp = 1
                End Try

                ' Term k is (x/2)^m·(-x/2)^k·(x/2)^k/(k!·(k+m)!). The loop below divides by every
                ' saved chunk to restore the full factorials.
                Aus1 = Sx * Convert.ToSingle(SVm / Fattoriale1_Imp) * Convert.ToSingle(SVn / Fattoriale2_Imp)
                For j As Integer = 0 To ValoreMax
                    Aus1 = Aus1 / Fattore_Imp(j)
                    Aus1 = Aus1 / Fattore_Par(j)
                Next
            Loop
        Catch exErr As Exception
            ' -20000 is the same marker that Interpola treats as a missing value.
            Return ValoreErratoP
        End Try

        N0 = N_Termini

        Return totale
    End Function

    ''' <summary>
    ''' Trova lo zero della funzione di Bessel
    ''' </summary>
    ''' <param name="m">Ordine funzione</param>
    ''' <param name="xin">Punto iniziale (migliore approsimazione)</param>
    ''' <param name="Precisione">Precisione</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function TrovaZero_Bessel(ByVal m As Integer, ByVal xin As Single, Optional ByVal Precisione As Single = 0.00000000001) As Single
        Dim Ym As Single

        Dim Reiterazioni As Integer

        Dim old1 As Double = xin + 0.01 'Forzo a 0.01
        '==========
        Dim old2 As Double = old1 + 0.5

        Reiterazioni = 0

        Ym = Bessel(m, old1, 0.000000000001)

        Dim y1 As Single = Bessel(m, old2, 0.000000000001)
        ' Steps right by 0.6 until J_m changes sign between old1 and old2, so the interval
        ' brackets a zero.
        Do While (y1 * Ym > 0)
            old2 = old2 + 0.6

            y1 = Bessel(m, old2, 0.000000000001)

        Loop
        '==========
        Do
            Dim x2 As Double = (old1 + old2) / 2
            Dim y2 As Double = Bessel(m, x2, 0.000000000001)
            ' An exact zero is caught here, before the sign test, which would move neither end.
            If Math.Abs(y2) < 0.0000001 Then
                Return CType(x2, Single)
            ElseIf (old2 - old1 < 0.00000001) And (Math.Abs(y2) < 0.00001) Then
                Return CType((old2 + old1) / 2, Single)
            End If

            ' old1 keeps the sign of Ym and old2 the opposite one, so the bracket always holds a
            ' sign change even though Ym is never recomputed.
            If (y2 * Ym > 0) Then
                old1 = x2
            ElseIf (y2 * Ym < 0) Then
                old2 = x2
            End If

            Reiterazioni = Reiterazioni + 1

            ' -20000 marks that no zero was found within 20000 halvings.
            If Reiterazioni > 20000 Then Return ValoreErratoP
        Loop

    End Function

    ''' <summary>
    ''' Calcola i valori delle funzioni di Bessel di ordine da 0 a 5 per x da 0 a xmax
    ''' </summary>
    ''' <param name="xmax">Massimo valore di x per il calcolo delle funzioni di Bessel</param>
    ''' <remarks></remarks>
    Friend Sub TrovaValori_Bessel(ByVal xmax As Single, ByRef Nmax As Single)

        Dim Passo As Single
        Dim n As Integer
        Dim riga As DataRow
        Dim valore0 As Single

        n = 0

        ' The step is rounded to one decimal. For example, xmax = 10 and Nmax = 30 give 0.3
        ' instead of 0.333, so rows lie at 0, 0.3, 0.6 and so on up to xmax. A step that rounds to
        ' 0 (xmax / Nmax below 0.05) becomes 0.1, or the loop below would never end.
        Passo = Max(Round(xmax / Nmax, 1), 0.1)
        For valore0 = 0 To xmax Step Passo
            riga = DsCalcoli.Funzioni_Bessel.NewRow 'riga deve essere considerata la riga della tabella delle funzioni di Bessel
            riga(0) = n
            riga(1) = valore0
            '===========================
            riga(2) = Round(Bessel(0, valore0), 7)
            riga(3) = Round(Bessel(1, valore0), 7)
            riga(4) = Round(Bessel(2, valore0), 7)
            riga(5) = Round(Bessel(3, valore0), 7)
            riga(6) = Round(Bessel(4, valore0), 7)
            riga(7) = Round(Bessel(5, valore0), 7)

            'Inserzione della nuova riga nel datatable
            DsCalcoli.Funzioni_Bessel.Rows.Add(riga)

            n = n + 1

            MsgBarra("zer " & n.ToString, 0, FrmTabelle)
        Next

    End Sub

    ''' <summary>
    ''' Interpola un punto dato sulla retta passante per (x_min;y_min) e (x_max;y_max)
    ''' </summary>
    ''' <param name="x_cor"></param>
    ''' <param name="y_cor"></param>
    ''' <param name="x_min"></param>
    ''' <param name="x_max"></param>
    ''' <param name="y_min"></param>
    ''' <param name="y_max"></param>
    ''' <returns>False se non è possibile effettuare l'interpolazione (ad esempio perchè mancano un due valori su quattro). Se il punto x_cor o y_cor risultano già interpolati allora ritorna False e non modifica nulla</returns>
    ''' <remarks></remarks>
    Friend Function Interpola(ByRef x_cor As Double, ByRef y_cor As Double, ByVal x_min As Double, _
                              ByVal x_max As Double, ByVal y_min As Double, ByVal y_max As Double) As Boolean
        ' -20000 marks an unknown value. Exactly one of x_cor and y_cor must be unknown and all
        ' four end points known, otherwise False is returned and nothing changes.
        If x_cor = ValoreErratoP And y_cor = ValoreErratoP Then
            Return False
        ElseIf x_cor > ValoreErratoP And y_cor > ValoreErratoP Then
            Return False
        ElseIf x_min = ValoreErratoP Or y_min = ValoreErratoP Or x_max = ValoreErratoP Or y_max = ValoreErratoP Then
            Return False
        End If

        Try

            If x_cor = ValoreErratoP Then 'Se il punto è da interpolare
                If y_min = y_max Then 'In questo intervallo (y_min, y_max) ci possono essere infiniti valori e quindi nell'interpolazione anche punti da considerare -20000
                    Return False
                End If
                x_cor = x_min + ((y_cor - y_min) * (x_max - x_min) / (y_max - y_min))
            ElseIf y_cor = ValoreErratoP Then 'Se il punto è da interpolare
                If x_min = x_max Then 'In questo intervallo (x_min, x_max) ci possono essere infiniti valori
                    Return False
                End If
                ' For example, (0; 2) and (10; 4) with x_cor = 5 give y_cor = 2 + 5·2/10 = 3.
                y_cor = y_min + ((x_cor - x_min) * (y_max - y_min) / (x_max - x_min))
            End If

        Catch ex As Exception
            Return False
        End Try

        Return True
    End Function


End Module

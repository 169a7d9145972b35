' Shared helpers for a Windows Forms diagram program: layout and axis-limit records, conversion
' between millimetres and hundredths of an inch, status-bar and label messages, error dialogs, a
' single-instance check, straight-line and interval maths, number formatting for labels, and flag
' updates on rows of the DsCalcoli dataset. Inputs come in as arguments, and results go back as
' return values, as ByRef arguments or by writing into controls passed by the caller. Failures
' inside the helpers are shown through MostraErrore, and the caller gets False instead of an
' exception.
Imports System.Windows.Forms
Imports System.Data
Imports System.Diagnostics
Imports System.Globalization

Module VbFunzioniGenerali

#Region "Strutture"
    Friend Structure TipoDatiDiagramma
        Public AltezzaTotale As Integer
        Public BaseTotale As Integer
        Public AltezzaDiagramma As Integer
        Public BaseDiagramma As Integer
        Public MargineSuperiore As Integer
        Public MargineSinistro As Integer
        Public B0 As Integer
        Public H0 As Integer
        Public DeltaX As Integer
        Public DeltaY As Integer
        Public Font01 As Font
        Public Font02 As Font
        Public Font03 As Font
        Public Font04 As Font
        Public kL As Single
    End Structure

    ''' <summary>
    ''' Members declared with Dim inside a Structure are Public, so callers can set these fields
    ''' directly; Xmax and Ymax are Integer, so a Single assigned to them is rounded.
    ''' </summary>
    Friend Structure TipoDatiLimitiDiagramma
        Dim CodiceDiagramma As String
        Dim Quota As Single
        Dim Xmin As Single
        Dim Xmax As Integer
        Dim Ymin As Single
        Dim Ymax As Integer
        Dim RapportoB_H As Single
        Dim TipoDiagramma As Integer
    End Structure

    Public Structure TipoDatiSchermo
        Dim RisoluzioneX As Integer
        Dim RisoluzioneY As Integer
    End Structure
#End Region

    ''' <summary>
    ''' Module-level instances, so every form that uses this module reads and writes the same two
    ''' limit records.
    ''' </summary>
    Friend DatiLimitiDiagramma As TipoDatiLimitiDiagramma
    Friend DatiLimitiDiagrammaCo As TipoDatiLimitiDiagramma

    Friend Sub Separatore_Decimale()

        ' Asc takes the character code of the first character of the current culture's decimal
        ' separator; SepC gets the other of comma (44) and period (46), so an Italian culture
        ' gives Sep = 44 and SepC = 46. Any other separator leaves SepC unchanged.
        Sep = Asc(NumberFormatInfo.CurrentInfo.NumberDecimalSeparator)
        If Sep = 46 Then
            SepC = 44
        ElseIf Sep = 44 Then
            SepC = 46
        End If
    End Sub

    ''' <summary>
    ''' Divides by 3.936, so 393.6 gives 100.0; the ByRef argument is only read.
    ''' </summary>
    Friend Function TrasformainMillimetri(ByRef Numero As Single) As Single
        Return (Numero / 3.936)
    End Function

    Friend Function TrasformainCentPollici(ByRef Numero As Single) As Integer
        ' Math.Floor rounds down before the conversion to Integer, so 10 gives 39.36 -> 39 and -10
        ' gives -39.36 -> -40; converting 39 back gives about 9.91, not 10.
        Return (Math.Floor(Numero * 3.936))
    End Function

    Friend Sub ShowError()

        ' Puts the cursor back to the default first, so the dialog is not shown under a wait
        ' cursor.
        Cursor.Current = Cursors.Default
        Dim s As String = "Si è verificato il seguente errore:" + vbTab & vbCr & vbCr
        ' The text of the Err object is added only for a positive error number, but the number is
        ' always shown, even when it is 0.
        If Err.Number > 0 Then s = s & ErrorToString() & vbCr
        s = s & "Numero: " & Err.Number
        Beep()
        MsgBox(s)

    End Sub

    ''' <summary>
    ''' Writes to the first panel of the status bar on FrmDiagramma_Pelviza; an empty message shows
    ''' "Pronto". The flag is compared with True, which as a Short is -1, so only -1 adds the wait
    ''' suffix.
    ''' </summary>
    Friend Sub MsgBar(ByRef rsMsg As String, ByRef rPauseFlag As Short)

        If Len(rsMsg) = 0 Then
            FrmDiagramma_Pelviza.BarraStato.Panels(0).Text = "Pronto"
        Else
            If rPauseFlag = True Then
                FrmDiagramma_Pelviza.BarraStato.Panels(0).Text = rsMsg & ", attendere..."
            Else
                FrmDiagramma_Pelviza.BarraStato.Panels(0).Text = rsMsg
            End If
        End If

    End Sub

    ''' <summary>
    ''' FormAttivo is late-bound, so any form with a BarraStato member works, and one without it
    ''' fails at run time.
    ''' </summary>
    Friend Sub MsgBarra(ByRef rsMsg As String, ByRef rPauseFlag As Short, ByVal FormAttivo As Object)

        If Len(rsMsg) = 0 Then
            FormAttivo.BarraStato.Panels(0).Text = "Pronto"
        Else
            If rPauseFlag = True Then
                FormAttivo.BarraStato.Panels(0).Text = rsMsg & ", attendere..."
            Else
                FormAttivo.BarraStato.Panels(0).Text = rsMsg
            End If
        End If

    End Sub

    ''' <summary>
    ''' Three visual states: empty message gives "Pronto" on azure, the -1 flag gives a wait message
    ''' in blue on aqua, and anything else gives a plain message in yellow on red.
    ''' </summary>
    Friend Sub EtiMsg(ByRef rsMsg As String, ByRef rPauseFlag As Short, ByVal FormAttivo As Object)

        If Len(rsMsg) = 0 Then
            FormAttivo.EtiMessaggio.Text = "Pronto"
            FormAttivo.EtiMessaggio.BackColor = Color.Azure
            FormAttivo.EtiMessaggio.ForeColor = Color.Black
        Else
            If rPauseFlag = True Then
                FormAttivo.EtiMessaggio.Text = rsMsg & ", attendere..."
                FormAttivo.EtiMessaggio.BackColor = Color.Aqua
                FormAttivo.EtiMessaggio.ForeColor = Color.Blue
            Else
                FormAttivo.EtiMessaggio.Text = rsMsg
                FormAttivo.EtiMessaggio.BackColor = Color.Red
                FormAttivo.EtiMessaggio.ForeColor = Color.Yellow
            End If
        End If

    End Sub

    ''' <summary>
    ''' Posizione is also the dialog title; an empty one hides the exception details and shows only
    ''' a generic text.
    ''' </summary>
    Public Sub MostraErrore(ByVal ex As Exception, ByVal Posizione As String)

        Dim TestoErrore As String = ""

        If Posizione = "" Then
            TestoErrore = "Errore Generale "
        Else
            TestoErrore = ex.Message & vbCr & "Numero: " & Err.Number _
                          & vbCr & Err.Source
        End If
        MsgBox(TestoErrore, MsgBoxStyle.Critical, Posizione)

    End Sub

    Public Function VerificaFormAperto(ByVal nomeForm As String) As Boolean

        Dim Frm As Form

        ' Matches on the Name property, exactly and case-sensitively, not on the form's type or
        ' caption.
        For Each Frm In Application.OpenForms
            If Frm.Name = nomeForm Then
                Return True
            End If
        Next Frm

        Return False

    End Function

    ''' <summary>
    ''' Tipo 0, or any value other than 1 and 2, does nothing. Tipo 1 shows Messaggio and ends the
    ''' program, and Tipo 2 ends it silently. Either happens when another process has the same name
    ''' as this one. Any exception during the check also ends the program.
    ''' </summary>
    Public Sub LimitaAvvio(ByVal Tipo As Integer, ByVal Mio As Object, ByVal Messaggio As String)

        Try

            If Tipo = 0 Then
                Exit Sub
            ElseIf Tipo = 1 Then
                ' The array includes the current process, so an upper bound above 0 means at least
                ' two running copies.
                If UBound(Process.GetProcessesByName(Process.GetCurrentProcess.ProcessName)) > 0 Then
                    MsgBox(Messaggio)
                    End
                End If
            ElseIf Tipo = 2 Then
                If UBound(Process.GetProcessesByName(Process.GetCurrentProcess.ProcessName)) > 0 Then
                    Dim appName As String = ""
                    End
                End If
            End If

        Catch ex As Exception
            End
        End Try

    End Sub

    ''' <summary>
    ''' Returns slope m and intercept n of y = m·x + n; for (0, 1) and (2, 5) this gives m = 2 and n
    ''' = 1. Single division by zero gives Infinity or NaN and does not throw, so for X1 = X2 those
    ''' values come back in m and n.
    ''' </summary>
    Friend Sub CalcolaDatiRetta(ByVal X1 As Single, ByVal Y1 As Single, ByVal X2 As Single, ByVal Y2 As Single, ByRef m As Single, ByRef n As Single)

        Try

            m = (Y2 - Y1) / (X2 - X1)
            n = Y1 - m * X1

        Catch ex As Exception
            m = 0.0!
            n = 0.0!
        End Try

    End Sub

    Friend Sub TrovaIntervalloInterno(ByVal Vmin As Single, ByVal Vmax As Single, ByVal Quoto As Integer,
                               ByRef Rmin As Integer, ByRef Rmax As Integer)
        Dim Min As Integer = 0
        Dim Max As Integer = 0
        Dim RestoMin As Integer = 0
        Dim RestoMax As Integer = 0
        Dim lmin As Integer = 0
        Dim lmax As Integer = 0
        ' Rounds inward to multiples of Quoto. Example: 12.3, 47.8, step 10 gives 13 -> 20 and 47
        ' -> 40; a negative maximum -12.3 gives -13 -> -20. A Quoto of 0 raises
        ' DivideByZeroException, which is not caught here.
        lmin = Math.Ceiling(Vmin)
        ' Math.DivRem truncates toward zero, and the remainder has the sign of the dividend. A
        ' positive remainder on the minimum is therefore moved up one step, and a negative
        ' remainder on the maximum is moved down one step.
        Min = Math.DivRem(lmin, Quoto, RestoMin)
        Rmin = Min * Quoto
        If RestoMin > 0 Then Rmin = Rmin + Quoto
        ' If no multiple lies inside the range, Rmin ends up above Rmax: 12.3 and 17.8 with step
        ' 10 give 20 and 10.
        lmax = Math.Floor(Vmax)
        Max = Math.DivRem(lmax, Quoto, RestoMax)
        Rmax = Max * Quoto
        If RestoMax < 0 Then Rmax = Rmax - Quoto
    End Sub

    ''' <summary>
    ''' The result always contains the input range; exact multiples stay as they are, so 10 and 50
    ''' with step 10 give 10 and 50. A Quoto of 0 throws DivideByZeroException, as in the inward
    ''' version.
    ''' </summary>
    Friend Sub TrovaIntervalloEsterno(ByVal Vmin As Single, ByVal Vmax As Single, ByVal Quoto As Integer,
                               ByRef Rmin As Integer, ByRef Rmax As Integer)
        Dim Min As Integer = 0
        Dim Max As Integer = 0
        Dim RestoMin As Integer = 0
        Dim RestoMax As Integer = 0
        Dim lmin As Integer = 0
        Dim lmax As Integer = 0
        ' Rounds outward to multiples of Quoto. Example: 12.3, 47.8, step 10 gives 12 -> 10 and 48
        ' -> 50; a negative minimum -12.3 gives -13 -> -20.
        lmin = Math.Floor(Vmin)
        Min = Math.DivRem(lmin, Quoto, RestoMin)
        Rmin = Min * Quoto
        If RestoMin < 0 Then Rmin = Rmin - Quoto
        lmax = Math.Ceiling(Vmax)
        Max = Math.DivRem(lmax, Quoto, RestoMax)
        Rmax = Max * Quoto
        If RestoMax > 0 Then Rmax = Rmax + Quoto
    End Sub

    Friend Function AggiornaDatoTesto(ByVal Valore As Single, ByRef Nome As TextBox) As Boolean

        Try

            ' A value of -100 or less clears the box, and any other value is written with the
            ' default culture formatting.
            If Valore <= -100.0! Then
                Nome.Text = ""
            Else

                Nome.Text = Valore.ToString

            End If

        Catch ex As Exception

            MostraErrore(ex, "Aggiorna Etichetta")
            Return False

        End Try

        Return True

    End Function

    Friend Function AggiornaEtichetta(ByVal Valore As Single, ByRef Nome As Label,
                     Optional ByVal NumeroDecimali As Integer = -1000) As Boolean
        Try
            ' A value of -300 or less clears the label.
            If Valore <= -300.0! Then
                Nome.Text = ""
                Return True
            End If
            ' Only a decimal count from 1 to 9 forces the format; the default of -1000, and any
            ' other value, falls through to formatting by size.
            If (NumeroDecimali > 0) And
                    (NumeroDecimali < 10) Then
                Dim Str As String = "N" + NumeroDecimali.ToString.Trim
                Nome.Text = Valore.ToString(Str)
                Return True
            End If
            Dim ValAss As Single = Math.Abs(Valore)
            If ValAss = 0 Then
                Nome.Text = Valore.ToString("N0")
            ElseIf (ValAss >= 0) And (ValAss <= 0.0001!) Then
                Nome.Text = Valore.ToString("N5")
            ElseIf (ValAss >= 0.0001!) And (ValAss <= 0.001!) Then
                Nome.Text = Valore.ToString("N4")
            ElseIf (ValAss >= 0.001!) And (ValAss <= 1.0!) Then
                Nome.Text = Valore.ToString("N3")
            ElseIf (ValAss >= 1.0!) And (ValAss <= 100.0!) Then
                Nome.Text = Valore.ToString("N2")
            ElseIf (ValAss >= 100.0!) And (ValAss <= 999.0!) Then
                Nome.Text = Valore.ToString("N1")
            ElseIf (ValAss >= 999.0!) And (ValAss <= 200000.0!) Then
                Nome.Text = Valore.ToString("N0")
            Else
                ' Only values above 200000 get this far, since large negatives were already
                ' cleared. For example, 250000 has six characters and shows "INF", while a shorter
                ' string leaves the label's old text in place.
                If Valore.ToString.Length > 5 Then
                    Nome.Text = "INF"
                End If
            End If
        Catch ex As Exception
            MostraErrore(ex, "Aggiorna Etichetta")
            Return False
        End Try
        Return True
    End Function

    Friend Function AggiornaDisegnaPunti(ByVal Codice As String, ByRef FlagPunti As Boolean) As Boolean

        If Codice = "" Then Return False
        ' Quotes are doubled so the code cannot end the literal in the DataTable.Select expression
        ' early.
        Dim Filtro1 As String = "CodiceLavoro = '" & Codice.Replace("'", "''") & "'"
        Dim LinRis As DataRow

        Try

            ' Every matching row gets the point flag and has its point-lines flag cleared; the
            ' changes stay in memory, and no matching rows still returns True.
            For Each LinRis In DsCalcoli.Tables("PuntiDiagramma").Select(Filtro1)
                LinRis("DisegnaPunto") = FlagPunti
                LinRis("DisegnaLineePunto") = False
            Next

        Catch ex As Exception

            MostraErrore(ex, "Aggiunge linee punti")
            Return False

        End Try

        Return True

    End Function

    Friend Function AggiornaDisegnaLinee(ByVal Codice As String, ByRef FlagLinee As Boolean) As Boolean

        If Codice = "" Then Return False
        Dim Filtro1 As String = "CodiceTrasformazione = '" & Codice.Replace("'", "''") & "'"
        Dim LinRis As DataRow

        Try

            ' Sets the lines flag on every transformation row that matches the code; an empty code
            ' returns False before the table is touched.
            For Each LinRis In DsCalcoli.Tables("Trasformazioni").Select(Filtro1)
                LinRis("Disegnalinee") = FlagLinee
            Next

        Catch ex As Exception

            MostraErrore(ex, "Aggiunge linee Trasformazioni")
            Return False

        End Try

        Return True

    End Function

    Friend Function AggiornaDisegnaLineeDatasetCor(ByRef FlagLinee As Boolean) As Boolean

        Try

        Catch ex As Exception

            MostraErrore(ex, "Aggiorna linee Trasformazioni")
            Return False

        End Try

        Return True

    End Function

    Friend Function AggiornaDisegnaPuntiDatasetCor(ByRef FlagPunti As Boolean) As Boolean

        Try

        Catch ex As Exception

            MostraErrore(ex, "Aggiorna disegna punto")
            Return False


        End Try

        Return True

    End Function

    Friend Function AggiungiDatoErrore(ByVal Errore As String, ByVal Routine As String) As Boolean

        Try

            Dim DatoCorrente As DataRow = DsCalcoli.DatoErrore.NewRow
            DatoCorrente("Routine") = Routine
            DatoCorrente("Errore") = Errore
            DsCalcoli.DatoErrore.Rows.Add(DatoCorrente)

        Catch ex As ConstraintException

            Return False

        Catch ex As Exception

            MostraErrore(ex, "Memorizza Punto")
            Return False

        End Try

        Return True

    End Function

    Friend Sub RimuoveDatoErroreRoutine(ByVal _Dato As String)

        Dim LinRis As DataRow


        Try

            ' Select returns an array, so deleting rows does not disturb the loop. Rows still in
            ' the Added state, such as those from AggiungiDatoErrore, are removed at once, and the
            ' others stay marked Deleted until their changes are accepted.
            For Each LinRis In DsCalcoli.DatoErrore.Select("Routine = '" & _Dato.Replace("'", "''") & "'")
                LinRis.Delete()
            Next

        Catch ex As Exception

            MostraErrore(ex, "Azzera Dato Errore")

        End Try

    End Sub

    Friend Sub AvvisaCalcoloNonImplementato()

        MsgBox("Calcolo non disponibile con questi dati", MsgBoxStyle.Critical, "Attenzione")

    End Sub

End Module

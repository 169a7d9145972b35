Public Class FrmDiagramma_Pelviza

    Dim DvStrutture As New DataView(VbAvvio.DsArchivi.TipoStruttura)
    ''' <summary>
    ''' PuntiBaseX of the chosen structure: the Pelviza Fo axis is split into equal sections between
    ''' these values, each with its own linear scale, and F1 to F3 are θ0 at entries 1 to 3.
    ''' </summary>
    Dim PuntiBaseX() As Integer
    Dim Decimi() As Single = {0, 0.1, 0.2, 0.3, 0.4, 0.5, 0.6, 0.7, 0.8, 0.9, 1}

    Private Sub FrmDiagramma_Pelviza_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The structure is bound first: each change of selection redraws, and the diagram, chosen
        ' last, is the one that completes the first drawing.
        CmbTipoStruttura.ValueMember = "CodiceTipo"
        CmbTipoStruttura.DisplayMember = "NomeTipo"
        CmbTipoStruttura.DataSource = DvStrutture
        CmbDiagramma.SelectedIndex = 0
    End Sub

    Private Sub CmbScelta_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbTipoStruttura.SelectedIndexChanged, CmbDiagramma.SelectedIndexChanged
        DisegnaDiagramma()
    End Sub

    ''' <summary>
    ''' θ0 of the chosen structure at the given Biot and Fo; with the heat-transport diagram, also
    ''' the current curves for that Biot and that Fo, drawn over the others.
    ''' </summary>
    Private Sub CmdCalcola_Click(sender As Object, e As EventArgs) Handles CmdCalcola.Click
        Dim Biot As Single = CSng(NudBiot.Value)
        Dim Fo As Single = CSng(NudFo.Value)
        Dim Teta As Single
        Dim Trasporto As Boolean = (CmbDiagramma.SelectedIndex = 2)
        Try
            Select Case CmbTipoStruttura.SelectedValue
                Case "LP"
                    Teta = C_Lastra.TrovaTeta(Biot, Fo)
                    If Trasporto Then
                        C_Lastra.TrovaPuntiTrasportoTermico_Biot(Biot, True)
                        C_Lastra.TrovaPuntiTrasportoTermico_Fo(Fo, True)
                    End If
                Case "CI"
                    Teta = C_Cilindro.TrovaTeta(Biot, Fo)
                    If Trasporto Then C_Cilindro.TrovaPuntiTrasportoTermico_Corrente(Biot, Fo, CmbDiagramma.Text)
                Case "SF"
                    Teta = C_Sfera.TrovaTeta(Biot, Fo)
                    If Trasporto Then C_Sfera.TrovaPuntiTrasportoTermico_Corrente(Biot, Fo, CmbDiagramma.Text)
            End Select
            AggiornaEtichetta(Teta, LblTeta, 4)
            If Trasporto Then DisegnaDiagramma()
        Catch ex As Exception
            MostraErrore(ex, "Calcola punto")
        End Try
    End Sub

    ''' <summary>
    ''' Draws the chosen diagram of the chosen structure on a new image of PicDiagramma, sized by
    ''' TovaDimGrafico: XV... is the image, XG... the plot area inside the scale labels.
    ''' </summary>
    Friend Sub DisegnaDiagramma()
        Dim Base, Altezza As Integer
        Dim CodiceTipo As String = CmbTipoStruttura.SelectedValue
        Try
            Select Case CodiceTipo
                Case "LP"
                    PuntiBaseX = C_Lastra.PuntiBaseX
                    PuntiAsseX = C_Lastra.PuntiAsseX
                    PuntiAsseY = C_Lastra.PuntiAsseY
                Case "CI"
                    PuntiBaseX = C_Cilindro.PuntiBaseX
                    PuntiAsseX = C_Cilindro.PuntiAsseX
                    PuntiAsseY = C_Cilindro.PuntiAsseY
                Case "SF"
                    PuntiBaseX = C_Sfera.PuntiBaseX
                    PuntiAsseX = C_Sfera.PuntiAsseX
                    PuntiAsseY = C_Sfera.PuntiAsseY
            End Select
            TovaDimGrafico(PicDiagramma.Width, PicDiagramma.Height, DatiLimitiDiagramma.RapportoB_H, Base, Altezza)
            XVMin = 0 : XVMax = Base - 1 : YVMin = 0 : YVMax = Altezza - 1
            XGMin = XVMin + 55 : XGMax = XVMax - 30 : YGMin = YVMin + 25 : YGMax = YVMax - 40
            PicDiagramma.Image = New Bitmap(Base, Altezza)
            ImgCorrente = Graphics.FromImage(PicDiagramma.Image)
            ImgCorrente.Clear(Color.White)
            Select Case CmbDiagramma.SelectedIndex
                Case 0
                    DisegnaPelviza(CodiceTipo)
                Case 1
                    DisegnaCorrezione(CodiceTipo)
                Case 2
                    DisegnaTrasporto(CodiceTipo)
            End Select
            PicDiagramma.Refresh()
            MsgBarra(CmbDiagramma.Text & " - " & CmbTipoStruttura.Text, 0, Me)
        Catch ex As Exception
            MostraErrore(ex, "Disegna diagramma")
        End Try
    End Sub

    ''' <summary>
    ''' θ0 on a log axis against Fo on the sectioned axis, one line per 1/Biot through FoIn/TetaIn,
    ''' F1 to F3 and FoFin/TetaFin, labelled with its 1/Biot where it ends, as room allows.
    ''' </summary>
    Private Sub DisegnaPelviza(ByVal CodiceTipo As String)
        ValXmin = PuntiBaseX.Min : ValXMax = PuntiBaseX.Max
        ValYmin = PuntiAsseY.Min : ValYMax = PuntiAsseY.Max
        Dim Y As Func(Of Single, Single) = Function(V) Scala(V, ValYmin, ValYMax, YGMax, YGMin, True)
        DisegnaAssi(PuntiAsseX, AddressOf TrovaXFo, PuntiAsseY, Y, "Fo", "θ0")
        Dim UltimaEtichetta As Single = -1000
        For Each Riga As DataRow In DsCalcoli.PuntiDiagramma.Select("CodiceTipo = '" & CodiceTipo & "'")
            Dim Punti As New List(Of PointF)
            Punti.Add(New PointF(TrovaXFo(Riga("FoIn")), Y(Riga("TetaIn"))))
            For i As Integer = 1 To 3
                If Not Riga.IsNull("F" & i) Then Punti.Add(New PointF(TrovaXFo(PuntiBaseX(i)), Y(Riga("F" & i))))
            Next
            If Not Riga.IsNull("FoFin") Then Punti.Add(New PointF(TrovaXFo(Riga("FoFin")), Y(Riga("TetaFin"))))
            DisegnaCurva(Punti, ColorePredefLineaMem)
            If Punti.Last.X - UltimaEtichetta < 24 Then Continue For
            ImgCorrente.DrawString(Riga("InvBiot").ToString, Me.Font, Brushes.Black, Punti.Last.X - 16, Punti.Last.Y - 14)
            UltimaEtichetta = Punti.Last.X
        Next
    End Sub

    ''' <summary>
    ''' θ/θ0 against 1/Biot on a log axis, one line per position x/L, labelled where it starts.
    ''' </summary>
    Private Sub DisegnaCorrezione(ByVal CodiceTipo As String)
        Dim Filtro As String = "CodiceTipo = '" & CodiceTipo & "'"
        DisegnaAssiDecadi(DsCalcoli.PuntiCorrezione, "InvBiot", Filtro, "1/Bi", "θ/θ0")
        DisegnaCurve(DsCalcoli.PuntiCorrezione.Select(Filtro, "Posizione, InvBiot"), "Posizione", Function(R) New PointF(XDecadi(R("InvBiot")), YDecimi(R("Teta"))), ColorePredefLineaMem, True)
    End Sub

    ''' <summary>
    ''' Q/Q0 against Bi²·Fo on a log axis: one line per Biot (rows with Bi2_Fo > 0) and one per Fo
    ''' (rows with the -1000 marker, at Bi²·Fo of the row), the current curves over the others.
    ''' </summary>
    Private Sub DisegnaTrasporto(ByVal CodiceTipo As String)
        Dim FiltroBiot As String = "CodiceTipo = '" & CodiceTipo & "' and Bi2_Fo > 0"
        Dim FiltroFo As String = "CodiceTipo = '" & CodiceTipo & "' and Bi2_Fo < -100"
        DisegnaAssiDecadi(DsCalcoli.PuntiTrasportoTermico, "Bi2_Fo", FiltroBiot, "Bi²·Fo", "Q/Q0")
        For Each Tabella As DataTable In {DsCalcoli.PuntiTrasportoTermico, DsCalcoli.PuntiTrasportoTermico_Corrente}
            Dim Colore As Integer = If(Tabella Is DsCalcoli.PuntiTrasportoTermico, ColorePredefLineaMem, ColorePredefLineaLav)
            DisegnaCurve(Tabella.Select(FiltroBiot, "Biot, Bi2_Fo"), "Biot", Function(R) New PointF(XDecadi(R("Bi2_Fo")), YDecimi(R("Q"))), Colore)
            DisegnaCurve(Tabella.Select(FiltroFo, "Fo, Biot"), "Fo", Function(R) New PointF(XDecadi(R("Biot") ^ 2 * R("Fo")), YDecimi(R("Q"))), Colore)
        Next
    End Sub

    ''' <summary>
    ''' Axes for the values of Colonna in the rows of Filtro on a log X axis widened to whole decades
    ''' (the rounding keeps a stored 0.00001 in its own decade), and 0 to 1 on the Y axis.
    ''' </summary>
    Private Sub DisegnaAssiDecadi(ByVal Tabella As DataTable, ByVal Colonna As String, ByVal Filtro As String, ByVal TitoloX As String, ByVal TitoloY As String)
        Dim Min As Integer = Math.Floor(Math.Round(Math.Log10(Tabella.Compute("Min(" & Colonna & ")", Filtro)), 3))
        Dim Max As Integer = Math.Ceiling(Math.Round(Math.Log10(Tabella.Compute("Max(" & Colonna & ")", Filtro)), 3))
        ValXmin = 10 ^ Min : ValXMax = 10 ^ Max
        ValYmin = 0 : ValYMax = 1
        Dim Decadi As New List(Of Single)
        For Esponente As Integer = Min To Max
            Decadi.Add(10 ^ Esponente)
        Next
        DisegnaAssi(Decadi.ToArray, AddressOf XDecadi, Decimi, AddressOf YDecimi, TitoloX, TitoloY)
    End Sub

    Private Function XDecadi(ByVal Valore As Single) As Single
        Return Scala(Valore, ValXmin, ValXMax, XGMin, XGMax, True)
    End Function

    Private Function YDecimi(ByVal Valore As Single) As Single
        Return Scala(Valore, ValYmin, ValYMax, YGMax, YGMin, False)
    End Function

    ''' <summary>
    ''' Pixel of a value between VMin and VMax, on a log scale when Logaritmica; PMax may be below
    ''' PMin, as for the Y axis.
    ''' </summary>
    Private Function Scala(ByVal Valore As Single, ByVal VMin As Single, ByVal VMax As Single, ByVal PMin As Single, ByVal PMax As Single, ByVal Logaritmica As Boolean) As Single
        If Logaritmica Then
            Return PMin + (Math.Log10(Valore) - Math.Log10(VMin)) / (Math.Log10(VMax) - Math.Log10(VMin)) * (PMax - PMin)
        End If
        Return PMin + (Valore - VMin) / (VMax - VMin) * (PMax - PMin)
    End Function

    Private Function TrovaXFo(ByVal Fo As Single) As Single
        Dim Sezioni As Integer = PuntiBaseX.Count - 1
        Dim Larghezza As Single = (XGMax - XGMin) / Sezioni
        Dim i As Integer = 0
        Do While i < Sezioni - 1 AndAlso Fo > PuntiBaseX(i + 1)
            i += 1
        Loop
        Return Scala(Fo, PuntiBaseX(i), PuntiBaseX(i + 1), XGMin + i * Larghezza, XGMin + (i + 1) * Larghezza, False)
    End Function

    ''' <summary>
    ''' Grid, scale labels (those closer than a label's room to the previous one are left out),
    ''' frame and axis titles; then the drawing is clipped to the plot area for the curves.
    ''' </summary>
    Private Sub DisegnaAssi(ByVal ValoriX() As Single, ByVal X As Func(Of Single, Single), ByVal ValoriY() As Single, ByVal Y As Func(Of Single, Single), ByVal TitoloX As String, ByVal TitoloY As String)
        Dim Ultimo As Single = -1000
        For Each Valore As Single In ValoriX
            ImgCorrente.DrawLine(Pens.LightGray, X(Valore), YGMin, X(Valore), YGMax)
            If X(Valore) - Ultimo < 24 Then Continue For
            ImgCorrente.DrawString(Valore.ToString, Me.Font, Brushes.Black, X(Valore) - 8, YGMax + 4)
            Ultimo = X(Valore)
        Next
        Ultimo = 10000
        For Each Valore As Single In ValoriY
            ImgCorrente.DrawLine(Pens.LightGray, XGMin, Y(Valore), XGMax, Y(Valore))
            If Ultimo - Y(Valore) < 12 Then Continue For
            ImgCorrente.DrawString(Valore.ToString, Me.Font, Brushes.Black, XVMin + 2, Y(Valore) - 7)
            Ultimo = Y(Valore)
        Next
        ImgCorrente.DrawRectangle(Pens.Gray, XGMin, YGMin, XGMax - XGMin, YGMax - YGMin)
        ImgCorrente.DrawString(TitoloX, Me.Font, Brushes.Black, XGMax - 40, YGMax + 20)
        ImgCorrente.DrawString(TitoloY, Me.Font, Brushes.Black, XGMin - 40, YVMin + 5)
        ImgCorrente.SetClip(New Rectangle(XGMin, YGMin, XGMax - XGMin + 1, YGMax - YGMin + 1))
    End Sub

    ''' <summary>
    ''' One line per value of ColonnaCurva, with that value written where it starts when
    ''' Etichetta: the rows come sorted by it, so a line ends where it changes.
    ''' </summary>
    Private Sub DisegnaCurve(ByVal Righe() As DataRow, ByVal ColonnaCurva As String, ByVal Punto As Func(Of DataRow, PointF), ByVal Colore As Integer, Optional ByVal Etichetta As Boolean = False)
        Dim Punti As New List(Of PointF)
        For i As Integer = 0 To Righe.Count - 1
            Punti.Add(Punto(Righe(i)))
            If i = Righe.Count - 1 OrElse Not Righe(i + 1)(ColonnaCurva).Equals(Righe(i)(ColonnaCurva)) Then
                DisegnaCurva(Punti, Colore)
                If Etichetta Then ImgCorrente.DrawString(Righe(i)(ColonnaCurva).ToString, Me.Font, Brushes.Black, Punti(0).X - 30, Punti(0).Y - 7)
                Punti = New List(Of PointF)
            End If
        Next
    End Sub

    Private Sub DisegnaCurva(ByVal Punti As List(Of PointF), ByVal Colore As Integer)
        If Punti.Count > 1 Then ImgCorrente.DrawLines(New Pen(Color.FromArgb(Colore)), Punti.ToArray)
    End Sub

End Class

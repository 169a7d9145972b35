' Sets up global state and runs the startup sequence. Main records the screen size and shows a
' startup dialog. It then prepares printing and loads the archive data, restoring the cached
' calculation tables from XML files in the startup folder. If the diagram points are missing, it
' recomputes every table for the sphere, cylinder and slab and saves them. It then builds the
' correction points and opens the main MDI window. The module also holds the shared fields, the
' PensSET.dat settings file and helpers for sizing charts.
Imports System.Data.OleDb

Module VbAvvio
    Friend Const ValoreErratoP As Integer = -20000
    Friend Const PressioneAtmosfericaP As Integer = 101325
    Friend Const cpvP As Single = 1.875F
    Friend Const cpaP As Single = 1.006F
    Friend Const HvsP As Single = 2500
    Friend Const DataErrata As Date = #1/1/1900#
    Friend RegApplicazioneSicurezza As String
    Friend RegSezione As String = ""
    Friend RegApplicazione As String = ""

    Friend CartellaArchivi As String = ""
    Friend DatabaseMateriali As String = ""
    Friend CnDatiMateriali As OleDbConnection
    Friend StringaConMateriali As String = ""
    Friend DaTipoMateriale As OleDbDataAdapter
    Friend DaNomiMateriali As OleDbDataAdapter
    Friend DaDatiMateriale As OleDbDataAdapter
    Friend DaPermeabilita As OleDbDataAdapter
    Friend DsArchivi As New DtsArchivi
    Friend DsCalcoli As New DtsCalcoli
    Friend DataSca As Date
    Friend DatiStampante As Drawing.Printing.PrintDocument
    Friend FoglioStampante As ClsPaginaStampa
    ''' <summary>
    ''' DsArchivi is declared above this field, so it already exists when this view is built. Module
    ''' fields are initialized in the order they are written, so moving this line above DsArchivi
    ''' would break it.
    ''' </summary>
    Friend DvUnitaMisuraAria As New DataView(DsArchivi.UnitaMisura)
    Friend C_Cilindro As New ClsCilindro
    Friend C_Lastra As New ClsLastraPiana
    Friend C_Sfera As New ClsSfera
    Friend Sep As Integer
    Friend SepC As Integer
    Friend NumeriBiot_PerCurve_Trasporto() As Single
    Friend NumeriFo_PerCurve_Trasporto() As Single
    Friend PuntiAsseX() As Single
    Friend PuntiAsseY() As Single
    Friend XGMin As Integer
    Friend XGMax As Integer
    Friend YGMin As Integer
    Friend YGMax As Integer
    Friend XVMin As Integer
    Friend XVMax As Integer
    Friend YVMin As Integer
    Friend YVMax As Integer
    Friend ValXmin As Single
    Friend ValXMax As Single
    Friend ValYmin As Single
    Friend ValYMax As Single
    ''' <summary>
    ''' Default line colors are stored as ARGB integers, not Color values, so callers convert them
    ''' back with Color.FromArgb.
    ''' </summary>
    Friend ColorePredefLineaLav As Integer = Color.Blue.ToArgb
    Friend ColorePredefLineaMem As Integer = Color.Black.ToArgb
    Friend ImgCorrente As Graphics
    Friend Schermo As VbFunzioniGenerali.TipoDatiSchermo
    Friend MPosiX As Integer
    Friend MPosiy As Integer
    Friend ClickMouse As Boolean = False
    ''' <summary>
    ''' A VB array declared with upper bound 10 has eleven regions, indexed 0 to 10.
    ''' </summary>
    Friend RegPunti(10) As Region
    Friend RegA As Region
    Friend FlagProva As Boolean = False
    Friend QuotaCorrente As Single = 0
    ''' <summary>
    ''' Starts equal to the constant, matching QuotaCorrente's initial zero, until other code
    ''' changes either value.
    ''' </summary>
    Friend PressioneAtmosfericaCorrente As Single = PressioneAtmosfericaP


    ''' <summary>
    ''' Main runs on a single-threaded apartment thread, which Windows Forms dialogs need. Any
    ''' exception in either Try block is reported and then the process stops with End, so MdiInizio
    ''' is never reached after a startup failure.
    ''' </summary>
    <STAThread()>
    Public Sub Main()

        ' Schermo is filled before anything else because ControllaSchermo reads
        ' Schermo.RisoluzioneY.
        Schermo.RisoluzioneX = Screen.PrimaryScreen.Bounds.Width
        Schermo.RisoluzioneY = Screen.PrimaryScreen.Bounds.Height
        Try
            Dim NomeApplicazione As String = My.Application.Info.ProductName.ToString
            RegSezione = "ProgrammiEvdaDorNET"
            DataSca = DateSerial(2025, 1, 1)
            RegApplicazione = My.Application.Info.ProductName.ToString
            RegApplicazioneSicurezza = NomeApplicazione & "\Sicurezza"
            Dim VersioneApplicazione As String = My.Application.Info.Version.Major
            Dim RegProgetto As String = NomeApplicazione
            ' The startup form is modal, so the loading below starts only after it closes.
            FormAvvio.ShowDialog()
        Catch ex As Exception
            MostraErrore(ex, "Errore in Avvio il programma potrebbe non funzionare correttamente")
            End
        End Try

        If (DateDiff(DateInterval.Day, Today, DataSca)) < 30 Then
        End If
        Try
            ' The print document and page object must exist before ImpostaDocumentoCampione runs,
            ' since that routine works on these shared fields.
            DatiStampante = New System.Drawing.Printing.PrintDocument
            FoglioStampante = New ClsPaginaStampa
            FunzioniStampa.ImpostaDocumentoCampione()
            ' The progress form is shown modelessly, so the calculations below keep running on
            ' this thread while it is visible.
            FrmAvvisaAvvioCalcoliIniziali.Show()

            NumeriBiot_PerCurve_Trasporto = New Single() {0.001F, 0.002F, 0.005F, 0.01F, 0.02F, 0.05F, 0.1F, 0.5F, 1, 5, 10, 20, 50, 100}
            NumeriFo_PerCurve_Trasporto = New Single() {0.02F, 0.05F, 0.1F, 0.5F, 1, 2, 5, 10, 20, 50}

            Call Legge_Tutti_Carica_dati()

            ' Loads whichever cached XML tables exist. An empty PuntiDiagramma table is what
            ' triggers the full recalculation below.
            Legge_DsMat_XML()

            If DsCalcoli.PuntiDiagramma.Rows.Count <= 0 Then
                ' The bar starts at 1 and is raised thirteen times, ending at 14. This stays under
                ' the maximum of 15, so setting Value never goes past Maximum and throws.
                FrmAvvisaAvvioCalcoliIniziali.ProgressCalcola.Maximum = 15
                FrmAvvisaAvvioCalcoliIniziali.ProgressCalcola.Value = 1
                ' Delta_n may already hold rows read from Delta_n.xml even though PuntiDiagramma
                ' was empty. Clearing it stops the recomputed deltas from being added to those
                ' rows.
                DsCalcoli.Delta_n.Clear()
                ' calcolo valori delta per sfera,cilindro lastra
                FrmAvvisaAvvioCalcoliIniziali.Text = "Sfera Delta"
                C_Sfera.TrovaDelta(0.001, 100, 20)
                FrmAvvisaAvvioCalcoliIniziali.ProgressCalcola.Value += 1
                FrmAvvisaAvvioCalcoliIniziali.Text = "Cilindro Delta"
                C_Cilindro.TrovaDelta(0.001, 100, 20)
                FrmAvvisaAvvioCalcoliIniziali.ProgressCalcola.Value += 1
                FrmAvvisaAvvioCalcoliIniziali.Text = "Lastra Delta"
                C_Lastra.TrovaDelta(0.001, 100, 20)
                FrmAvvisaAvvioCalcoliIniziali.ProgressCalcola.Value += 1

                '''''''''''''''''    cerca punti diagramma
                FrmAvvisaAvvioCalcoliIniziali.Text = "Sfera Punti Diagramma"
                C_Sfera.CalcolaValoriTotali()

                FrmAvvisaAvvioCalcoliIniziali.ProgressCalcola.Value += 1
                FrmAvvisaAvvioCalcoliIniziali.Text = "Lastra Punti Diagramma"
                C_Lastra.CalcolaValoriTotali()
                FrmAvvisaAvvioCalcoliIniziali.ProgressCalcola.Value += 1
                FrmAvvisaAvvioCalcoliIniziali.Text = "Cilindro matrici A"
                ' For the cylinder, the matrix values are computed before its diagram points,
                ' unlike the sphere and slab, which go straight to CalcolaValoriTotali.
                C_Cilindro.CalcolaValorimatrici()
                FrmAvvisaAvvioCalcoliIniziali.ProgressCalcola.Value += 1
                FrmAvvisaAvvioCalcoliIniziali.Text = "Cilindro Punti"
                C_Cilindro.CalcolaValoriTotali()
                FrmAvvisaAvvioCalcoliIniziali.ProgressCalcola.Value += 1

                '''''''''''''''''''''       cerca punti per grafici trasporto termico
                FrmAvvisaAvvioCalcoliIniziali.Text = "Sfera Punti Trasporto Termico Fo"
                C_Sfera.TrovaPuntiTrasportoTermico("Fo")
                FrmAvvisaAvvioCalcoliIniziali.ProgressCalcola.Value += 1
                FrmAvvisaAvvioCalcoliIniziali.Text = "Sfera Punti Trasporto Termico BI"
                C_Sfera.TrovaPuntiTrasportoTermico("Bi")

                FrmAvvisaAvvioCalcoliIniziali.ProgressCalcola.Value += 1
                FrmAvvisaAvvioCalcoliIniziali.Text = "Lastra Punti Trasporto Termico Bi"
                C_Lastra.TrovaPuntiTrasportoTermico("Bi")
                FrmAvvisaAvvioCalcoliIniziali.ProgressCalcola.Value += 1
                FrmAvvisaAvvioCalcoliIniziali.Text = "Lastra Punti Trasporto Termico Fo"
                C_Lastra.TrovaPuntiTrasportoTermico("Fo")


                FrmAvvisaAvvioCalcoliIniziali.ProgressCalcola.Value += 1
                FrmAvvisaAvvioCalcoliIniziali.Text = "Clindro Punti Trasporto Termico Bi"
                C_Cilindro.TrovaPuntiTrasportoTermico("Bi")
                FrmAvvisaAvvioCalcoliIniziali.ProgressCalcola.Value += 1
                FrmAvvisaAvvioCalcoliIniziali.Text = "Cilindro Punti Trasporto Termico Fo"
                C_Cilindro.TrovaPuntiTrasportoTermico("Fo")
                FrmAvvisaAvvioCalcoliIniziali.ProgressCalcola.Value += 1
                ' Only files that are not already present get written (see SalvaDati_DsMat_XML).
                ' For example, if Delta_n.xml exists but PuntiDiagramma.xml does not, only the
                ' freshly computed points are saved.
                Call SalvaDati_DsMat_XML()
            End If
            FrmAvvisaAvvioCalcoliIniziali.Close()
            ' The correction points run on every start, whether the tables came from the cache or
            ' were just computed.
            C_Lastra.TrovaPuntiCorrezione()
            C_Cilindro.TrovaPuntiCorrezione()
            C_Sfera.TrovaPuntiCorrezione()
            MdiInizio.ShowDialog()

        Catch ex As Exception
            MostraErrore(ex, "Carica Dati")
            End
        End Try

    End Sub
    ''' <summary>
    ''' Reads the archive folder and then the materials database path, one per line, in the same
    ''' order ScrivePensSET writes them. Only a failure to open the file returns False. A failure
    ''' while reading is shown through ShowError, the reader is still closed in Finally, and the
    ''' function returns True.
    ''' </summary>
    Private Function LeggePensSET() As Boolean

        Dim SW As IO.StreamReader
        Try
            SW = New IO.StreamReader(Application.StartupPath & "\PensSET.dat")
            Try

                CartellaArchivi = SW.ReadLine
                DatabaseMateriali = SW.ReadLine
            Catch ex As Exception
                ShowError()
            Finally
                SW.Close()
            End Try
        Catch ex As Exception
            Return False
        End Try

        Return True

    End Function
    ''' <summary>
    ''' Rewrites PensSET.dat with the two paths that LeggePensSET reads back. The first silent
    ''' delete covers a file that cannot be removed at once. The function returns False if the file
    ''' survives the second delete or the write fails.
    ''' </summary>
    Friend Function ScrivePensSET() As Boolean

        Try
            My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\PensSET.dat")   'se e' read only
        Catch ex As Exception

        End Try
        ' If the file still exists after the silent attempt above, it is deleted once more, and a
        ' file that cannot be deleted returns False.
        Try
            If My.Computer.FileSystem.FileExists(Application.StartupPath & "\PensSET.dat") Then My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\PensSET.dat")
        Catch ex As Exception
            Return False
        End Try
        Try
            ' Append mode is set, but the file was deleted just before, so the writer starts a new
            ' file holding exactly two lines.
            Using SW As New IO.StreamWriter(Application.StartupPath & "\PensSET.dat", True)

                SW.WriteLine(CartellaArchivi)
                SW.WriteLine(DatabaseMateriali)
                SW.Close()
            End Using
        Catch ex As Exception
            ' A partly written file is removed, so LeggePensSET never reads just half of the
            ' settings. The message is shown only to users who are not in the Administrators role.
            If My.Computer.FileSystem.FileExists(Application.StartupPath & "\PensSET.dat") Then My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\PensSET.dat")
            If Not My.User.IsInRole(ApplicationServices.BuiltInRole.Administrator) Then
                MessageBox.Show("Per il salvataggio in uscita è necessario eseguire  il programma come amministratore", "ATTENZIONE", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If

            Return False
        End Try

        Return True

    End Function


    ''' <summary>
    ''' Sets the same limits whatever Codice is: both axes run from -50 to 50, the width-to-height
    ''' ratio is 1.5 and the altitude is 0. Only the diagram code changes between calls, and the
    ''' function always returns True.
    ''' </summary>
    Friend Function AggiornaDatiLimiti(ByVal Codice As String) As Boolean
        'funzione per limitare l'area grafica da esplorare a seconda del tipo di figura

        VbFunzioniGenerali.DatiLimitiDiagramma.CodiceDiagramma = Codice
        VbFunzioniGenerali.DatiLimitiDiagramma.Quota = 0
        VbFunzioniGenerali.DatiLimitiDiagramma.Xmin = -50
        VbFunzioniGenerali.DatiLimitiDiagramma.Xmax = 50
        VbFunzioniGenerali.DatiLimitiDiagramma.Ymin = -50
        VbFunzioniGenerali.DatiLimitiDiagramma.Ymax = 50
        VbFunzioniGenerali.DatiLimitiDiagramma.RapportoB_H = 1.5

        Return True

    End Function
    ''' <summary>
    ''' Depends on Main having stored the resolution. A height of 1080 returns True, and 768 returns
    ''' False.
    ''' </summary>
    Friend Function ControllaSchermo() As Boolean
        If Schermo.RisoluzioneY < 1024 Then
            Return False
        Else
            Return True
        End If
    End Function


    ''' <summary>
    ''' Fits a rectangle with ratio RapportoB_H into the BaseMax by AltezzaMax area. It tries full
    ''' width first, then full height, and returns the result through the ByRef parameters.
    ''' </summary>
    Friend Function TovaDimGrafico(ByVal BaseMax As Integer,
                                    ByVal AltezzaMax As Integer,
                                    ByVal RapportoB_H As Single,
                                    ByRef Base As Integer,
                                    ByRef Altezza As Integer) As Boolean

        ' ridimensiona le dimensioni dell'area relativa allo schermo
        'AltezzaMax e BaseMax sono le dimensioni reali dell'area nella quale deve essere contenuto il grafico
        'RapportoB_H rapporto tra la base e la lunghezza dell'area usato per metterlo in proporzzione
        Dim B_Calcolata, H_calcolata As Integer
        Dim Ridimensionato As Boolean = False
        Try


            ' Worked example: BaseMax 900, AltezzaMax 500, ratio 1.5 gives B_Calcolata 750 and
            ' H_calcolata 600. Since 600 is over 500, the second branch returns Base 750 and
            ' Altezza 500. With BaseMax 600 instead, H_calcolata is 400, so the first branch
            ' returns 600 by 400.
            B_Calcolata = Math.Floor(RapportoB_H * AltezzaMax)
            ' A ratio of 0 makes this Single division infinite, and converting that to Integer
            ' throws. The Catch then shows the error and returns False.
            H_calcolata = Math.Floor(BaseMax / RapportoB_H)
            If H_calcolata <= AltezzaMax Then
                Altezza = H_calcolata
                Base = BaseMax
                Return True
            ElseIf B_Calcolata <= BaseMax Then
                Altezza = AltezzaMax
                Base = B_Calcolata
                Return True
            Else
                ' Base and Altezza are set to -1 whenever the function returns False from this
                ' branch.
                Altezza = -1
                Base = -1
                Return False
            End If
        Catch ex As Exception
            MostraErrore(ex, "Ridimensiona quadro")
            Return False
        End Try

    End Function
    ''' <summary>
    ''' When DatiMat is non-empty, only that file is deleted. When it is empty, the four cached
    ''' table files are deleted by bare name, relative to the current directory.
    ''' </summary>
    Friend Sub Azzera_DsMat_XML(ByRef DatiMat As String)

        'questa sub non elimina i files che tengono memoria
        If DatiMat.Length > 0 Then
            If IO.File.Exists(DatiMat) Then System.IO.File.Delete(DatiMat)
        Else
            Try
                ' DatiMat is ByRef, so after an empty-name call the caller's variable holds the
                ' last name used, PuntiTrasportoTermico.XML.
                DatiMat = "PuntiDiagramma.xml"
                If IO.File.Exists(DatiMat) Then System.IO.File.Delete(DatiMat)
                DatiMat = "Delta_n.XML"
                If IO.File.Exists(DatiMat) Then System.IO.File.Delete(DatiMat)
                DatiMat = "Coef_A.XML"
                If IO.File.Exists(DatiMat) Then System.IO.File.Delete(DatiMat)
                DatiMat = "PuntiTrasportoTermico.XML"
                If IO.File.Exists(DatiMat) Then System.IO.File.Delete(DatiMat)


            Catch ex As Exception
                MostraErrore(ex, "Azzera XML")
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Writes each cached table only when its file is absent, so it never overwrites an existing
    ''' cache file. Any write error is shown and returns False.
    ''' </summary>
    Private Function SalvaDati_DsMat_XML() As Boolean
        Try


            ' Each file is written in Application.StartupPath, where its existence is tested,
            ' whatever folder the process starts in.
            If My.Computer.FileSystem.FileExists(Application.StartupPath & "\PuntiDiagramma.xml") Then
            Else
                DsCalcoli.PuntiDiagramma.WriteXml(Application.StartupPath & "\PuntiDiagramma.xml")
            End If
            If My.Computer.FileSystem.FileExists(Application.StartupPath & "\Delta_n.xml") Then
            Else
                DsCalcoli.Delta_n.WriteXml(Application.StartupPath & "\Delta_n.xml")
            End If
            If My.Computer.FileSystem.FileExists(Application.StartupPath & "\Coef_A.XML") Then
            Else
                DsCalcoli.Coef_A.WriteXml(Application.StartupPath & "\Coef_A.XML")
            End If

            If My.Computer.FileSystem.FileExists(Application.StartupPath & "\PuntiTrasportoTermico.XML") Then
            Else
                DsCalcoli.PuntiTrasportoTermico.WriteXml(Application.StartupPath & "\PuntiTrasportoTermico.XML")
            End If


        Catch ex As Exception
            MostraErrore(ex, "Salva XML")
            Return False


        End Try
        Return True

    End Function
    ''' <summary>
    ''' Reads each table whose file exists in the startup folder and skips the missing ones
    ''' silently. ReadXml adds the rows to whatever the table already holds, and errors are shown
    ''' rather than raised.
    ''' </summary>
    Private Function Legge_DsMat_XML() As Boolean

        Try


            If My.Computer.FileSystem.FileExists(Application.StartupPath & "\PuntiDiagramma.xml") Then
                DsCalcoli.PuntiDiagramma.ReadXml(Application.StartupPath & "\PuntiDiagramma.xml")
            End If
            If My.Computer.FileSystem.FileExists(Application.StartupPath & "\Delta_n.xml") Then
                DsCalcoli.Delta_n.ReadXml(Application.StartupPath & "\Delta_n.xml")
            End If
            If My.Computer.FileSystem.FileExists(Application.StartupPath & "\Coef_A.XML") Then
                DsCalcoli.Coef_A.ReadXml(Application.StartupPath & "\Coef_A.XML")
            End If

            If My.Computer.FileSystem.FileExists(Application.StartupPath & "\PuntiTrasportoTermico.XML") Then
                DsCalcoli.PuntiTrasportoTermico.ReadXml(Application.StartupPath & "\PuntiTrasportoTermico.XML")
            End If

        Catch ex As Exception
            MostraErrore(ex, "legge XML")
        End Try

        Return False

    End Function



    ''' <summary>
    ''' Builds a local DataTable with one Single column named Hcor, three Single and String pairs,
    ''' TSA1 to TSA3 with Tempo1 to Tempo3, and two Single difference columns. Each column's type is
    ''' found by name through Type.GetType.
    ''' </summary>
    Private Sub CreaTabella()

        Dim Tab As New DataTable
        Dim Col As DataColumn
        Dim ColG2 As DataColumn
        Dim ColG3 As DataColumn
        Dim ColH As DataColumn
        Dim ColTSA1 As DataColumn
        Dim ColTempo1 As DataColumn
        Dim ColTSA2 As DataColumn
        Dim ColTempo2 As DataColumn
        Dim ColTSA3 As DataColumn
        Dim ColTempo3 As DataColumn
        Try


            With Tab

                ColH = New DataColumn("Hcor")
                ColH.DataType = System.Type.GetType("System.Single")
                .Columns.Add(ColH)


                ColTSA1 = New DataColumn("TSA1")
                ColTSA1.DataType = System.Type.GetType("System.Single")
                .Columns.Add(ColTSA1)

                ColTempo1 = New DataColumn("Tempo1")
                ColTempo1.DataType = System.Type.GetType("System.String")
                .Columns.Add(ColTempo1)

                ColTSA2 = New DataColumn("TSA2")
                ColTSA2.DataType = System.Type.GetType("System.Single")
                .Columns.Add(ColTSA2)

                ColTempo2 = New DataColumn("Tempo2")
                ColTempo2.DataType = System.Type.GetType("System.String")
                .Columns.Add(ColTempo2)

                ColTSA3 = New DataColumn("TSA3")
                ColTSA3.DataType = System.Type.GetType("System.Single")
                .Columns.Add(ColTSA3)

                ColTempo3 = New DataColumn("Tempo3")
                ColTempo3.DataType = System.Type.GetType("System.String")
                .Columns.Add(ColTempo3)

                Col = New DataColumn("DifTSA2")
                Col.DataType = System.Type.GetType("System.Single")
                .Columns.Add(Col)
                Col = New DataColumn("DifTSA3")
                Col.DataType = System.Type.GetType("System.Single")
                .Columns.Add(Col)


            End With
        Catch ex As Exception
            MostraErrore(ex, "Creazione tabella")

        End Try
    End Sub

End Module

''' <summary>
''' Shows the calculation tables from the shared datasets in grids and filters them by a structure
''' type picked in a combo box. The data views are field initializers, so they exist before the
''' constructor binds the combo to DvStrutture. Load then binds the grids, filters them by the
''' selected CodiceTipo, and lists every table of DsCalcoli for generic viewing. Picking a type by
''' hand re-filters all four grids, while CdTutti clears the filters.
''' </summary>
Public Class FrmTabelle

  Dim C_Cilindro As New ClsCilindro
  Dim C_Lastra As New ClsLastraPiana
  Dim C_Sfera As New ClsSfera
  Friend _CodiceTipo As String

  Dim DvStrutture As Data.DataView = New Data.DataView(VbAvvio.DsArchivi.TipoStruttura)
  Dim DvPunti As Data.DataView = New Data.DataView(VbAvvio.DsCalcoli.PuntiDiagramma)
  Dim DvDelta_n As Data.DataView = New Data.DataView(VbAvvio.DsCalcoli.Delta_n)
  Dim DvCoef_A As Data.DataView = New Data.DataView(VbAvvio.DsCalcoli.Coef_A)

  Public Sub New()
    InitializeComponent()
    InizializzaBinding()
  End Sub

  Private Sub InizializzaBinding()
    ' On any error ShowError runs and Resume Next carries on with the next statement, so a failed
    ' bind does not stop the form being built.
    On Error GoTo L0
    CmbTipoStruttura.ValueMember = "CodiceTipo"
    CmbTipoStruttura.DisplayMember = "NomeTipo"
    CmbTipoStruttura.DataSource = DvStrutture
    CmbTipoStruttura.SelectedIndex = 0
    Exit Sub
L0:
    ShowError()
    Resume Next
  End Sub

  Private Sub FrmTabelle_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    GrdCoefficientiDelta.AutoGenerateColumns = False
    GrdPuntiTrasportoTermico.AutoGenerateColumns = False

    GrdCoefficientiDelta.DataSource = DvDelta_n
    GrdCoef_A.DataSource = DvCoef_A
    GrdPuntiDiagramma.DataSource = DvPunti
    GrdPuntiTrasportoTermico.DataSource = VbAvvio.DsCalcoli.PuntiTrasportoTermico.DefaultView
    ' Runs after the grids are bound because it reads CmbTipoStruttura.SelectedItem, which the
    ' constructor has already set to the first row.
    AggiornaFiltro()
    Dim I As Integer
    For I = 0 To VbAvvio.DsCalcoli.Tables.Count - 1
      LstTabelleDsCalcoli.Items.Add(VbAvvio.DsCalcoli.Tables(I).TableName)
    Next
  End Sub
  Private Sub LstTabelleDsCalcoli_Click(sender As Object, e As EventArgs) Handles LstTabelleDsCalcoli.Click, LstTabelleDsCalcoli.SelectedIndexChanged
    ' Both Click and SelectedIndexChanged arrive here, so an empty selection is skipped.
    If LstTabelleDsCalcoli.SelectedItem Is Nothing Then Exit Sub
    Dim Tabella As String = LstTabelleDsCalcoli.SelectedItem.ToString
    Try
      GrdTabelle.DataSource = VbAvvio.DsCalcoli.Tables(Tabella)
    Catch ex As Exception
      ShowError()
    End Try

  End Sub

  Private Sub CmdCalcola_Click(sender As Object, e As EventArgs)
    Dim Biot_max, NumeroDelta As Single
    Dim Biot_min As Single = 0.01
    Dim Stringa As String
    Dim Contatore As Int16

    ' Tab 0 clears Delta_n and refills it from C_Sfera, with Biot from 0.01 up to NudBiotMax and
    ' NudNumeroMaxDelta as the count. A progress message is shown first and then reset to an empty
    ' string.
    If GrpTabelle.SelectedIndex = 0 Then
      VbAvvio.DsCalcoli.Delta_n.Clear()
      Biot_max = CSng(NudBiotMax.Value)
      NumeroDelta = CSng(NudNumeroMaxDelta.Value)
      Stringa = "Trova Deltan"
      Contatore = 0
      Call MsgBarra(Stringa, Contatore, Me)
      C_Sfera.TrovaMatriceDeltan(Biot_min, Biot_max, CInt(NumeroDelta))
      C_Sfera.TrovaMatriceAn()
      Stringa = ""
      Contatore = 0
      Call MsgBar(Stringa, Contatore)

    ElseIf GrpTabelle.SelectedIndex = 1 Then
      Stringa = "Trova A"
      Contatore = 0
      Call MsgBar(Stringa, Contatore)

    ElseIf GrpTabelle.SelectedIndex = 2 Then



    End If
  End Sub

  Private Sub CmdChiudi_Click(sender As Object, e As EventArgs) Handles CmdChiudi.Click
    Me.Close()
    Me.Dispose()
  End Sub

  Private Sub CmdStampa(sender As Object, e As EventArgs) Handles CmdStampaTabellaDeltan.Click
    Dim Stampa As New ClsStampa
    ' Late-bound lookup of the clicked control's Name. Only CmdStampaTabellaDeltan fills in the
    ' print settings.
    Select Case sender.name
      Case "CmdStampaTabellaDeltan"
        Stampa.TabellaDati = VbAvvio.DsCalcoli.Delta_n
        Stampa.GrigliaDati = GrdCoefficientiDelta
        Stampa.Nometabella = "StampaTabellaDeltan"
      Case "CmdStampaMontanteContributivo"

    End Select

  End Sub

  Private Sub CmbTipoStruttura_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles CmbTipoStruttura.SelectedIndexChanged
    ' Only a change made while the combo has focus counts as a user choice, so the SelectedIndex =
    ' 0 set during binding does not filter; Load filters explicitly instead.
    If sender.focused = False Then Exit Sub
    AggiornaFiltro()
  End Sub

  Private Sub AggiornaFiltro()
    Dim CodiceTipo As String = CmbTipoStruttura.SelectedItem("CodiceTipo")
    ' Doubling quotes keeps the RowFilter literal valid, so O'K becomes 'O''K'.
    CodiceTipo = Replace(CodiceTipo, "'", "''")
    DvPunti.RowFilter = Nothing
    DvPunti.RowFilter = "CodiceTipo = '" & CodiceTipo & "'"
    DvDelta_n.RowFilter = Nothing
    DvDelta_n.RowFilter = "CodiceTipo = '" & CodiceTipo & "'"
    DvCoef_A.RowFilter = Nothing
    DvCoef_A.RowFilter = "CodiceTipo = '" & CodiceTipo & "'"
    VbAvvio.DsCalcoli.PuntiTrasportoTermico.DefaultView.RowFilter = Nothing
    VbAvvio.DsCalcoli.PuntiTrasportoTermico.DefaultView.RowFilter = "CodiceTipo = '" & CodiceTipo & "'"
  End Sub
  Private Sub TabPunti_Click(sender As Object, e As EventArgs) Handles TabPuntiPelviza.Click
  End Sub

  Private Sub CdTutti_Click(sender As Object, e As EventArgs) Handles CdTutti.Click
    ' Shows every row in all four views, whatever the combo holds.
    DvPunti.RowFilter = Nothing
    DvDelta_n.RowFilter = Nothing
    DvCoef_A.RowFilter = Nothing
    VbAvvio.DsCalcoli.PuntiTrasportoTermico.DefaultView.RowFilter = Nothing
  End Sub
End Class

''' <summary>
''' Lets the user pick a material type, a material and a structure type from DsArchivi tables, and
''' reads dimensions from text boxes. A DataView narrows the materials to the chosen type. Each
''' accepted change is passed into one ClsCalcoloStruttura instance, and the labels are then
''' refreshed from its properties. Load must apply the filter before CmbMateriale is bound, so the
''' list starts narrowed.
''' </summary>
Public Class FrmDatiStuttura

    ''' <summary>
    ''' Created at construction, so DsArchivi.DatiMateriali must already exist.
    ''' </summary>
    Dim DvMateriale As New DataView(DsArchivi.DatiMateriali)
    ''' <summary>
    ''' Holds every value entered so far across events, and is the only source the labels are read
    ''' from.
    ''' </summary>
    Dim C_CalcoloStruttura As New ClsCalcoloStruttura

    Private Sub FrmDatiStuttura_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        With CmbTipoMateriale
            .ValueMember = "CodiceTipo"
            .DisplayMember = "NomeTipo"
            .DataSource = DsArchivi.TipoMateriale
        End With
        AggiornaFiltroMateriale()
        With CmbMateriale
            .ValueMember = "CodiceMateriale"
            .DisplayMember = "C_NomeMateriale"
            .DataSource = DvMateriale
        End With
        With CmbTipoStruttura
            .ValueMember = "CodiceTipo"
            .DisplayMember = "NomeTipo"
            .DataSource = DsArchivi.TipoStruttura
        End With
    End Sub

    Private Sub AggiornaFiltroMateriale()
        ' The selected code is placed inside quotes, so a type code of 3 gives the filter
        ' CodiceTipo = '3'.
        DvMateriale.RowFilter = "CodiceTipo = '" & CmbTipoMateriale.SelectedValue & "'"
    End Sub

    Private Sub CmbTipoMateriale_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbTipoMateriale.SelectedIndexChanged
        ' Because sender is typed Object, focused is resolved late at run time. Changes that
        ' arrive while the combo lacks focus, including the binding done in Load, leave the filter
        ' and the calculation as they are.
        If sender.focused = False Then Exit Sub
        Try
            AggiornaFiltroMateriale()
            ' The narrowed list shows another material, so the labels follow it.
            AssegnaMateriale()
        Catch ex As Exception
            MostraErrore(ex, "Scelta tipo materiale")
        End Try
        ' Runs even after an error, so the labels show whatever values the calculation still
        ' holds.
        AggiornaEtichetteFormCor()
    End Sub

    Private Sub CmbMateriale_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbMateriale.SelectedIndexChanged
        ' Exits on changes made while the combo lacks focus, such as from data binding.
        If sender.focused = False Then Exit Sub
        Try
            AssegnaMateriale()
        Catch ex As Exception
            MostraErrore(ex, "Scelta materiale")
        End Try
        AggiornaEtichetteFormCor()
    End Sub

    ''' <summary>
    ''' Passes the material shown in CmbMateriale to the calculation; with none shown its values are
    ''' cleared.
    ''' </summary>
    Private Sub AssegnaMateriale()
        ' This is a row of DvMateriale, or Nothing when the filter leaves the list empty.
        Dim Materiale As DataRowView = CmbMateriale.SelectedItem
        With C_CalcoloStruttura
            If Materiale Is Nothing Then
                .ConducibilitaP(False) = .ValoreErrato
                .MassaVolumicaP(False) = .ValoreErrato
                .CaloreSpecificoP(True) = .ValoreErrato
            Else
                ' Any exception raised by these assignments goes to the Try block of the calling
                ' handler.
                .ConducibilitaP(False) = Materiale("ConduttivitaUtile")
                .MassaVolumicaP(False) = Materiale("MassaVolumica_20gC")
                .CaloreSpecificoP(True) = Materiale("CaloreSpecificoReale")
            End If
        End With
    End Sub

    ''' <summary>
    ''' Any one of the four boxes triggers a reassignment of all four values, so the calculation
    ''' never mixes old and new entries.
    ''' </summary>
    Private Sub TxtDatiStruttura_TextChanged(sender As Object, e As EventArgs) Handles TxtAltezza.TextChanged, TxtBase.TextChanged, TextBox1.TextChanged, TxtAdduttanzaLiminare.TextChanged
        Try
            C_CalcoloStruttura.AltezzaP(False) = ValoreCasella(TxtAltezza)
            C_CalcoloStruttura.BaseP(False) = ValoreCasella(TxtBase)
            C_CalcoloStruttura.AdduttanzaP(False) = ValoreCasella(TxtAdduttanzaLiminare)
            C_CalcoloStruttura.DiametroP(True) = ValoreCasella(TextBox1)
        Catch ex As Exception
            MostraErrore(ex, "Dati struttura")
        End Try
        AggiornaEtichetteFormCor()
    End Sub

    ''' <summary>
    ''' A box that is empty or holds no number gives a value not assigned.
    ''' </summary>
    Private Function ValoreCasella(ByVal Casella As TextBox) As Single
        ' Text such as "abc" gives ValoreErrato. CSng reads numbers using the current culture.
        If Not IsNumeric(Casella.Text) Then Return C_CalcoloStruttura.ValoreErrato
        Return CSng(Casella.Text)
    End Function

    ''' <summary>
    ''' Returns True even when some labels failed to update.
    ''' </summary>
    Private Function AggiornaEtichetteFormCor() As Boolean
        Try
            With C_CalcoloStruttura
                AggiornaEtichetta(.ConducibilitaP, EtiCoduttivitaTermica)
                AggiornaEtichetta(.CaloreSpecificoP, EtiCaloreSpecifico)
                AggiornaEtichetta(.MassaVolumicaP, EtiMassaVolumica)
                AggiornaEtichetta(.Diffusivita_inmm, EtiDiffusivitaTermica, 4)
                AggiornaEtichetta(.C_Struttura.Area, EtiArea, 5)
                AggiornaEtichetta(.C_Struttura.Lrif_cm, EtiLunghezzaRiferimento)
                AggiornaEtichetta(.C_NumeroBiot.Biot, EtiNumeroBiot)
                AggiornaEtichetta(.C_NumeroBiot.Inverso_Biot, EtiInversoBiot)
            End With
        Catch ex As Exception
            ' Labels updated before the failing one keep their new text, and the labels after it
            ' keep their old text.
            MostraErrore(ex, "Etichette parzialmente aggiornate")
        End Try
        AggiornaEtichetteFormCor = True
    End Function

End Class

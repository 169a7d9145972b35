Public Class FrmDatiStuttura

    ''' <summary>
    ''' Created at construction, so DsArchivi.DatiMateriali must already exist.
    ''' </summary>
    Dim DvMateriale As New DataView(DsArchivi.DatiMateriali)

    Private Sub FrmDatiStuttura_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        With CmbMateriale
            .ValueMember = "CodiceMateriale"
            .DisplayMember = "C_NomeMateriale"
            .DataSource = DvMateriale
        End With
    End Sub

    Private Sub CmbMateriale_SelectedIndexChanged(sender As Object, e As EventArgs)
        ' Exits on changes made while the combo lacks focus, such as from data binding.
        If sender.focused = False Then Exit Sub
        Try
        Catch ex As Exception
            MostraErrore(ex, "Scelta materiale")
        End Try
        AggiornaEtichetteFormCor()
    End Sub

    Private Function AggiornaEtichetteFormCor() As Boolean
        Try
        Catch ex As Exception
            MostraErrore(ex, "Etichette parzialmente aggiornate")
        End Try
        AggiornaEtichetteFormCor = True
    End Function

End Class

''' <summary>
''' The main window opens each child form from its menu item by making itself the parent of that
''' form's default instance and showing it; the Esci item closes this window.
''' </summary>
Public Class MdiInizio

    Private Sub MnuDiagrammi_Click(sender As Object, e As EventArgs) Handles MnuDiagrammi.Click
        FrmDiagramma_Pelviza.MdiParent = Me
        FrmDiagramma_Pelviza.Show()
    End Sub

    Private Sub MnuTabelle_Click(sender As Object, e As EventArgs) Handles MnuTabelle.Click
        FrmTabelle.MdiParent = Me
        FrmTabelle.Show()
    End Sub

    Private Sub MnuDatiStruttura_Click(sender As Object, e As EventArgs) Handles MnuDatiStruttura.Click
        FrmDatiStuttura.MdiParent = Me
        FrmDatiStuttura.Show()
    End Sub

    Private Sub MnuEsci_Click(sender As Object, e As EventArgs) Handles MnuEsci.Click
        Me.Close()
    End Sub

End Class

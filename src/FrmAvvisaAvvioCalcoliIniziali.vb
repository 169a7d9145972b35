''' <summary>
''' Sets the progress bar's lower bound to zero when the form loads.
''' </summary>
Public Class FrmAvvisaAvvioCalcoliIniziali

    Private Sub FrmAvvisaAvvioCalcoliIniziali_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ProgressCalcola.Minimum = 0

    End Sub
End Class

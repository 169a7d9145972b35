''' <summary>
''' Startup form that, on load, shows the running assembly's file version and a fixed notice text;
''' Avanti only closes this form, while Esci ends the whole program.
''' </summary>
Public Class FormAvvio
    Private Sub FormAvvio_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' carica la descrizione iniziale
        Dim StringaVersione As String

        ' Str puts a leading space before non-negative numbers, while ToString on the build part
        ' does not, so major 2, minor 3, build 5 gives "Versione  n. 2. 3.5".
        StringaVersione = "Versione  n." + Str(FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location).FileMajorPart)
        StringaVersione = StringaVersione + "." + Str(FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location).FileMinorPart)
        StringaVersione = StringaVersione + "." + FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location).FileBuildPart.ToString
        ' Only the label assignments are guarded: any exception here is discarded and the form
        ' still opens, while a failure reading the version above is not caught.
        Try
            EtiVersione.Text = StringaVersione
            EtiNotifica.Text = "Il presente programma disegna i diagrammi di Pelviza, di Correzioe e di trasporto termico "
            EtiNotifica.Text = EtiNotifica.Text + "per Lastra Piana, Cilindro Pieno, Sfera piena." + vbCrLf
            EtiNotifica.Text = EtiNotifica.Text + "Effettua il calcolo relativo a singoli punti. " + vbCrLf & vbCrLf
            EtiNotifica.Text = EtiNotifica.Text + "Ha solo scopo didattico, i risultati devono ritenersi solo indicativi." + vbCrLf & vbCrLf
            EtiNotifica.Text = EtiNotifica.Text + "L'autore non risponde in alcun caso per gli eventuali danni " + vbCrLf
            EtiNotifica.Text = EtiNotifica.Text + "(interruzione dell'attività, perdita di informazione o d'altra perdita economica)" + vbCrLf
            EtiNotifica.Text = EtiNotifica.Text + "conseguenti all'uso del programma." + vbCrLf & vbCrLf
            EtiNotifica.Text = EtiNotifica.Text + "Versione di prova e non defintiva, è quindi possibile avere risultati con errori"
        Catch
        End Try
    End Sub


    Private Sub CmdAvanti_Click(eventSender As Object, eventArgs As EventArgs) Handles CmdAvanti.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' End stops the whole program at once instead of closing just this form.
    ''' </summary>
    Private Sub cmdesci_Click(eventSender As Object, eventArgs As EventArgs) Handles CmdEsci.Click
        End
    End Sub
End Class

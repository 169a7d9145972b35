Imports System.Drawing.Printing
''' <summary>
''' Print preview in which the printer can be chosen: the installed printers are listed above the
''' preview, and the chosen one goes to the PrinterSettings of the document being previewed.
''' </summary>
Public Class ClsPrintPreviewDialogSelectPrinter
    Inherits PrintPreviewDialog

    Friend WithEvents CmbStampanti As New ComboBox

    Public Sub New()
        MyBase.New()
        CmbStampanti.DropDownStyle = ComboBoxStyle.DropDownList
        CmbStampanti.Dock = DockStyle.Top
        Me.Controls.Add(CmbStampanti)
    End Sub

    Protected Overrides Sub OnLoad(e As EventArgs)
        CmbStampanti.Items.Clear()
        For Each NomeStampante As String In PrinterSettings.InstalledPrinters
            CmbStampanti.Items.Add(NomeStampante)
        Next
        If Me.Document IsNot Nothing Then CmbStampanti.SelectedItem = Me.Document.PrinterSettings.PrinterName
        MyBase.OnLoad(e)
    End Sub

    Private Sub CmbStampanti_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbStampanti.SelectedIndexChanged
        If Me.Document IsNot Nothing Then Me.Document.PrinterSettings.PrinterName = CmbStampanti.Text
    End Sub

End Class

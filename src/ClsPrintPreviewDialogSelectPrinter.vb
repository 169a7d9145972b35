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
        ' Only Mono's dialog has a ToolBar. Its print button only writes to the console, and its
        ' preview draws every page upright whatever the orientation, so both are mended here.
        For Each Barra As ToolBar In Me.Controls.OfType(Of ToolBar)()
            AddHandler Barra.ButtonClick, AddressOf Barra_ButtonClick
            If Me.Document IsNot Nothing Then AddHandler Me.Document.QueryPageSettings, AddressOf Documento_QueryPageSettings
        Next
        MyBase.OnLoad(e)
    End Sub

    Private Sub Barra_ButtonClick(sender As Object, e As ToolBarButtonClickEventArgs)
        ' Tag 0 is the print button. The preview left its own controller on the document, so the
        ' document prints through a standard one and gets the preview's back afterwards.
        If Not Equals(e.Button.Tag, 0) Then Exit Sub
        Dim ControlloreAnteprima As PrintController = Me.Document.PrintController
        Try
            Me.Document.PrintController = New StandardPrintController
            Me.Document.Print()
        Catch ex As Exception
            MostraErrore(ex, "Stampa")
        End Try
        Me.Document.PrintController = ControlloreAnteprima
    End Sub

    Private Sub Documento_QueryPageSettings(sender As Object, e As QueryPageSettingsEventArgs)
        ' The preview draws on a sheet PaperSize wide and high, so a landscape page gets the two
        ' sides swapped. Printing, through the standard controller, turns the page itself.
        If e.PageSettings.Landscape And Not TypeOf Me.Document.PrintController Is StandardPrintController Then
            e.PageSettings.PaperSize = New PaperSize(e.PageSettings.PaperSize.PaperName, e.PageSettings.PaperSize.Height, e.PageSettings.PaperSize.Width)
        End If
    End Sub

    Private Sub CmbStampanti_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbStampanti.SelectedIndexChanged
        If Me.Document IsNot Nothing Then Me.Document.PrinterSettings.PrinterName = CmbStampanti.Text
    End Sub

End Class

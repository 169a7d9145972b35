<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormAvvio
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ProgressCalcola = New System.Windows.Forms.ProgressBar()
        Me.CmdEsci = New System.Windows.Forms.Button()
        Me.CmdAvanti = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.EtiAutore = New System.Windows.Forms.Label()
        Me.EtiVersione = New System.Windows.Forms.Label()
        Me.EtiAvvisoCaricoDati = New System.Windows.Forms.Label()
        Me.EtiNotifica = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'ProgressCalcola
        '
        Me.ProgressCalcola.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ProgressCalcola.Location = New System.Drawing.Point(12, 344)
        Me.ProgressCalcola.Maximum = 15
        Me.ProgressCalcola.Minimum = 1
        Me.ProgressCalcola.Name = "ProgressCalcola"
        Me.ProgressCalcola.Size = New System.Drawing.Size(314, 44)
        Me.ProgressCalcola.TabIndex = 39
        Me.ProgressCalcola.Value = 1
        Me.ProgressCalcola.Visible = False
        '
        'CmdEsci
        '
        Me.CmdEsci.BackColor = System.Drawing.SystemColors.Control
        Me.CmdEsci.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmdEsci.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdEsci.Location = New System.Drawing.Point(333, 344)
        Me.CmdEsci.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdEsci.Name = "CmdEsci"
        Me.CmdEsci.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmdEsci.Size = New System.Drawing.Size(128, 44)
        Me.CmdEsci.TabIndex = 37
        Me.CmdEsci.Text = "&Esci"
        Me.CmdEsci.UseVisualStyleBackColor = False
        '
        'CmdAvanti
        '
        Me.CmdAvanti.BackColor = System.Drawing.SystemColors.Control
        Me.CmdAvanti.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmdAvanti.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdAvanti.Location = New System.Drawing.Point(468, 344)
        Me.CmdAvanti.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdAvanti.Name = "CmdAvanti"
        Me.CmdAvanti.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmdAvanti.Size = New System.Drawing.Size(128, 46)
        Me.CmdAvanti.TabIndex = 33
        Me.CmdAvanti.Text = "&Avanti"
        Me.CmdAvanti.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(12, 39)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(585, 36)
        Me.Label1.TabIndex = 38
        Me.Label1.Text = "Programma Conduzione calore Regime Vario: Diagrammi"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiAutore
        '
        Me.EtiAutore.BackColor = System.Drawing.Color.White
        Me.EtiAutore.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiAutore.Cursor = System.Windows.Forms.Cursors.Default
        Me.EtiAutore.ForeColor = System.Drawing.Color.Black
        Me.EtiAutore.Location = New System.Drawing.Point(12, 306)
        Me.EtiAutore.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EtiAutore.Name = "EtiAutore"
        Me.EtiAutore.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EtiAutore.Size = New System.Drawing.Size(272, 32)
        Me.EtiAutore.TabIndex = 35
        Me.EtiAutore.Text = "Autore:   prof.  Marco Bianchi  - Borgoverde"
        Me.EtiAutore.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiVersione
        '
        Me.EtiVersione.BackColor = System.Drawing.Color.White
        Me.EtiVersione.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiVersione.Cursor = System.Windows.Forms.Cursors.Default
        Me.EtiVersione.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EtiVersione.Location = New System.Drawing.Point(290, 306)
        Me.EtiVersione.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EtiVersione.Name = "EtiVersione"
        Me.EtiVersione.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EtiVersione.Size = New System.Drawing.Size(306, 32)
        Me.EtiVersione.TabIndex = 34
        Me.EtiVersione.Text = "Versione n° 01.09 .2016"
        Me.EtiVersione.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiAvvisoCaricoDati
        '
        Me.EtiAvvisoCaricoDati.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiAvvisoCaricoDati.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiAvvisoCaricoDati.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAvvisoCaricoDati.Location = New System.Drawing.Point(12, 9)
        Me.EtiAvvisoCaricoDati.Name = "EtiAvvisoCaricoDati"
        Me.EtiAvvisoCaricoDati.Size = New System.Drawing.Size(585, 30)
        Me.EtiAvvisoCaricoDati.TabIndex = 40
        Me.EtiAvvisoCaricoDati.Text = "Attendere Mentre Calcolo I Dati Iniziali"
        Me.EtiAvvisoCaricoDati.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EtiAvvisoCaricoDati.Visible = False
        '
        'EtiNotifica
        '
        Me.EtiNotifica.BackColor = System.Drawing.Color.White
        Me.EtiNotifica.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiNotifica.Cursor = System.Windows.Forms.Cursors.Default
        Me.EtiNotifica.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiNotifica.ForeColor = System.Drawing.Color.Black
        Me.EtiNotifica.Location = New System.Drawing.Point(12, 84)
        Me.EtiNotifica.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EtiNotifica.Name = "EtiNotifica"
        Me.EtiNotifica.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EtiNotifica.Size = New System.Drawing.Size(585, 212)
        Me.EtiNotifica.TabIndex = 36
        Me.EtiNotifica.Text = "pippo"
        Me.EtiNotifica.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormAvvio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(599, 394)
        Me.Controls.Add(Me.ProgressCalcola)
        Me.Controls.Add(Me.CmdEsci)
        Me.Controls.Add(Me.CmdAvanti)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.EtiAutore)
        Me.Controls.Add(Me.EtiVersione)
        Me.Controls.Add(Me.EtiAvvisoCaricoDati)
        Me.Controls.Add(Me.EtiNotifica)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormAvvio"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FormAvvio"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ProgressCalcola As System.Windows.Forms.ProgressBar
    Public WithEvents CmdEsci As System.Windows.Forms.Button
    Public WithEvents CmdAvanti As System.Windows.Forms.Button
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents EtiAutore As System.Windows.Forms.Label
    Public WithEvents EtiVersione As System.Windows.Forms.Label
    Friend WithEvents EtiAvvisoCaricoDati As System.Windows.Forms.Label
    Public WithEvents EtiNotifica As System.Windows.Forms.Label

End Class

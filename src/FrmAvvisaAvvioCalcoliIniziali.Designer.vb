<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAvvisaAvvioCalcoliIniziali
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
        Me.SuspendLayout()
        '
        'ProgressCalcola
        '
        Me.ProgressCalcola.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ProgressCalcola.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProgressCalcola.Location = New System.Drawing.Point(0, 0)
        Me.ProgressCalcola.Maximum = 4
        Me.ProgressCalcola.Minimum = 1
        Me.ProgressCalcola.Name = "ProgressCalcola"
        Me.ProgressCalcola.Size = New System.Drawing.Size(481, 41)
        Me.ProgressCalcola.TabIndex = 31
        Me.ProgressCalcola.Value = 1
        '
        'FrmAvvisaAvvioCalcoliIniziali
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(481, 41)
        Me.Controls.Add(Me.ProgressCalcola)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FrmAvvisaAvvioCalcoliIniziali"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Leggo Dati Iniziali"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ProgressCalcola As System.Windows.Forms.ProgressBar
End Class

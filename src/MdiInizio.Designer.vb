<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MdiInizio
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuPrincipale = New System.Windows.Forms.MenuStrip()
        Me.MnuDiagrammi = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuTabelle = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuDatiStruttura = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuEsci = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuPrincipale.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuPrincipale
        '
        Me.MenuPrincipale.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuDiagrammi, Me.MnuTabelle, Me.MnuDatiStruttura, Me.MnuEsci})
        Me.MenuPrincipale.Location = New System.Drawing.Point(0, 0)
        Me.MenuPrincipale.Name = "MenuPrincipale"
        Me.MenuPrincipale.Size = New System.Drawing.Size(1000, 24)
        Me.MenuPrincipale.TabIndex = 0
        '
        'MnuDiagrammi
        '
        Me.MnuDiagrammi.Name = "MnuDiagrammi"
        Me.MnuDiagrammi.Text = "&Diagrammi"
        '
        'MnuTabelle
        '
        Me.MnuTabelle.Name = "MnuTabelle"
        Me.MnuTabelle.Text = "&Tabelle"
        '
        'MnuDatiStruttura
        '
        Me.MnuDatiStruttura.Name = "MnuDatiStruttura"
        Me.MnuDatiStruttura.Text = "Dati &Struttura"
        '
        'MnuEsci
        '
        Me.MnuEsci.Name = "MnuEsci"
        Me.MnuEsci.Text = "&Esci"
        '
        'MdiInizio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 700)
        Me.Controls.Add(Me.MenuPrincipale)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuPrincipale
        Me.Name = "MdiInizio"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Diagramma di Pelviza"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuPrincipale.ResumeLayout(False)
        Me.MenuPrincipale.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuPrincipale As System.Windows.Forms.MenuStrip
    Friend WithEvents MnuDiagrammi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuTabelle As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuDatiStruttura As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuEsci As System.Windows.Forms.ToolStripMenuItem
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmDiagramma_Pelviza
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
        Me.BarraStato = New System.Windows.Forms.StatusBar()
        Me.Stato = New System.Windows.Forms.StatusBarPanel()
        CType(Me.Stato, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarraStato
        '
        Me.BarraStato.Location = New System.Drawing.Point(0, 575)
        Me.BarraStato.Name = "BarraStato"
        Me.BarraStato.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.Stato})
        Me.BarraStato.ShowPanels = True
        Me.BarraStato.Size = New System.Drawing.Size(900, 25)
        Me.BarraStato.TabIndex = 0
        '
        'Stato
        '
        Me.Stato.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.Stato.Name = "Stato"
        Me.Stato.Text = "Pronto"
        '
        'FrmDiagramma_Pelviza
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 600)
        Me.Controls.Add(Me.BarraStato)
        Me.Name = "FrmDiagramma_Pelviza"
        Me.Text = "Diagramma di Pelviza"
        CType(Me.Stato, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents BarraStato As System.Windows.Forms.StatusBar
    Friend WithEvents Stato As System.Windows.Forms.StatusBarPanel
End Class

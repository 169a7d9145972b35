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
        Me.LblTipoStruttura = New System.Windows.Forms.Label()
        Me.CmbTipoStruttura = New System.Windows.Forms.ComboBox()
        Me.LblDiagramma = New System.Windows.Forms.Label()
        Me.CmbDiagramma = New System.Windows.Forms.ComboBox()
        Me.LblBiot = New System.Windows.Forms.Label()
        Me.NudBiot = New System.Windows.Forms.NumericUpDown()
        Me.LblFo = New System.Windows.Forms.Label()
        Me.NudFo = New System.Windows.Forms.NumericUpDown()
        Me.CmdCalcola = New System.Windows.Forms.Button()
        Me.LblTetaZero = New System.Windows.Forms.Label()
        Me.LblTeta = New System.Windows.Forms.Label()
        Me.PicDiagramma = New System.Windows.Forms.PictureBox()
        CType(Me.Stato, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudBiot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudFo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDiagramma, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'LblTipoStruttura
        '
        Me.LblTipoStruttura.AutoSize = True
        Me.LblTipoStruttura.Location = New System.Drawing.Point(10, 12)
        Me.LblTipoStruttura.Name = "LblTipoStruttura"
        Me.LblTipoStruttura.Size = New System.Drawing.Size(50, 13)
        Me.LblTipoStruttura.TabIndex = 1
        Me.LblTipoStruttura.Text = "Struttura"
        '
        'CmbTipoStruttura
        '
        Me.CmbTipoStruttura.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbTipoStruttura.Location = New System.Drawing.Point(10, 30)
        Me.CmbTipoStruttura.Name = "CmbTipoStruttura"
        Me.CmbTipoStruttura.Size = New System.Drawing.Size(190, 21)
        Me.CmbTipoStruttura.TabIndex = 2
        '
        'LblDiagramma
        '
        Me.LblDiagramma.AutoSize = True
        Me.LblDiagramma.Location = New System.Drawing.Point(10, 62)
        Me.LblDiagramma.Name = "LblDiagramma"
        Me.LblDiagramma.Size = New System.Drawing.Size(60, 13)
        Me.LblDiagramma.TabIndex = 3
        Me.LblDiagramma.Text = "Diagramma"
        '
        'CmbDiagramma
        '
        Me.CmbDiagramma.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbDiagramma.Items.AddRange(New Object() {"Pelviza", "Correzione", "Trasporto termico"})
        Me.CmbDiagramma.Location = New System.Drawing.Point(10, 80)
        Me.CmbDiagramma.Name = "CmbDiagramma"
        Me.CmbDiagramma.Size = New System.Drawing.Size(190, 21)
        Me.CmbDiagramma.TabIndex = 4
        '
        'LblBiot
        '
        Me.LblBiot.AutoSize = True
        Me.LblBiot.Location = New System.Drawing.Point(10, 132)
        Me.LblBiot.Name = "LblBiot"
        Me.LblBiot.Size = New System.Drawing.Size(25, 13)
        Me.LblBiot.TabIndex = 5
        Me.LblBiot.Text = "Biot"
        '
        'NudBiot
        '
        Me.NudBiot.DecimalPlaces = 3
        Me.NudBiot.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NudBiot.Location = New System.Drawing.Point(60, 130)
        Me.NudBiot.Minimum = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.NudBiot.Name = "NudBiot"
        Me.NudBiot.Size = New System.Drawing.Size(80, 20)
        Me.NudBiot.TabIndex = 6
        Me.NudBiot.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'LblFo
        '
        Me.LblFo.AutoSize = True
        Me.LblFo.Location = New System.Drawing.Point(10, 162)
        Me.LblFo.Name = "LblFo"
        Me.LblFo.Size = New System.Drawing.Size(19, 13)
        Me.LblFo.TabIndex = 7
        Me.LblFo.Text = "Fo"
        '
        'NudFo
        '
        Me.NudFo.DecimalPlaces = 3
        Me.NudFo.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NudFo.Location = New System.Drawing.Point(60, 160)
        Me.NudFo.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NudFo.Name = "NudFo"
        Me.NudFo.Size = New System.Drawing.Size(80, 20)
        Me.NudFo.TabIndex = 8
        Me.NudFo.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'CmdCalcola
        '
        Me.CmdCalcola.Location = New System.Drawing.Point(10, 192)
        Me.CmdCalcola.Name = "CmdCalcola"
        Me.CmdCalcola.Size = New System.Drawing.Size(130, 25)
        Me.CmdCalcola.TabIndex = 9
        Me.CmdCalcola.Text = "Calcola"
        '
        'LblTetaZero
        '
        Me.LblTetaZero.AutoSize = True
        Me.LblTetaZero.Location = New System.Drawing.Point(10, 230)
        Me.LblTetaZero.Name = "LblTetaZero"
        Me.LblTetaZero.Size = New System.Drawing.Size(25, 13)
        Me.LblTetaZero.TabIndex = 10
        Me.LblTetaZero.Text = "θ0 ="
        '
        'LblTeta
        '
        Me.LblTeta.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblTeta.Location = New System.Drawing.Point(60, 228)
        Me.LblTeta.Name = "LblTeta"
        Me.LblTeta.Size = New System.Drawing.Size(80, 20)
        Me.LblTeta.TabIndex = 11
        '
        'PicDiagramma
        '
        Me.PicDiagramma.BackColor = System.Drawing.Color.White
        Me.PicDiagramma.Location = New System.Drawing.Point(210, 10)
        Me.PicDiagramma.Name = "PicDiagramma"
        Me.PicDiagramma.Size = New System.Drawing.Size(680, 555)
        Me.PicDiagramma.TabIndex = 12
        Me.PicDiagramma.TabStop = False
        '
        'FrmDiagramma_Pelviza
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 600)
        Me.Controls.Add(Me.PicDiagramma)
        Me.Controls.Add(Me.LblTeta)
        Me.Controls.Add(Me.LblTetaZero)
        Me.Controls.Add(Me.CmdCalcola)
        Me.Controls.Add(Me.NudFo)
        Me.Controls.Add(Me.LblFo)
        Me.Controls.Add(Me.NudBiot)
        Me.Controls.Add(Me.LblBiot)
        Me.Controls.Add(Me.CmbDiagramma)
        Me.Controls.Add(Me.LblDiagramma)
        Me.Controls.Add(Me.CmbTipoStruttura)
        Me.Controls.Add(Me.LblTipoStruttura)
        Me.Controls.Add(Me.BarraStato)
        Me.Name = "FrmDiagramma_Pelviza"
        Me.Text = "Diagramma di Pelviza"
        CType(Me.Stato, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudBiot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudFo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDiagramma, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents BarraStato As System.Windows.Forms.StatusBar
    Friend WithEvents Stato As System.Windows.Forms.StatusBarPanel
    Friend WithEvents LblTipoStruttura As System.Windows.Forms.Label
    Friend WithEvents CmbTipoStruttura As System.Windows.Forms.ComboBox
    Friend WithEvents LblDiagramma As System.Windows.Forms.Label
    Friend WithEvents CmbDiagramma As System.Windows.Forms.ComboBox
    Friend WithEvents LblBiot As System.Windows.Forms.Label
    Friend WithEvents NudBiot As System.Windows.Forms.NumericUpDown
    Friend WithEvents LblFo As System.Windows.Forms.Label
    Friend WithEvents NudFo As System.Windows.Forms.NumericUpDown
    Friend WithEvents CmdCalcola As System.Windows.Forms.Button
    Friend WithEvents LblTetaZero As System.Windows.Forms.Label
    Friend WithEvents LblTeta As System.Windows.Forms.Label
    Friend WithEvents PicDiagramma As System.Windows.Forms.PictureBox
End Class

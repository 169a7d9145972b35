<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTabelle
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
    Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Me.StampaTabella = New System.Drawing.Printing.PrintDocument()
    Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
    Me.CmdCalcola = New System.Windows.Forms.Button()
    Me.Panel2 = New System.Windows.Forms.Panel()
    Me.CmdChiudi = New System.Windows.Forms.Button()
    Me.Panel1 = New System.Windows.Forms.Panel()
    Me.CdTutti = New System.Windows.Forms.Button()
    Me.Button2 = New System.Windows.Forms.Button()
    Me.TbCoeff_A = New System.Windows.Forms.TabPage()
    Me.GrdCoef_A = New System.Windows.Forms.DataGridView()
    Me.CodiceTipo_0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.GroupBox1 = New System.Windows.Forms.GroupBox()
    Me.Label4 = New System.Windows.Forms.Label()
    Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
    Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
    Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
    Me.Label5 = New System.Windows.Forms.Label()
    Me.Label6 = New System.Windows.Forms.Label()
    Me.Button3 = New System.Windows.Forms.Button()
    Me.TbCoeff_Deltan = New System.Windows.Forms.TabPage()
    Me.GrdCoefficientiDelta = New System.Windows.Forms.DataGridView()
    Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.Delta15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.GroupBox5 = New System.Windows.Forms.GroupBox()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.NudBiotMax = New System.Windows.Forms.NumericUpDown()
    Me.NudNumeroMaxDelta = New System.Windows.Forms.NumericUpDown()
    Me.NudBiotMin = New System.Windows.Forms.NumericUpDown()
    Me.Label24 = New System.Windows.Forms.Label()
    Me.Label31 = New System.Windows.Forms.Label()
    Me.CmdStampaTabellaDeltan = New System.Windows.Forms.Button()
    Me.GrpTabelle = New System.Windows.Forms.TabControl()
    Me.TabPuntiPelviza = New System.Windows.Forms.TabPage()
    Me.GrdPuntiDiagramma = New System.Windows.Forms.DataGridView()
    Me.TabPuntiTrasposto = New System.Windows.Forms.TabPage()
    Me.GrdPuntiTrasportoTermico = New System.Windows.Forms.DataGridView()
    Me.CodiceTipo_Q = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.Fo = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.Biot = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.Q = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.Bi2_Fo = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.TabPage1 = New System.Windows.Forms.TabPage()
    Me.LstTabelleDsCalcoli = New System.Windows.Forms.ListBox()
    Me.GrdTabelle = New System.Windows.Forms.DataGridView()
    Me.BarraStato = New System.Windows.Forms.StatusBar()
    Me.Stato = New System.Windows.Forms.StatusBarPanel()
    Me.Tipo = New System.Windows.Forms.StatusBarPanel()
    Me.Quota = New System.Windows.Forms.StatusBarPanel()
    Me.Tmin = New System.Windows.Forms.StatusBarPanel()
    Me.Tmax = New System.Windows.Forms.StatusBarPanel()
    Me.Xmin = New System.Windows.Forms.StatusBarPanel()
    Me.Xmax = New System.Windows.Forms.StatusBarPanel()
    Me.Data = New System.Windows.Forms.StatusBarPanel()
    Me.Codice_Lavoro = New System.Windows.Forms.StatusBarPanel()
    Me.Codice_Trasformazione = New System.Windows.Forms.StatusBarPanel()
    Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel()
    Me.PgImpostaPagina = New System.Windows.Forms.PageSetupDialog()
    Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.Label8 = New System.Windows.Forms.Label()
    Me.CmbTipoStruttura = New System.Windows.Forms.ComboBox()
    Me.Panel1.SuspendLayout()
    Me.TbCoeff_A.SuspendLayout()
    CType(Me.GrdCoef_A, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupBox1.SuspendLayout()
    CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.TbCoeff_Deltan.SuspendLayout()
    CType(Me.GrdCoefficientiDelta, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupBox5.SuspendLayout()
    CType(Me.NudBiotMax, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.NudNumeroMaxDelta, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.NudBiotMin, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GrpTabelle.SuspendLayout()
    Me.TabPuntiPelviza.SuspendLayout()
    CType(Me.GrdPuntiDiagramma, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.TabPuntiTrasposto.SuspendLayout()
    CType(Me.GrdPuntiTrasportoTermico, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.TabPage1.SuspendLayout()
    CType(Me.GrdTabelle, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Stato, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Tipo, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Quota, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Tmin, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Tmax, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Xmin, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Xmax, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Data, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Codice_Lavoro, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Codice_Trasformazione, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'CmdCalcola
    '
    Me.CmdCalcola.BackColor = System.Drawing.SystemColors.Control
    Me.CmdCalcola.Cursor = System.Windows.Forms.Cursors.Arrow
    Me.CmdCalcola.Dock = System.Windows.Forms.DockStyle.Left
    Me.CmdCalcola.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CmdCalcola.ForeColor = System.Drawing.Color.Black
    Me.CmdCalcola.Location = New System.Drawing.Point(0, 0)
    Me.CmdCalcola.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
    Me.CmdCalcola.Name = "CmdCalcola"
    Me.CmdCalcola.Size = New System.Drawing.Size(136, 26)
    Me.CmdCalcola.TabIndex = 6
    Me.CmdCalcola.Text = "c&Alcola"
    Me.CmdCalcola.UseVisualStyleBackColor = False
    Me.CmdCalcola.Visible = False
    '
    'Panel2
    '
    Me.Panel2.Location = New System.Drawing.Point(3, 47)
    Me.Panel2.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
    Me.Panel2.Name = "Panel2"
    Me.Panel2.Size = New System.Drawing.Size(979, 74)
    Me.Panel2.TabIndex = 3
    '
    'CmdChiudi
    '
    Me.CmdChiudi.BackColor = System.Drawing.SystemColors.Control
    Me.CmdChiudi.Cursor = System.Windows.Forms.Cursors.Arrow
    Me.CmdChiudi.Dock = System.Windows.Forms.DockStyle.Right
    Me.CmdChiudi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CmdChiudi.ForeColor = System.Drawing.Color.Black
    Me.CmdChiudi.Location = New System.Drawing.Point(787, 0)
    Me.CmdChiudi.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
    Me.CmdChiudi.Name = "CmdChiudi"
    Me.CmdChiudi.Size = New System.Drawing.Size(136, 26)
    Me.CmdChiudi.TabIndex = 5
    Me.CmdChiudi.Text = "&Chiudi"
    Me.CmdChiudi.UseVisualStyleBackColor = False
    '
    'Panel1
    '
    Me.Panel1.BackColor = System.Drawing.SystemColors.Control
    Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel1.Controls.Add(Me.CdTutti)
    Me.Panel1.Controls.Add(Me.Button2)
    Me.Panel1.Controls.Add(Me.CmdCalcola)
    Me.Panel1.Controls.Add(Me.Panel2)
    Me.Panel1.Controls.Add(Me.CmdChiudi)
    Me.Panel1.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
    Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Panel1.ImeMode = System.Windows.Forms.ImeMode.[On]
    Me.Panel1.Location = New System.Drawing.Point(0, 0)
    Me.Panel1.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
    Me.Panel1.Name = "Panel1"
    Me.Panel1.Size = New System.Drawing.Size(925, 28)
    Me.Panel1.TabIndex = 5
    Me.Panel1.TabStop = True
    '
    'CdTutti
    '
    Me.CdTutti.BackColor = System.Drawing.SystemColors.Control
    Me.CdTutti.Cursor = System.Windows.Forms.Cursors.Arrow
    Me.CdTutti.Dock = System.Windows.Forms.DockStyle.Left
    Me.CdTutti.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CdTutti.ForeColor = System.Drawing.Color.Black
    Me.CdTutti.Location = New System.Drawing.Point(136, 0)
    Me.CdTutti.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
    Me.CdTutti.Name = "CdTutti"
    Me.CdTutti.Size = New System.Drawing.Size(136, 26)
    Me.CdTutti.TabIndex = 55
    Me.CdTutti.Text = "Tutti"
    Me.CdTutti.UseVisualStyleBackColor = False
    '
    'Button2
    '
    Me.Button2.Location = New System.Drawing.Point(554, 1)
    Me.Button2.Name = "Button2"
    Me.Button2.Size = New System.Drawing.Size(129, 25)
    Me.Button2.TabIndex = 54
    Me.Button2.Text = "Scelta Pagina"
    Me.Button2.UseVisualStyleBackColor = True
    Me.Button2.Visible = False
    '
    'TbCoeff_A
    '
    Me.TbCoeff_A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.TbCoeff_A.Controls.Add(Me.GrdCoef_A)
    Me.TbCoeff_A.Controls.Add(Me.GroupBox1)
    Me.TbCoeff_A.Controls.Add(Me.Button3)
    Me.TbCoeff_A.Location = New System.Drawing.Point(4, 26)
    Me.TbCoeff_A.Name = "TbCoeff_A"
    Me.TbCoeff_A.Padding = New System.Windows.Forms.Padding(3)
    Me.TbCoeff_A.Size = New System.Drawing.Size(897, 496)
    Me.TbCoeff_A.TabIndex = 1
    Me.TbCoeff_A.Text = "  Coefficiente A     "
    Me.TbCoeff_A.UseVisualStyleBackColor = True
    '
    'GrdCoef_A
    '
    Me.GrdCoef_A.AllowUserToAddRows = False
    Me.GrdCoef_A.AllowUserToDeleteRows = False
    DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.GrdCoef_A.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
    DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
    DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
    DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
    DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
    Me.GrdCoef_A.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
    Me.GrdCoef_A.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.GrdCoef_A.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodiceTipo_0, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16})
    Me.GrdCoef_A.Location = New System.Drawing.Point(6, 6)
    Me.GrdCoef_A.Name = "GrdCoef_A"
    Me.GrdCoef_A.ReadOnly = True
    Me.GrdCoef_A.RowHeadersVisible = False
    Me.GrdCoef_A.Size = New System.Drawing.Size(861, 409)
    Me.GrdCoef_A.TabIndex = 88
    '
    'CodiceTipo_0
    '
    Me.CodiceTipo_0.DataPropertyName = "CodiceTipo"
    Me.CodiceTipo_0.HeaderText = "Tipo"
    Me.CodiceTipo_0.Name = "CodiceTipo_0"
    Me.CodiceTipo_0.ReadOnly = True
    Me.CodiceTipo_0.Width = 50
    '
    'DataGridViewTextBoxColumn1
    '
    Me.DataGridViewTextBoxColumn1.DataPropertyName = "Biot"
    DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle3.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
    Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle3
    Me.DataGridViewTextBoxColumn1.HeaderText = "Biot"
    Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
    Me.DataGridViewTextBoxColumn1.ReadOnly = True
    Me.DataGridViewTextBoxColumn1.Width = 65
    '
    'DataGridViewTextBoxColumn2
    '
    Me.DataGridViewTextBoxColumn2.DataPropertyName = "n01"
    DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle4.Format = "n4"
    DataGridViewCellStyle4.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
    Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle4
    Me.DataGridViewTextBoxColumn2.HeaderText = "A_1"
    Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
    Me.DataGridViewTextBoxColumn2.ReadOnly = True
    Me.DataGridViewTextBoxColumn2.Width = 65
    '
    'DataGridViewTextBoxColumn3
    '
    Me.DataGridViewTextBoxColumn3.DataPropertyName = "n02"
    DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle5.Format = "N4"
    DataGridViewCellStyle5.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
    Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle5
    Me.DataGridViewTextBoxColumn3.HeaderText = "A_2"
    Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
    Me.DataGridViewTextBoxColumn3.ReadOnly = True
    Me.DataGridViewTextBoxColumn3.Width = 65
    '
    'DataGridViewTextBoxColumn4
    '
    Me.DataGridViewTextBoxColumn4.DataPropertyName = "n03"
    DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle6.Format = "N4"
    DataGridViewCellStyle6.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
    Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle6
    Me.DataGridViewTextBoxColumn4.HeaderText = "A_3"
    Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
    Me.DataGridViewTextBoxColumn4.ReadOnly = True
    Me.DataGridViewTextBoxColumn4.Width = 65
    '
    'DataGridViewTextBoxColumn5
    '
    Me.DataGridViewTextBoxColumn5.DataPropertyName = "n04"
    DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle7.Format = "N4"
    DataGridViewCellStyle7.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
    Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle7
    Me.DataGridViewTextBoxColumn5.HeaderText = "A_4"
    Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
    Me.DataGridViewTextBoxColumn5.ReadOnly = True
    Me.DataGridViewTextBoxColumn5.Width = 65
    '
    'DataGridViewTextBoxColumn6
    '
    Me.DataGridViewTextBoxColumn6.DataPropertyName = "n05"
    DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle8.Format = "N4"
    DataGridViewCellStyle8.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
    Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle8
    Me.DataGridViewTextBoxColumn6.HeaderText = "A_5"
    Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
    Me.DataGridViewTextBoxColumn6.ReadOnly = True
    Me.DataGridViewTextBoxColumn6.Width = 65
    '
    'DataGridViewTextBoxColumn7
    '
    Me.DataGridViewTextBoxColumn7.DataPropertyName = "n06"
    DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle9.Format = "n4"
    DataGridViewCellStyle9.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
    Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle9
    Me.DataGridViewTextBoxColumn7.HeaderText = "A_6"
    Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
    Me.DataGridViewTextBoxColumn7.ReadOnly = True
    Me.DataGridViewTextBoxColumn7.Width = 65
    '
    'DataGridViewTextBoxColumn8
    '
    Me.DataGridViewTextBoxColumn8.DataPropertyName = "n07"
    DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle10.Format = "N4"
    DataGridViewCellStyle10.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
    Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle10
    Me.DataGridViewTextBoxColumn8.HeaderText = "A_7"
    Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
    Me.DataGridViewTextBoxColumn8.ReadOnly = True
    Me.DataGridViewTextBoxColumn8.Width = 65
    '
    'DataGridViewTextBoxColumn9
    '
    Me.DataGridViewTextBoxColumn9.DataPropertyName = "n08"
    DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle11.Format = "N4"
    DataGridViewCellStyle11.NullValue = Nothing
    DataGridViewCellStyle11.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
    Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle11
    Me.DataGridViewTextBoxColumn9.HeaderText = "A_8"
    Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
    Me.DataGridViewTextBoxColumn9.ReadOnly = True
    Me.DataGridViewTextBoxColumn9.Width = 65
    '
    'DataGridViewTextBoxColumn10
    '
    Me.DataGridViewTextBoxColumn10.DataPropertyName = "n09"
    DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle12.Format = "n4"
    DataGridViewCellStyle12.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
    Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle12
    Me.DataGridViewTextBoxColumn10.HeaderText = "A_9"
    Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
    Me.DataGridViewTextBoxColumn10.ReadOnly = True
    Me.DataGridViewTextBoxColumn10.Width = 65
    '
    'DataGridViewTextBoxColumn11
    '
    Me.DataGridViewTextBoxColumn11.DataPropertyName = "n10"
    DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle13.Format = "N4"
    DataGridViewCellStyle13.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
    Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle13
    Me.DataGridViewTextBoxColumn11.HeaderText = "A_10"
    Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
    Me.DataGridViewTextBoxColumn11.ReadOnly = True
    Me.DataGridViewTextBoxColumn11.Width = 65
    '
    'DataGridViewTextBoxColumn12
    '
    Me.DataGridViewTextBoxColumn12.DataPropertyName = "n11"
    DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle14.Format = "n4"
    DataGridViewCellStyle14.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
    Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle14
    Me.DataGridViewTextBoxColumn12.HeaderText = "A_11"
    Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
    Me.DataGridViewTextBoxColumn12.ReadOnly = True
    Me.DataGridViewTextBoxColumn12.Width = 65
    '
    'DataGridViewTextBoxColumn13
    '
    Me.DataGridViewTextBoxColumn13.DataPropertyName = "n12"
    DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle15.Format = "n4"
    DataGridViewCellStyle15.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
    Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle15
    Me.DataGridViewTextBoxColumn13.HeaderText = "A_12"
    Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
    Me.DataGridViewTextBoxColumn13.ReadOnly = True
    Me.DataGridViewTextBoxColumn13.Visible = False
    Me.DataGridViewTextBoxColumn13.Width = 65
    '
    'DataGridViewTextBoxColumn14
    '
    Me.DataGridViewTextBoxColumn14.DataPropertyName = "n13"
    DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle16.Format = "n4"
    DataGridViewCellStyle16.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
    Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle16
    Me.DataGridViewTextBoxColumn14.HeaderText = "A_13"
    Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
    Me.DataGridViewTextBoxColumn14.ReadOnly = True
    Me.DataGridViewTextBoxColumn14.Visible = False
    Me.DataGridViewTextBoxColumn14.Width = 65
    '
    'DataGridViewTextBoxColumn15
    '
    Me.DataGridViewTextBoxColumn15.DataPropertyName = "n14"
    DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle17.Format = "n4"
    DataGridViewCellStyle17.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
    Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle17
    Me.DataGridViewTextBoxColumn15.HeaderText = "A_14"
    Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
    Me.DataGridViewTextBoxColumn15.ReadOnly = True
    Me.DataGridViewTextBoxColumn15.Visible = False
    Me.DataGridViewTextBoxColumn15.Width = 65
    '
    'DataGridViewTextBoxColumn16
    '
    Me.DataGridViewTextBoxColumn16.DataPropertyName = "n15"
    DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle18.Format = "n4"
    DataGridViewCellStyle18.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
    Me.DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle18
    Me.DataGridViewTextBoxColumn16.HeaderText = "A_15"
    Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
    Me.DataGridViewTextBoxColumn16.ReadOnly = True
    Me.DataGridViewTextBoxColumn16.Visible = False
    Me.DataGridViewTextBoxColumn16.Width = 65
    '
    'GroupBox1
    '
    Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
    Me.GroupBox1.Controls.Add(Me.Label4)
    Me.GroupBox1.Controls.Add(Me.NumericUpDown1)
    Me.GroupBox1.Controls.Add(Me.NumericUpDown2)
    Me.GroupBox1.Controls.Add(Me.NumericUpDown3)
    Me.GroupBox1.Controls.Add(Me.Label5)
    Me.GroupBox1.Controls.Add(Me.Label6)
    Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.GroupBox1.Location = New System.Drawing.Point(19, 440)
    Me.GroupBox1.Name = "GroupBox1"
    Me.GroupBox1.Size = New System.Drawing.Size(454, 42)
    Me.GroupBox1.TabIndex = 87
    Me.GroupBox1.TabStop = False
    Me.GroupBox1.Text = "Indici"
    Me.GroupBox1.Visible = False
    '
    'Label4
    '
    Me.Label4.AutoSize = True
    Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label4.Location = New System.Drawing.Point(145, 17)
    Me.Label4.Margin = New System.Windows.Forms.Padding(0)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(69, 13)
    Me.Label4.TabIndex = 117
    Me.Label4.Text = "Biot Massimo"
    Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'NumericUpDown1
    '
    Me.NumericUpDown1.Location = New System.Drawing.Point(229, 10)
    Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
    Me.NumericUpDown1.Name = "NumericUpDown1"
    Me.NumericUpDown1.Size = New System.Drawing.Size(44, 21)
    Me.NumericUpDown1.TabIndex = 116
    Me.NumericUpDown1.Value = New Decimal(New Integer() {100, 0, 0, 0})
    '
    'NumericUpDown2
    '
    Me.NumericUpDown2.Location = New System.Drawing.Point(393, 14)
    Me.NumericUpDown2.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
    Me.NumericUpDown2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
    Me.NumericUpDown2.Name = "NumericUpDown2"
    Me.NumericUpDown2.Size = New System.Drawing.Size(44, 21)
    Me.NumericUpDown2.TabIndex = 115
    Me.NumericUpDown2.Value = New Decimal(New Integer() {5, 0, 0, 0})
    '
    'NumericUpDown3
    '
    Me.NumericUpDown3.Location = New System.Drawing.Point(98, 14)
    Me.NumericUpDown3.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
    Me.NumericUpDown3.Name = "NumericUpDown3"
    Me.NumericUpDown3.Size = New System.Drawing.Size(44, 21)
    Me.NumericUpDown3.TabIndex = 114
    Me.NumericUpDown3.Value = New Decimal(New Integer() {1, 0, 0, 0})
    '
    'Label5
    '
    Me.Label5.AutoSize = True
    Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label5.Location = New System.Drawing.Point(318, 18)
    Me.Label5.Margin = New System.Windows.Forms.Padding(0)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(72, 13)
    Me.Label5.TabIndex = 17
    Me.Label5.Text = "Numero Delta"
    Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label6
    '
    Me.Label6.AutoSize = True
    Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label6.Location = New System.Drawing.Point(13, 18)
    Me.Label6.Margin = New System.Windows.Forms.Padding(0)
    Me.Label6.Name = "Label6"
    Me.Label6.Size = New System.Drawing.Size(61, 13)
    Me.Label6.TabIndex = 13
    Me.Label6.Text = "Biot Minimo"
    Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Button3
    '
    Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Button3.BackColor = System.Drawing.SystemColors.ButtonFace
    Me.Button3.Cursor = System.Windows.Forms.Cursors.Arrow
    Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Button3.ForeColor = System.Drawing.Color.Black
    Me.Button3.Location = New System.Drawing.Point(731, 447)
    Me.Button3.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
    Me.Button3.Name = "Button3"
    Me.Button3.Size = New System.Drawing.Size(136, 32)
    Me.Button3.TabIndex = 86
    Me.Button3.Text = "&Stampa"
    Me.Button3.UseVisualStyleBackColor = False
    '
    'TbCoeff_Deltan
    '
    Me.TbCoeff_Deltan.Controls.Add(Me.GrdCoefficientiDelta)
    Me.TbCoeff_Deltan.Controls.Add(Me.GroupBox5)
    Me.TbCoeff_Deltan.Controls.Add(Me.CmdStampaTabellaDeltan)
    Me.TbCoeff_Deltan.Location = New System.Drawing.Point(4, 26)
    Me.TbCoeff_Deltan.Name = "TbCoeff_Deltan"
    Me.TbCoeff_Deltan.Padding = New System.Windows.Forms.Padding(3)
    Me.TbCoeff_Deltan.Size = New System.Drawing.Size(897, 496)
    Me.TbCoeff_Deltan.TabIndex = 6
    Me.TbCoeff_Deltan.Text = " Coefficienti Delta_n  "
    Me.TbCoeff_Deltan.UseVisualStyleBackColor = True
    '
    'GrdCoefficientiDelta
    '
    Me.GrdCoefficientiDelta.AllowUserToAddRows = False
    Me.GrdCoefficientiDelta.AllowUserToDeleteRows = False
    DataGridViewCellStyle19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.GrdCoefficientiDelta.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle19
    DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
    DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Control
    DataGridViewCellStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.WindowText
    DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
    Me.GrdCoefficientiDelta.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle20
    Me.GrdCoefficientiDelta.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.GrdCoefficientiDelta.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.Delta15})
    Me.GrdCoefficientiDelta.Location = New System.Drawing.Point(6, 17)
    Me.GrdCoefficientiDelta.Name = "GrdCoefficientiDelta"
    Me.GrdCoefficientiDelta.ReadOnly = True
    Me.GrdCoefficientiDelta.RowHeadersVisible = False
    Me.GrdCoefficientiDelta.Size = New System.Drawing.Size(861, 409)
    Me.GrdCoefficientiDelta.TabIndex = 89
    '
    'DataGridViewTextBoxColumn33
    '
    Me.DataGridViewTextBoxColumn33.DataPropertyName = "CodiceTipo"
    Me.DataGridViewTextBoxColumn33.HeaderText = "Tipo"
    Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
    Me.DataGridViewTextBoxColumn33.ReadOnly = True
    Me.DataGridViewTextBoxColumn33.Width = 50
    '
    'DataGridViewTextBoxColumn34
    '
    Me.DataGridViewTextBoxColumn34.DataPropertyName = "Biot"
    DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle21.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
    Me.DataGridViewTextBoxColumn34.DefaultCellStyle = DataGridViewCellStyle21
    Me.DataGridViewTextBoxColumn34.HeaderText = "Biot"
    Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
    Me.DataGridViewTextBoxColumn34.ReadOnly = True
    Me.DataGridViewTextBoxColumn34.Width = 65
    '
    'DataGridViewTextBoxColumn35
    '
    Me.DataGridViewTextBoxColumn35.DataPropertyName = "n01"
    DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle22.Format = "n4"
    DataGridViewCellStyle22.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
    Me.DataGridViewTextBoxColumn35.DefaultCellStyle = DataGridViewCellStyle22
    Me.DataGridViewTextBoxColumn35.HeaderText = "δ_1"
    Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
    Me.DataGridViewTextBoxColumn35.ReadOnly = True
    Me.DataGridViewTextBoxColumn35.Width = 65
    '
    'DataGridViewTextBoxColumn36
    '
    Me.DataGridViewTextBoxColumn36.DataPropertyName = "n02"
    DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle23.Format = "N4"
    DataGridViewCellStyle23.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
    Me.DataGridViewTextBoxColumn36.DefaultCellStyle = DataGridViewCellStyle23
    Me.DataGridViewTextBoxColumn36.HeaderText = "δ_2"
    Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
    Me.DataGridViewTextBoxColumn36.ReadOnly = True
    Me.DataGridViewTextBoxColumn36.Width = 65
    '
    'DataGridViewTextBoxColumn37
    '
    Me.DataGridViewTextBoxColumn37.DataPropertyName = "n03"
    DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle24.Format = "N4"
    DataGridViewCellStyle24.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
    Me.DataGridViewTextBoxColumn37.DefaultCellStyle = DataGridViewCellStyle24
    Me.DataGridViewTextBoxColumn37.HeaderText = "δ_3"
    Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
    Me.DataGridViewTextBoxColumn37.ReadOnly = True
    Me.DataGridViewTextBoxColumn37.Width = 65
    '
    'DataGridViewTextBoxColumn38
    '
    Me.DataGridViewTextBoxColumn38.DataPropertyName = "n04"
    DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle25.Format = "N4"
    DataGridViewCellStyle25.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
    Me.DataGridViewTextBoxColumn38.DefaultCellStyle = DataGridViewCellStyle25
    Me.DataGridViewTextBoxColumn38.HeaderText = "δ_4"
    Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
    Me.DataGridViewTextBoxColumn38.ReadOnly = True
    Me.DataGridViewTextBoxColumn38.Width = 65
    '
    'DataGridViewTextBoxColumn39
    '
    Me.DataGridViewTextBoxColumn39.DataPropertyName = "n05"
    DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle26.Format = "N4"
    DataGridViewCellStyle26.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
    Me.DataGridViewTextBoxColumn39.DefaultCellStyle = DataGridViewCellStyle26
    Me.DataGridViewTextBoxColumn39.HeaderText = "δ_5"
    Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
    Me.DataGridViewTextBoxColumn39.ReadOnly = True
    Me.DataGridViewTextBoxColumn39.Width = 65
    '
    'DataGridViewTextBoxColumn40
    '
    Me.DataGridViewTextBoxColumn40.DataPropertyName = "n06"
    DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle27.Format = "n4"
    DataGridViewCellStyle27.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
    Me.DataGridViewTextBoxColumn40.DefaultCellStyle = DataGridViewCellStyle27
    Me.DataGridViewTextBoxColumn40.HeaderText = "δ_6"
    Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
    Me.DataGridViewTextBoxColumn40.ReadOnly = True
    Me.DataGridViewTextBoxColumn40.Width = 65
    '
    'DataGridViewTextBoxColumn41
    '
    Me.DataGridViewTextBoxColumn41.DataPropertyName = "n07"
    DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle28.Format = "N4"
    DataGridViewCellStyle28.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
    Me.DataGridViewTextBoxColumn41.DefaultCellStyle = DataGridViewCellStyle28
    Me.DataGridViewTextBoxColumn41.HeaderText = "δ_7"
    Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
    Me.DataGridViewTextBoxColumn41.ReadOnly = True
    Me.DataGridViewTextBoxColumn41.Width = 65
    '
    'DataGridViewTextBoxColumn42
    '
    Me.DataGridViewTextBoxColumn42.DataPropertyName = "n08"
    DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle29.Format = "N4"
    DataGridViewCellStyle29.NullValue = Nothing
    DataGridViewCellStyle29.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
    Me.DataGridViewTextBoxColumn42.DefaultCellStyle = DataGridViewCellStyle29
    Me.DataGridViewTextBoxColumn42.HeaderText = "δ_8"
    Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
    Me.DataGridViewTextBoxColumn42.ReadOnly = True
    Me.DataGridViewTextBoxColumn42.Width = 65
    '
    'DataGridViewTextBoxColumn43
    '
    Me.DataGridViewTextBoxColumn43.DataPropertyName = "n09"
    DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle30.Format = "n4"
    DataGridViewCellStyle30.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
    Me.DataGridViewTextBoxColumn43.DefaultCellStyle = DataGridViewCellStyle30
    Me.DataGridViewTextBoxColumn43.HeaderText = "δ_9"
    Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
    Me.DataGridViewTextBoxColumn43.ReadOnly = True
    Me.DataGridViewTextBoxColumn43.Width = 65
    '
    'DataGridViewTextBoxColumn44
    '
    Me.DataGridViewTextBoxColumn44.DataPropertyName = "n10"
    DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle31.Format = "N4"
    DataGridViewCellStyle31.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
    Me.DataGridViewTextBoxColumn44.DefaultCellStyle = DataGridViewCellStyle31
    Me.DataGridViewTextBoxColumn44.HeaderText = "δ_10"
    Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
    Me.DataGridViewTextBoxColumn44.ReadOnly = True
    Me.DataGridViewTextBoxColumn44.Width = 65
    '
    'DataGridViewTextBoxColumn45
    '
    Me.DataGridViewTextBoxColumn45.DataPropertyName = "n11"
    DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle32.Format = "n4"
    DataGridViewCellStyle32.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
    Me.DataGridViewTextBoxColumn45.DefaultCellStyle = DataGridViewCellStyle32
    Me.DataGridViewTextBoxColumn45.HeaderText = "δ_11"
    Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
    Me.DataGridViewTextBoxColumn45.ReadOnly = True
    Me.DataGridViewTextBoxColumn45.Width = 65
    '
    'DataGridViewTextBoxColumn46
    '
    Me.DataGridViewTextBoxColumn46.DataPropertyName = "n12"
    DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle33.Format = "n4"
    DataGridViewCellStyle33.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
    Me.DataGridViewTextBoxColumn46.DefaultCellStyle = DataGridViewCellStyle33
    Me.DataGridViewTextBoxColumn46.HeaderText = "δ_12"
    Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
    Me.DataGridViewTextBoxColumn46.ReadOnly = True
    Me.DataGridViewTextBoxColumn46.Visible = False
    Me.DataGridViewTextBoxColumn46.Width = 65
    '
    'DataGridViewTextBoxColumn47
    '
    Me.DataGridViewTextBoxColumn47.DataPropertyName = "n13"
    DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle34.Format = "n4"
    DataGridViewCellStyle34.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
    Me.DataGridViewTextBoxColumn47.DefaultCellStyle = DataGridViewCellStyle34
    Me.DataGridViewTextBoxColumn47.HeaderText = "δ_13"
    Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
    Me.DataGridViewTextBoxColumn47.ReadOnly = True
    Me.DataGridViewTextBoxColumn47.Visible = False
    Me.DataGridViewTextBoxColumn47.Width = 65
    '
    'DataGridViewTextBoxColumn48
    '
    Me.DataGridViewTextBoxColumn48.DataPropertyName = "n14"
    DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle35.Format = "n4"
    DataGridViewCellStyle35.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
    Me.DataGridViewTextBoxColumn48.DefaultCellStyle = DataGridViewCellStyle35
    Me.DataGridViewTextBoxColumn48.HeaderText = "δ_14"
    Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
    Me.DataGridViewTextBoxColumn48.ReadOnly = True
    Me.DataGridViewTextBoxColumn48.Visible = False
    Me.DataGridViewTextBoxColumn48.Width = 65
    '
    'Delta15
    '
    Me.Delta15.DataPropertyName = "n15"
    DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle36.Format = "n4"
    DataGridViewCellStyle36.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
    Me.Delta15.DefaultCellStyle = DataGridViewCellStyle36
    Me.Delta15.HeaderText = "δ_15"
    Me.Delta15.Name = "Delta15"
    Me.Delta15.ReadOnly = True
    Me.Delta15.Visible = False
    Me.Delta15.Width = 65
    '
    'GroupBox5
    '
    Me.GroupBox5.BackColor = System.Drawing.SystemColors.Control
    Me.GroupBox5.Controls.Add(Me.Label1)
    Me.GroupBox5.Controls.Add(Me.NudBiotMax)
    Me.GroupBox5.Controls.Add(Me.NudNumeroMaxDelta)
    Me.GroupBox5.Controls.Add(Me.NudBiotMin)
    Me.GroupBox5.Controls.Add(Me.Label24)
    Me.GroupBox5.Controls.Add(Me.Label31)
    Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.GroupBox5.Location = New System.Drawing.Point(22, 437)
    Me.GroupBox5.Name = "GroupBox5"
    Me.GroupBox5.Size = New System.Drawing.Size(454, 42)
    Me.GroupBox5.TabIndex = 82
    Me.GroupBox5.TabStop = False
    Me.GroupBox5.Text = "Indici"
    Me.GroupBox5.Visible = False
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label1.Location = New System.Drawing.Point(145, 17)
    Me.Label1.Margin = New System.Windows.Forms.Padding(0)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(69, 13)
    Me.Label1.TabIndex = 117
    Me.Label1.Text = "Biot Massimo"
    Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'NudBiotMax
    '
    Me.NudBiotMax.Location = New System.Drawing.Point(229, 10)
    Me.NudBiotMax.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
    Me.NudBiotMax.Name = "NudBiotMax"
    Me.NudBiotMax.Size = New System.Drawing.Size(44, 21)
    Me.NudBiotMax.TabIndex = 116
    Me.NudBiotMax.Value = New Decimal(New Integer() {100, 0, 0, 0})
    '
    'NudNumeroMaxDelta
    '
    Me.NudNumeroMaxDelta.Location = New System.Drawing.Point(393, 14)
    Me.NudNumeroMaxDelta.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
    Me.NudNumeroMaxDelta.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
    Me.NudNumeroMaxDelta.Name = "NudNumeroMaxDelta"
    Me.NudNumeroMaxDelta.Size = New System.Drawing.Size(44, 21)
    Me.NudNumeroMaxDelta.TabIndex = 115
    Me.NudNumeroMaxDelta.Value = New Decimal(New Integer() {5, 0, 0, 0})
    '
    'NudBiotMin
    '
    Me.NudBiotMin.Location = New System.Drawing.Point(98, 14)
    Me.NudBiotMin.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
    Me.NudBiotMin.Name = "NudBiotMin"
    Me.NudBiotMin.Size = New System.Drawing.Size(44, 21)
    Me.NudBiotMin.TabIndex = 114
    Me.NudBiotMin.Value = New Decimal(New Integer() {1, 0, 0, 0})
    '
    'Label24
    '
    Me.Label24.AutoSize = True
    Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label24.Location = New System.Drawing.Point(318, 18)
    Me.Label24.Margin = New System.Windows.Forms.Padding(0)
    Me.Label24.Name = "Label24"
    Me.Label24.Size = New System.Drawing.Size(72, 13)
    Me.Label24.TabIndex = 17
    Me.Label24.Text = "Numero Delta"
    Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label31
    '
    Me.Label31.AutoSize = True
    Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label31.Location = New System.Drawing.Point(13, 18)
    Me.Label31.Margin = New System.Windows.Forms.Padding(0)
    Me.Label31.Name = "Label31"
    Me.Label31.Size = New System.Drawing.Size(61, 13)
    Me.Label31.TabIndex = 13
    Me.Label31.Text = "Biot Minimo"
    Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'CmdStampaTabellaDeltan
    '
    Me.CmdStampaTabellaDeltan.BackColor = System.Drawing.SystemColors.ButtonFace
    Me.CmdStampaTabellaDeltan.Cursor = System.Windows.Forms.Cursors.Arrow
    Me.CmdStampaTabellaDeltan.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CmdStampaTabellaDeltan.ForeColor = System.Drawing.Color.Black
    Me.CmdStampaTabellaDeltan.Location = New System.Drawing.Point(727, 435)
    Me.CmdStampaTabellaDeltan.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
    Me.CmdStampaTabellaDeltan.Name = "CmdStampaTabellaDeltan"
    Me.CmdStampaTabellaDeltan.Size = New System.Drawing.Size(136, 32)
    Me.CmdStampaTabellaDeltan.TabIndex = 31
    Me.CmdStampaTabellaDeltan.Text = "&Stampa"
    Me.CmdStampaTabellaDeltan.UseVisualStyleBackColor = False
    '
    'GrpTabelle
    '
    Me.GrpTabelle.AllowDrop = True
    Me.GrpTabelle.Controls.Add(Me.TbCoeff_Deltan)
    Me.GrpTabelle.Controls.Add(Me.TbCoeff_A)
    Me.GrpTabelle.Controls.Add(Me.TabPuntiPelviza)
    Me.GrpTabelle.Controls.Add(Me.TabPuntiTrasposto)
    Me.GrpTabelle.Controls.Add(Me.TabPage1)
    Me.GrpTabelle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.GrpTabelle.HotTrack = True
    Me.GrpTabelle.ItemSize = New System.Drawing.Size(168, 22)
    Me.GrpTabelle.Location = New System.Drawing.Point(8, 102)
    Me.GrpTabelle.Multiline = True
    Me.GrpTabelle.Name = "GrpTabelle"
    Me.GrpTabelle.Padding = New System.Drawing.Point(2, 1)
    Me.GrpTabelle.SelectedIndex = 0
    Me.GrpTabelle.Size = New System.Drawing.Size(905, 526)
    Me.GrpTabelle.TabIndex = 6
    '
    'TabPuntiPelviza
    '
    Me.TabPuntiPelviza.Controls.Add(Me.GrdPuntiDiagramma)
    Me.TabPuntiPelviza.Location = New System.Drawing.Point(4, 26)
    Me.TabPuntiPelviza.Name = "TabPuntiPelviza"
    Me.TabPuntiPelviza.Padding = New System.Windows.Forms.Padding(3)
    Me.TabPuntiPelviza.Size = New System.Drawing.Size(897, 496)
    Me.TabPuntiPelviza.TabIndex = 7
    Me.TabPuntiPelviza.Text = "   Punti diagramma Pelviza  "
    Me.TabPuntiPelviza.UseVisualStyleBackColor = True
    '
    'GrdPuntiDiagramma
    '
    DataGridViewCellStyle37.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.GrdPuntiDiagramma.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle37
    Me.GrdPuntiDiagramma.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.GrdPuntiDiagramma.Location = New System.Drawing.Point(3, 16)
    Me.GrdPuntiDiagramma.Name = "GrdPuntiDiagramma"
    Me.GrdPuntiDiagramma.Size = New System.Drawing.Size(873, 446)
    Me.GrdPuntiDiagramma.TabIndex = 83
    '
    'TabPuntiTrasposto
    '
    Me.TabPuntiTrasposto.Controls.Add(Me.GrdPuntiTrasportoTermico)
    Me.TabPuntiTrasposto.Location = New System.Drawing.Point(4, 26)
    Me.TabPuntiTrasposto.Name = "TabPuntiTrasposto"
    Me.TabPuntiTrasposto.Padding = New System.Windows.Forms.Padding(3)
    Me.TabPuntiTrasposto.Size = New System.Drawing.Size(897, 496)
    Me.TabPuntiTrasposto.TabIndex = 9
    Me.TabPuntiTrasposto.Text = "Punti Trasporto Termico"
    Me.TabPuntiTrasposto.UseVisualStyleBackColor = True
    '
    'GrdPuntiTrasportoTermico
    '
    DataGridViewCellStyle38.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.GrdPuntiTrasportoTermico.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle38
    Me.GrdPuntiTrasportoTermico.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.GrdPuntiTrasportoTermico.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodiceTipo_Q, Me.Fo, Me.Biot, Me.Q, Me.Bi2_Fo})
    Me.GrdPuntiTrasportoTermico.Location = New System.Drawing.Point(231, 16)
    Me.GrdPuntiTrasportoTermico.Name = "GrdPuntiTrasportoTermico"
    Me.GrdPuntiTrasportoTermico.RowHeadersVisible = False
    Me.GrdPuntiTrasportoTermico.Size = New System.Drawing.Size(451, 474)
    Me.GrdPuntiTrasportoTermico.TabIndex = 84
    '
    'CodiceTipo_Q
    '
    Me.CodiceTipo_Q.DataPropertyName = "CodiceTipo"
    Me.CodiceTipo_Q.HeaderText = "Tipo"
    Me.CodiceTipo_Q.Name = "CodiceTipo_Q"
    Me.CodiceTipo_Q.Width = 50
    '
    'Fo
    '
    Me.Fo.DataPropertyName = "Fo"
    DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle39.Format = "N4"
    DataGridViewCellStyle39.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
    Me.Fo.DefaultCellStyle = DataGridViewCellStyle39
    Me.Fo.HeaderText = "Fo"
    Me.Fo.Name = "Fo"
    Me.Fo.Width = 80
    '
    'Biot
    '
    Me.Biot.DataPropertyName = "Biot"
    DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle40.Format = "N4"
    DataGridViewCellStyle40.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
    Me.Biot.DefaultCellStyle = DataGridViewCellStyle40
    Me.Biot.HeaderText = "Biot"
    Me.Biot.Name = "Biot"
    Me.Biot.Width = 80
    '
    'Q
    '
    Me.Q.DataPropertyName = "Q"
    DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle41.Format = "N4"
    DataGridViewCellStyle41.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
    Me.Q.DefaultCellStyle = DataGridViewCellStyle41
    Me.Q.HeaderText = "Q"
    Me.Q.Name = "Q"
    Me.Q.Width = 80
    '
    'Bi2_Fo
    '
    Me.Bi2_Fo.DataPropertyName = "Bi2_Fo"
    DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle42.Format = "N5"
    DataGridViewCellStyle42.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
    Me.Bi2_Fo.DefaultCellStyle = DataGridViewCellStyle42
    Me.Bi2_Fo.HeaderText = "Bi2_Fo"
    Me.Bi2_Fo.Name = "Bi2_Fo"
    Me.Bi2_Fo.Width = 80
    '
    'TabPage1
    '
    Me.TabPage1.Controls.Add(Me.LstTabelleDsCalcoli)
    Me.TabPage1.Controls.Add(Me.GrdTabelle)
    Me.TabPage1.Location = New System.Drawing.Point(4, 26)
    Me.TabPage1.Name = "TabPage1"
    Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
    Me.TabPage1.Size = New System.Drawing.Size(897, 496)
    Me.TabPage1.TabIndex = 8
    Me.TabPage1.Text = "Tabelle Calcoli"
    Me.TabPage1.UseVisualStyleBackColor = True
    '
    'LstTabelleDsCalcoli
    '
    Me.LstTabelleDsCalcoli.FormattingEnabled = True
    Me.LstTabelleDsCalcoli.ItemHeight = 16
    Me.LstTabelleDsCalcoli.Location = New System.Drawing.Point(7, 19)
    Me.LstTabelleDsCalcoli.Margin = New System.Windows.Forms.Padding(4)
    Me.LstTabelleDsCalcoli.Name = "LstTabelleDsCalcoli"
    Me.LstTabelleDsCalcoli.Size = New System.Drawing.Size(382, 84)
    Me.LstTabelleDsCalcoli.TabIndex = 12
    '
    'GrdTabelle
    '
    Me.GrdTabelle.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.GrdTabelle.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.GrdTabelle.Location = New System.Drawing.Point(7, 111)
    Me.GrdTabelle.Margin = New System.Windows.Forms.Padding(4)
    Me.GrdTabelle.Name = "GrdTabelle"
    Me.GrdTabelle.Size = New System.Drawing.Size(883, 378)
    Me.GrdTabelle.TabIndex = 11
    '
    'BarraStato
    '
    Me.BarraStato.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BarraStato.Location = New System.Drawing.Point(0, 635)
    Me.BarraStato.Margin = New System.Windows.Forms.Padding(4)
    Me.BarraStato.Name = "BarraStato"
    Me.BarraStato.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.Stato, Me.Tipo, Me.Quota, Me.Tmin, Me.Tmax, Me.Xmin, Me.Xmax, Me.Data, Me.Codice_Lavoro, Me.Codice_Trasformazione, Me.StatusBarPanel1})
    Me.BarraStato.ShowPanels = True
    Me.BarraStato.Size = New System.Drawing.Size(925, 25)
    Me.BarraStato.TabIndex = 53
    '
    'Stato
    '
    Me.Stato.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.Raised
    Me.Stato.Name = "Stato"
    Me.Stato.Text = "Pronto"
    Me.Stato.Width = 600
    '
    'Tipo
    '
    Me.Tipo.Alignment = System.Windows.Forms.HorizontalAlignment.Center
    Me.Tipo.Name = "Tipo"
    Me.Tipo.Style = System.Windows.Forms.StatusBarPanelStyle.OwnerDraw
    Me.Tipo.Width = 200
    '
    'Quota
    '
    Me.Quota.Alignment = System.Windows.Forms.HorizontalAlignment.Center
    Me.Quota.Name = "Quota"
    Me.Quota.Width = 80
    '
    'Tmin
    '
    Me.Tmin.Alignment = System.Windows.Forms.HorizontalAlignment.Center
    Me.Tmin.Name = "Tmin"
    Me.Tmin.Style = System.Windows.Forms.StatusBarPanelStyle.OwnerDraw
    Me.Tmin.ToolTipText = "Temperatura minma"
    Me.Tmin.Width = 80
    '
    'Tmax
    '
    Me.Tmax.Name = "Tmax"
    Me.Tmax.Style = System.Windows.Forms.StatusBarPanelStyle.OwnerDraw
    Me.Tmax.ToolTipText = "Temperatura massima"
    Me.Tmax.Width = 80
    '
    'Xmin
    '
    Me.Xmin.Alignment = System.Windows.Forms.HorizontalAlignment.Center
    Me.Xmin.Name = "Xmin"
    Me.Xmin.Style = System.Windows.Forms.StatusBarPanelStyle.OwnerDraw
    Me.Xmin.ToolTipText = "Titolo minimo"
    Me.Xmin.Width = 80
    '
    'Xmax
    '
    Me.Xmax.Alignment = System.Windows.Forms.HorizontalAlignment.Center
    Me.Xmax.Name = "Xmax"
    Me.Xmax.Style = System.Windows.Forms.StatusBarPanelStyle.OwnerDraw
    Me.Xmax.ToolTipText = "Titolo massimo"
    Me.Xmax.Width = 80
    '
    'Data
    '
    Me.Data.Alignment = System.Windows.Forms.HorizontalAlignment.Center
    Me.Data.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.Raised
    Me.Data.Name = "Data"
    '
    'Codice_Lavoro
    '
    Me.Codice_Lavoro.Alignment = System.Windows.Forms.HorizontalAlignment.Center
    Me.Codice_Lavoro.Name = "Codice_Lavoro"
    '
    'Codice_Trasformazione
    '
    Me.Codice_Trasformazione.Alignment = System.Windows.Forms.HorizontalAlignment.Center
    Me.Codice_Trasformazione.Name = "Codice_Trasformazione"
    Me.Codice_Trasformazione.Text = "+++++++"
    '
    'StatusBarPanel1
    '
    Me.StatusBarPanel1.Name = "StatusBarPanel1"
    Me.StatusBarPanel1.Style = System.Windows.Forms.StatusBarPanelStyle.OwnerDraw
    Me.StatusBarPanel1.Text = "----------"
    '
    'DataGridViewTextBoxColumn17
    '
    Me.DataGridViewTextBoxColumn17.DataPropertyName = "Biot"
    DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle43.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
    Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle43
    Me.DataGridViewTextBoxColumn17.HeaderText = "Biot"
    Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
    Me.DataGridViewTextBoxColumn17.ReadOnly = True
    Me.DataGridViewTextBoxColumn17.Width = 70
    '
    'DataGridViewTextBoxColumn18
    '
    Me.DataGridViewTextBoxColumn18.DataPropertyName = "n01"
    DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle44.Format = "n4"
    DataGridViewCellStyle44.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
    Me.DataGridViewTextBoxColumn18.DefaultCellStyle = DataGridViewCellStyle44
    Me.DataGridViewTextBoxColumn18.HeaderText = "δ_1"
    Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
    Me.DataGridViewTextBoxColumn18.ReadOnly = True
    Me.DataGridViewTextBoxColumn18.Width = 65
    '
    'DataGridViewTextBoxColumn19
    '
    Me.DataGridViewTextBoxColumn19.DataPropertyName = "n02"
    DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle45.Format = "N4"
    DataGridViewCellStyle45.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
    Me.DataGridViewTextBoxColumn19.DefaultCellStyle = DataGridViewCellStyle45
    Me.DataGridViewTextBoxColumn19.HeaderText = "δ_2"
    Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
    Me.DataGridViewTextBoxColumn19.ReadOnly = True
    Me.DataGridViewTextBoxColumn19.Width = 65
    '
    'DataGridViewTextBoxColumn20
    '
    Me.DataGridViewTextBoxColumn20.DataPropertyName = "n03"
    DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle46.Format = "N4"
    DataGridViewCellStyle46.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
    Me.DataGridViewTextBoxColumn20.DefaultCellStyle = DataGridViewCellStyle46
    Me.DataGridViewTextBoxColumn20.HeaderText = "δ_3"
    Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
    Me.DataGridViewTextBoxColumn20.ReadOnly = True
    Me.DataGridViewTextBoxColumn20.Width = 65
    '
    'DataGridViewTextBoxColumn21
    '
    Me.DataGridViewTextBoxColumn21.DataPropertyName = "n04"
    DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle47.Format = "N4"
    DataGridViewCellStyle47.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
    Me.DataGridViewTextBoxColumn21.DefaultCellStyle = DataGridViewCellStyle47
    Me.DataGridViewTextBoxColumn21.HeaderText = "δ_4"
    Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
    Me.DataGridViewTextBoxColumn21.ReadOnly = True
    Me.DataGridViewTextBoxColumn21.Width = 65
    '
    'DataGridViewTextBoxColumn22
    '
    Me.DataGridViewTextBoxColumn22.DataPropertyName = "n05"
    DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle48.Format = "N4"
    DataGridViewCellStyle48.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
    Me.DataGridViewTextBoxColumn22.DefaultCellStyle = DataGridViewCellStyle48
    Me.DataGridViewTextBoxColumn22.HeaderText = "δ_5"
    Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
    Me.DataGridViewTextBoxColumn22.ReadOnly = True
    Me.DataGridViewTextBoxColumn22.Width = 65
    '
    'DataGridViewTextBoxColumn23
    '
    Me.DataGridViewTextBoxColumn23.DataPropertyName = "n06"
    DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle49.Format = "n4"
    DataGridViewCellStyle49.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
    Me.DataGridViewTextBoxColumn23.DefaultCellStyle = DataGridViewCellStyle49
    Me.DataGridViewTextBoxColumn23.HeaderText = "δ_6"
    Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
    Me.DataGridViewTextBoxColumn23.ReadOnly = True
    Me.DataGridViewTextBoxColumn23.Width = 65
    '
    'DataGridViewTextBoxColumn24
    '
    Me.DataGridViewTextBoxColumn24.DataPropertyName = "n07"
    DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle50.Format = "N4"
    DataGridViewCellStyle50.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
    Me.DataGridViewTextBoxColumn24.DefaultCellStyle = DataGridViewCellStyle50
    Me.DataGridViewTextBoxColumn24.HeaderText = "δ_7"
    Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
    Me.DataGridViewTextBoxColumn24.ReadOnly = True
    Me.DataGridViewTextBoxColumn24.Width = 65
    '
    'DataGridViewTextBoxColumn25
    '
    Me.DataGridViewTextBoxColumn25.DataPropertyName = "n08"
    DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle51.Format = "N4"
    DataGridViewCellStyle51.NullValue = Nothing
    DataGridViewCellStyle51.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
    Me.DataGridViewTextBoxColumn25.DefaultCellStyle = DataGridViewCellStyle51
    Me.DataGridViewTextBoxColumn25.HeaderText = "δ_8"
    Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
    Me.DataGridViewTextBoxColumn25.ReadOnly = True
    Me.DataGridViewTextBoxColumn25.Width = 65
    '
    'DataGridViewTextBoxColumn26
    '
    Me.DataGridViewTextBoxColumn26.DataPropertyName = "n09"
    DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle52.Format = "n4"
    DataGridViewCellStyle52.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
    Me.DataGridViewTextBoxColumn26.DefaultCellStyle = DataGridViewCellStyle52
    Me.DataGridViewTextBoxColumn26.HeaderText = "δ_9"
    Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
    Me.DataGridViewTextBoxColumn26.ReadOnly = True
    Me.DataGridViewTextBoxColumn26.Width = 65
    '
    'DataGridViewTextBoxColumn27
    '
    Me.DataGridViewTextBoxColumn27.DataPropertyName = "n10"
    DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle53.Format = "N4"
    DataGridViewCellStyle53.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
    Me.DataGridViewTextBoxColumn27.DefaultCellStyle = DataGridViewCellStyle53
    Me.DataGridViewTextBoxColumn27.HeaderText = "δ_10"
    Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
    Me.DataGridViewTextBoxColumn27.ReadOnly = True
    Me.DataGridViewTextBoxColumn27.Width = 65
    '
    'DataGridViewTextBoxColumn28
    '
    Me.DataGridViewTextBoxColumn28.DataPropertyName = "n11"
    DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle54.Format = "n4"
    DataGridViewCellStyle54.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
    Me.DataGridViewTextBoxColumn28.DefaultCellStyle = DataGridViewCellStyle54
    Me.DataGridViewTextBoxColumn28.HeaderText = "δ_11"
    Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
    Me.DataGridViewTextBoxColumn28.ReadOnly = True
    Me.DataGridViewTextBoxColumn28.Width = 65
    '
    'DataGridViewTextBoxColumn29
    '
    Me.DataGridViewTextBoxColumn29.DataPropertyName = "n12"
    DataGridViewCellStyle55.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle55.Format = "n4"
    DataGridViewCellStyle55.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
    Me.DataGridViewTextBoxColumn29.DefaultCellStyle = DataGridViewCellStyle55
    Me.DataGridViewTextBoxColumn29.HeaderText = "δ_12"
    Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
    Me.DataGridViewTextBoxColumn29.ReadOnly = True
    Me.DataGridViewTextBoxColumn29.Visible = False
    Me.DataGridViewTextBoxColumn29.Width = 65
    '
    'DataGridViewTextBoxColumn30
    '
    Me.DataGridViewTextBoxColumn30.DataPropertyName = "n13"
    DataGridViewCellStyle56.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle56.Format = "n4"
    DataGridViewCellStyle56.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
    Me.DataGridViewTextBoxColumn30.DefaultCellStyle = DataGridViewCellStyle56
    Me.DataGridViewTextBoxColumn30.HeaderText = "δ_13"
    Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
    Me.DataGridViewTextBoxColumn30.ReadOnly = True
    Me.DataGridViewTextBoxColumn30.Visible = False
    Me.DataGridViewTextBoxColumn30.Width = 65
    '
    'DataGridViewTextBoxColumn31
    '
    Me.DataGridViewTextBoxColumn31.DataPropertyName = "n14"
    DataGridViewCellStyle57.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle57.Format = "n4"
    DataGridViewCellStyle57.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
    Me.DataGridViewTextBoxColumn31.DefaultCellStyle = DataGridViewCellStyle57
    Me.DataGridViewTextBoxColumn31.HeaderText = "δ_14"
    Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
    Me.DataGridViewTextBoxColumn31.ReadOnly = True
    Me.DataGridViewTextBoxColumn31.Visible = False
    Me.DataGridViewTextBoxColumn31.Width = 65
    '
    'DataGridViewTextBoxColumn32
    '
    Me.DataGridViewTextBoxColumn32.DataPropertyName = "n15"
    DataGridViewCellStyle58.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle58.Format = "n4"
    DataGridViewCellStyle58.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
    Me.DataGridViewTextBoxColumn32.DefaultCellStyle = DataGridViewCellStyle58
    Me.DataGridViewTextBoxColumn32.HeaderText = "δ_15"
    Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
    Me.DataGridViewTextBoxColumn32.ReadOnly = True
    Me.DataGridViewTextBoxColumn32.Visible = False
    Me.DataGridViewTextBoxColumn32.Width = 65
    '
    'Label8
    '
    Me.Label8.AutoSize = True
    Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8.Location = New System.Drawing.Point(21, 59)
    Me.Label8.Name = "Label8"
    Me.Label8.Size = New System.Drawing.Size(87, 16)
    Me.Label8.TabIndex = 122
    Me.Label8.Text = "Tipo Struttura"
    '
    'CmbTipoStruttura
    '
    Me.CmbTipoStruttura.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CmbTipoStruttura.FormattingEnabled = True
    Me.CmbTipoStruttura.Location = New System.Drawing.Point(114, 59)
    Me.CmbTipoStruttura.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
    Me.CmbTipoStruttura.Name = "CmbTipoStruttura"
    Me.CmbTipoStruttura.Size = New System.Drawing.Size(211, 24)
    Me.CmbTipoStruttura.TabIndex = 121
    '
    'FrmTabelle
    '
    Me.AllowDrop = True
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(925, 660)
    Me.Controls.Add(Me.Label8)
    Me.Controls.Add(Me.CmbTipoStruttura)
    Me.Controls.Add(Me.BarraStato)
    Me.Controls.Add(Me.GrpTabelle)
    Me.Controls.Add(Me.Panel1)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
    Me.Name = "FrmTabelle"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "FrmTabelle"
    Me.Panel1.ResumeLayout(False)
    Me.TbCoeff_A.ResumeLayout(False)
    CType(Me.GrdCoef_A, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupBox1.ResumeLayout(False)
    Me.GroupBox1.PerformLayout()
    CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
    Me.TbCoeff_Deltan.ResumeLayout(False)
    CType(Me.GrdCoefficientiDelta, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupBox5.ResumeLayout(False)
    Me.GroupBox5.PerformLayout()
    CType(Me.NudBiotMax, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.NudNumeroMaxDelta, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.NudBiotMin, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GrpTabelle.ResumeLayout(False)
    Me.TabPuntiPelviza.ResumeLayout(False)
    CType(Me.GrdPuntiDiagramma, System.ComponentModel.ISupportInitialize).EndInit()
    Me.TabPuntiTrasposto.ResumeLayout(False)
    CType(Me.GrdPuntiTrasportoTermico, System.ComponentModel.ISupportInitialize).EndInit()
    Me.TabPage1.ResumeLayout(False)
    CType(Me.GrdTabelle, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Stato, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Tipo, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Quota, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Tmin, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Tmax, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Xmin, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Xmax, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Data, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Codice_Lavoro, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Codice_Trasformazione, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents StampaTabella As System.Drawing.Printing.PrintDocument
  Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
  Friend WithEvents CmdCalcola As System.Windows.Forms.Button
  Friend WithEvents Panel2 As System.Windows.Forms.Panel
  Friend WithEvents CmdChiudi As System.Windows.Forms.Button
  Friend WithEvents Panel1 As System.Windows.Forms.Panel
  Friend WithEvents TbCoeff_A As System.Windows.Forms.TabPage
  Friend WithEvents TbCoeff_Deltan As System.Windows.Forms.TabPage
  Friend WithEvents CmdStampaTabellaDeltan As System.Windows.Forms.Button
  Friend WithEvents GrpTabelle As System.Windows.Forms.TabControl
  Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
  Friend WithEvents NudNumeroMaxDelta As System.Windows.Forms.NumericUpDown
  Friend WithEvents NudBiotMin As System.Windows.Forms.NumericUpDown
  Friend WithEvents Label24 As System.Windows.Forms.Label
  Friend WithEvents Label31 As System.Windows.Forms.Label
  Public WithEvents BarraStato As System.Windows.Forms.StatusBar
  Public WithEvents Stato As System.Windows.Forms.StatusBarPanel
  Friend WithEvents Tipo As System.Windows.Forms.StatusBarPanel
  Public WithEvents Quota As System.Windows.Forms.StatusBarPanel
  Private WithEvents Tmin As System.Windows.Forms.StatusBarPanel
  Friend WithEvents Tmax As System.Windows.Forms.StatusBarPanel
  Friend WithEvents Xmin As System.Windows.Forms.StatusBarPanel
  Friend WithEvents Xmax As System.Windows.Forms.StatusBarPanel
  Private WithEvents Data As System.Windows.Forms.StatusBarPanel
  Friend WithEvents Codice_Lavoro As System.Windows.Forms.StatusBarPanel
  Friend WithEvents Codice_Trasformazione As System.Windows.Forms.StatusBarPanel
  Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents NudBiotMax As System.Windows.Forms.NumericUpDown
  Friend WithEvents Button2 As System.Windows.Forms.Button
  Friend WithEvents PgImpostaPagina As System.Windows.Forms.PageSetupDialog
  Friend WithEvents GrdCoef_A As System.Windows.Forms.DataGridView
  Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
  Friend WithEvents Label4 As System.Windows.Forms.Label
  Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
  Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
  Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
  Friend WithEvents Label5 As System.Windows.Forms.Label
  Friend WithEvents Label6 As System.Windows.Forms.Label
  Friend WithEvents Button3 As System.Windows.Forms.Button
  Friend WithEvents TabPuntiPelviza As System.Windows.Forms.TabPage
  Friend WithEvents GrdPuntiDiagramma As System.Windows.Forms.DataGridView
  Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents CodiceTipo_0 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents CdTutti As System.Windows.Forms.Button
  Friend WithEvents GrdCoefficientiDelta As System.Windows.Forms.DataGridView
  Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn48 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents Delta15 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
  Friend WithEvents LstTabelleDsCalcoli As System.Windows.Forms.ListBox
  Friend WithEvents GrdTabelle As System.Windows.Forms.DataGridView
  Friend WithEvents Label8 As System.Windows.Forms.Label
  Friend WithEvents CmbTipoStruttura As System.Windows.Forms.ComboBox
  Friend WithEvents TabPuntiTrasposto As System.Windows.Forms.TabPage
  Friend WithEvents GrdPuntiTrasportoTermico As System.Windows.Forms.DataGridView
  Friend WithEvents CodiceTipo_Q As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents Fo As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents Biot As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents Q As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents Bi2_Fo As System.Windows.Forms.DataGridViewTextBoxColumn
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmDatiStuttura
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CmbTipoMateriale = New System.Windows.Forms.ComboBox()
        Me.CmbMateriale = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.EtiCoduttivitaTermica = New System.Windows.Forms.Label()
        Me.EtiCaloreSpecifico = New System.Windows.Forms.Label()
        Me.EtiDiffusivitaTermica = New System.Windows.Forms.Label()
        Me.EtiMassaVolumica = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GrpCerchio = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.EtiArea = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.EtiLunghezzaRiferimento = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TxtAltezza = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TxtBase = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CmbTipoStruttura = New System.Windows.Forms.ComboBox()
        Me.TxtAdduttanzaLiminare = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.EtiInversoBiot = New System.Windows.Forms.Label()
        Me.EtiNumeroBiot = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GrpCerchio.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.CmbTipoMateriale)
        Me.GroupBox1.Controls.Add(Me.CmbMateriale)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label37)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label39)
        Me.GroupBox1.Controls.Add(Me.EtiCoduttivitaTermica)
        Me.GroupBox1.Controls.Add(Me.EtiCaloreSpecifico)
        Me.GroupBox1.Controls.Add(Me.EtiDiffusivitaTermica)
        Me.GroupBox1.Controls.Add(Me.EtiMassaVolumica)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Location = New System.Drawing.Point(323, 100)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(232, 215)
        Me.GroupBox1.TabIndex = 115
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Materiale"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(18, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(74, 13)
        Me.Label11.TabIndex = 52
        Me.Label11.Text = "&Tipo Materiale"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(15, 59)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(50, 13)
        Me.Label6.TabIndex = 68
        Me.Label6.Text = "Materiale"
        '
        'CmbTipoMateriale
        '
        Me.CmbTipoMateriale.FormattingEnabled = True
        Me.CmbTipoMateriale.Location = New System.Drawing.Point(13, 35)
        Me.CmbTipoMateriale.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CmbTipoMateriale.Name = "CmbTipoMateriale"
        Me.CmbTipoMateriale.Size = New System.Drawing.Size(211, 21)
        Me.CmbTipoMateriale.TabIndex = 53
        '
        'CmbMateriale
        '
        Me.CmbMateriale.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbMateriale.FormattingEnabled = True
        Me.CmbMateriale.Location = New System.Drawing.Point(13, 76)
        Me.CmbMateriale.Name = "CmbMateriale"
        Me.CmbMateriale.Size = New System.Drawing.Size(211, 23)
        Me.CmbMateriale.Sorted = True
        Me.CmbMateriale.TabIndex = 78
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(184, 161)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(41, 13)
        Me.Label20.TabIndex = 109
        Me.Label20.Text = "[kg/m³]"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(7, 115)
        Me.Label36.Margin = New System.Windows.Forms.Padding(0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(109, 13)
        Me.Label36.TabIndex = 92
        Me.Label36.Text = "Conduttività termica k"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(184, 138)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(48, 13)
        Me.Label18.TabIndex = 108
        Me.Label18.Text = "[kJ/kgK]"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(7, 138)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(84, 13)
        Me.Label37.TabIndex = 90
        Me.Label37.Text = "Calore Specifico"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(184, 184)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(45, 13)
        Me.Label17.TabIndex = 107
        Me.Label17.Text = "[mm² /s]"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(7, 161)
        Me.Label39.Margin = New System.Windows.Forms.Padding(0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(84, 13)
        Me.Label39.TabIndex = 91
        Me.Label39.Text = "Massa Volumica"
        '
        'EtiCoduttivitaTermica
        '
        Me.EtiCoduttivitaTermica.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiCoduttivitaTermica.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiCoduttivitaTermica.Location = New System.Drawing.Point(128, 111)
        Me.EtiCoduttivitaTermica.Name = "EtiCoduttivitaTermica"
        Me.EtiCoduttivitaTermica.Size = New System.Drawing.Size(53, 21)
        Me.EtiCoduttivitaTermica.TabIndex = 93
        Me.EtiCoduttivitaTermica.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiCaloreSpecifico
        '
        Me.EtiCaloreSpecifico.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiCaloreSpecifico.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiCaloreSpecifico.Location = New System.Drawing.Point(128, 134)
        Me.EtiCaloreSpecifico.Name = "EtiCaloreSpecifico"
        Me.EtiCaloreSpecifico.Size = New System.Drawing.Size(53, 21)
        Me.EtiCaloreSpecifico.TabIndex = 94
        Me.EtiCaloreSpecifico.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiDiffusivitaTermica
        '
        Me.EtiDiffusivitaTermica.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiDiffusivitaTermica.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiDiffusivitaTermica.Location = New System.Drawing.Point(128, 180)
        Me.EtiDiffusivitaTermica.Name = "EtiDiffusivitaTermica"
        Me.EtiDiffusivitaTermica.Size = New System.Drawing.Size(53, 21)
        Me.EtiDiffusivitaTermica.TabIndex = 95
        Me.EtiDiffusivitaTermica.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiMassaVolumica
        '
        Me.EtiMassaVolumica.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiMassaVolumica.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiMassaVolumica.Location = New System.Drawing.Point(128, 157)
        Me.EtiMassaVolumica.Name = "EtiMassaVolumica"
        Me.EtiMassaVolumica.Size = New System.Drawing.Size(53, 21)
        Me.EtiMassaVolumica.TabIndex = 96
        Me.EtiMassaVolumica.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(184, 115)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(44, 13)
        Me.Label14.TabIndex = 97
        Me.Label14.Text = "[W/mK]"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(7, 184)
        Me.Label12.Margin = New System.Windows.Forms.Padding(0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(90, 13)
        Me.Label12.TabIndex = 100
        Me.Label12.Text = "Diffusività termica"
        '
        'GrpCerchio
        '
        Me.GrpCerchio.BackColor = System.Drawing.SystemColors.Control
        Me.GrpCerchio.Controls.Add(Me.Label7)
        Me.GrpCerchio.Controls.Add(Me.Label16)
        Me.GrpCerchio.Controls.Add(Me.EtiArea)
        Me.GrpCerchio.Controls.Add(Me.Label8)
        Me.GrpCerchio.Controls.Add(Me.EtiLunghezzaRiferimento)
        Me.GrpCerchio.Controls.Add(Me.Label10)
        Me.GrpCerchio.Controls.Add(Me.Label15)
        Me.GrpCerchio.Controls.Add(Me.Label27)
        Me.GrpCerchio.Controls.Add(Me.TxtAltezza)
        Me.GrpCerchio.Controls.Add(Me.Label23)
        Me.GrpCerchio.Controls.Add(Me.TextBox1)
        Me.GrpCerchio.Controls.Add(Me.Label24)
        Me.GrpCerchio.Controls.Add(Me.Label25)
        Me.GrpCerchio.Controls.Add(Me.Label28)
        Me.GrpCerchio.Controls.Add(Me.TxtBase)
        Me.GrpCerchio.Controls.Add(Me.Label5)
        Me.GrpCerchio.Controls.Add(Me.CmbTipoStruttura)
        Me.GrpCerchio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrpCerchio.Location = New System.Drawing.Point(62, 28)
        Me.GrpCerchio.Name = "GrpCerchio"
        Me.GrpCerchio.Size = New System.Drawing.Size(232, 204)
        Me.GrpCerchio.TabIndex = 114
        Me.GrpCerchio.TabStop = False
        Me.GrpCerchio.Text = "Dati Struttura"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(184, 177)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(30, 15)
        Me.Label7.TabIndex = 74
        Me.Label7.Text = "[cm]"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(184, 124)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(30, 15)
        Me.Label16.TabIndex = 73
        Me.Label16.Text = "[cm]"
        '
        'EtiArea
        '
        Me.EtiArea.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiArea.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiArea.Location = New System.Drawing.Point(128, 146)
        Me.EtiArea.Name = "EtiArea"
        Me.EtiArea.Size = New System.Drawing.Size(53, 22)
        Me.EtiArea.TabIndex = 72
        Me.EtiArea.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(7, 151)
        Me.Label8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 13)
        Me.Label8.TabIndex = 68
        Me.Label8.Text = "Area"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiLunghezzaRiferimento
        '
        Me.EtiLunghezzaRiferimento.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiLunghezzaRiferimento.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiLunghezzaRiferimento.Location = New System.Drawing.Point(128, 173)
        Me.EtiLunghezzaRiferimento.Name = "EtiLunghezzaRiferimento"
        Me.EtiLunghezzaRiferimento.Size = New System.Drawing.Size(53, 22)
        Me.EtiLunghezzaRiferimento.TabIndex = 71
        Me.EtiLunghezzaRiferimento.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(184, 150)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(28, 15)
        Me.Label10.TabIndex = 69
        Me.Label10.Text = "[m²]"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(7, 178)
        Me.Label15.Margin = New System.Windows.Forms.Padding(0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(115, 13)
        Me.Label15.TabIndex = 70
        Me.Label15.Text = "Lunghezza Riferimento"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(7, 125)
        Me.Label27.Margin = New System.Windows.Forms.Padding(0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(41, 13)
        Me.Label27.TabIndex = 22
        Me.Label27.Text = "Altezza"
        '
        'TxtAltezza
        '
        Me.TxtAltezza.Location = New System.Drawing.Point(128, 121)
        Me.TxtAltezza.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtAltezza.MaxLength = 4
        Me.TxtAltezza.Name = "TxtAltezza"
        Me.TxtAltezza.Size = New System.Drawing.Size(53, 21)
        Me.TxtAltezza.TabIndex = 4
        Me.TxtAltezza.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(184, 99)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(30, 15)
        Me.Label23.TabIndex = 24
        Me.Label23.Text = "[cm]"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(128, 72)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox1.MaxLength = 5
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(53, 21)
        Me.TextBox1.TabIndex = 1
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(184, 75)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(30, 15)
        Me.Label24.TabIndex = 23
        Me.Label24.Text = "[cm]"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(7, 76)
        Me.Label25.Margin = New System.Windows.Forms.Padding(0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(49, 13)
        Me.Label25.TabIndex = 13
        Me.Label25.Text = "Diametro"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(7, 100)
        Me.Label28.Margin = New System.Windows.Forms.Padding(0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(31, 13)
        Me.Label28.TabIndex = 21
        Me.Label28.Text = "Base"
        '
        'TxtBase
        '
        Me.TxtBase.Location = New System.Drawing.Point(128, 96)
        Me.TxtBase.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtBase.MaxLength = 5
        Me.TxtBase.Name = "TxtBase"
        Me.TxtBase.Size = New System.Drawing.Size(53, 21)
        Me.TxtBase.TabIndex = 2
        Me.TxtBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(13, 23)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 15)
        Me.Label5.TabIndex = 67
        Me.Label5.Text = "Tipo Struttura"
        '
        'CmbTipoStruttura
        '
        Me.CmbTipoStruttura.FormattingEnabled = True
        Me.CmbTipoStruttura.Location = New System.Drawing.Point(13, 44)
        Me.CmbTipoStruttura.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CmbTipoStruttura.Name = "CmbTipoStruttura"
        Me.CmbTipoStruttura.Size = New System.Drawing.Size(211, 23)
        Me.CmbTipoStruttura.TabIndex = 55
        '
        'TxtAdduttanzaLiminare
        '
        Me.TxtAdduttanzaLiminare.Location = New System.Drawing.Point(196, 337)
        Me.TxtAdduttanzaLiminare.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtAdduttanzaLiminare.MaxLength = 4
        Me.TxtAdduttanzaLiminare.Name = "TxtAdduttanzaLiminare"
        Me.TxtAdduttanzaLiminare.Size = New System.Drawing.Size(53, 20)
        Me.TxtAdduttanzaLiminare.TabIndex = 116
        Me.TxtAdduttanzaLiminare.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(252, 342)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(47, 13)
        Me.Label22.TabIndex = 118
        Me.Label22.Text = "[W/m²K]"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(81, 342)
        Me.Label13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(103, 13)
        Me.Label13.TabIndex = 117
        Me.Label13.Text = "Adduttanza Liminare"
        '
        'EtiInversoBiot
        '
        Me.EtiInversoBiot.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiInversoBiot.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiInversoBiot.Location = New System.Drawing.Point(505, 334)
        Me.EtiInversoBiot.Name = "EtiInversoBiot"
        Me.EtiInversoBiot.Size = New System.Drawing.Size(53, 21)
        Me.EtiInversoBiot.TabIndex = 120
        Me.EtiInversoBiot.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiNumeroBiot
        '
        Me.EtiNumeroBiot.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiNumeroBiot.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiNumeroBiot.Location = New System.Drawing.Point(415, 334)
        Me.EtiNumeroBiot.Name = "EtiNumeroBiot"
        Me.EtiNumeroBiot.Size = New System.Drawing.Size(53, 21)
        Me.EtiNumeroBiot.TabIndex = 119
        Me.EtiNumeroBiot.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FrmDatiStuttura
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(723, 498)
        Me.Controls.Add(Me.EtiInversoBiot)
        Me.Controls.Add(Me.EtiNumeroBiot)
        Me.Controls.Add(Me.TxtAdduttanzaLiminare)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GrpCerchio)
        Me.Name = "FrmDatiStuttura"
        Me.Text = "FrmDatiStuttura"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GrpCerchio.ResumeLayout(False)
        Me.GrpCerchio.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CmbTipoMateriale As System.Windows.Forms.ComboBox
    Friend WithEvents CmbMateriale As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents EtiCoduttivitaTermica As System.Windows.Forms.Label
    Friend WithEvents EtiCaloreSpecifico As System.Windows.Forms.Label
    Friend WithEvents EtiDiffusivitaTermica As System.Windows.Forms.Label
    Friend WithEvents EtiMassaVolumica As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents GrpCerchio As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents EtiArea As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents EtiLunghezzaRiferimento As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TxtAltezza As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TxtBase As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CmbTipoStruttura As System.Windows.Forms.ComboBox
    Friend WithEvents TxtAdduttanzaLiminare As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents EtiInversoBiot As System.Windows.Forms.Label
    Friend WithEvents EtiNumeroBiot As System.Windows.Forms.Label
End Class

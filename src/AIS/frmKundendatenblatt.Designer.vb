Namespace AIS
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKundendatenblatt
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cbxLIFLand = New System.Windows.Forms.ComboBox()
        Me.cbxRCHLand = New System.Windows.Forms.ComboBox()
        Me.cbxDrucken = New System.Windows.Forms.CheckBox()
        Me.btnSpeichern = New System.Windows.Forms.Button()
        Me.txtLIFPLZ = New System.Windows.Forms.TextBox()
        Me.txtLIFOrt = New System.Windows.Forms.TextBox()
        Me.txtBEMTXT4 = New System.Windows.Forms.TextBox()
        Me.txtBEMTXT5 = New System.Windows.Forms.TextBox()
        Me.txtLIFNAM = New System.Windows.Forms.TextBox()
        Me.txtUID = New System.Windows.Forms.TextBox()
        Me.txtBEMTXT1 = New System.Windows.Forms.TextBox()
        Me.txtRCHNAM2 = New System.Windows.Forms.TextBox()
        Me.txtVBNMGL = New System.Windows.Forms.TextBox()
        Me.txtURL = New System.Windows.Forms.TextBox()
        Me.txtLIFStrasse = New System.Windows.Forms.TextBox()
        Me.txtKDN = New System.Windows.Forms.TextBox()
        Me.txtEMAIL = New System.Windows.Forms.TextBox()
        Me.txtAnspr = New System.Windows.Forms.TextBox()
        Me.txtVBN = New System.Windows.Forms.TextBox()
        Me.txtRCHNAM = New System.Windows.Forms.TextBox()
        Me.txtRCHStrasse = New System.Windows.Forms.TextBox()
        Me.txtRCHPLZ = New System.Windows.Forms.TextBox()
        Me.txtRCHOrt = New System.Windows.Forms.TextBox()
        Me.txtRCHNAM3 = New System.Windows.Forms.TextBox()
        Me.txtPFPLZ = New System.Windows.Forms.TextBox()
        Me.txtPF = New System.Windows.Forms.TextBox()
        Me.txtBEMTXT2 = New System.Windows.Forms.TextBox()
        Me.txtBEMTXT3 = New System.Windows.Forms.TextBox()
        Me.txtFax = New System.Windows.Forms.TextBox()
        Me.txtTelVW = New System.Windows.Forms.TextBox()
        Me.txtTel = New System.Windows.Forms.TextBox()
        Me.txtLIFNAM2 = New System.Windows.Forms.TextBox()
        Me.txtLIFNAM3 = New System.Windows.Forms.TextBox()
        Me.pbxLogo = New System.Windows.Forms.PictureBox()
        Me.txtVWModus = New System.Windows.Forms.Label()
        Me.cbxKDINFO = New System.Windows.Forms.CheckBox()
        Me.txtPreisliste = New System.Windows.Forms.Label()
        Me.txtValuta = New System.Windows.Forms.Label()
        Me.txtRabatt = New System.Windows.Forms.Label()
        Me.cbxKundengruppe = New System.Windows.Forms.ComboBox()
        Me.lblUID = New System.Windows.Forms.Label()
        Me.btnAbbrechen = New System.Windows.Forms.Button()
        Me.lblKDN = New System.Windows.Forms.Label()
        Me.lblLieferanschrift = New System.Windows.Forms.Label()
        Me.lblMailWeb = New System.Windows.Forms.Label()
        Me.lblAnsprechpartner = New System.Windows.Forms.Label()
        Me.lblKundengruppe = New System.Windows.Forms.Label()
        Me.lblBemerkung = New System.Windows.Forms.Label()
        Me.lblRCHStrasse = New System.Windows.Forms.Label()
        Me.lblRCHPLZ_ORT = New System.Windows.Forms.Label()
        Me.lblRCHName = New System.Windows.Forms.Label()
        Me.lblPFPLZ = New System.Windows.Forms.Label()
        Me.lblTrennzeichen2 = New System.Windows.Forms.Label()
        Me.lblFax = New System.Windows.Forms.Label()
        Me.lblVWTelefon = New System.Windows.Forms.Label()
        Me.lblTrennzeichen1 = New System.Windows.Forms.Label()
        Me.lblValuta = New System.Windows.Forms.Label()
        Me.lblRabatt = New System.Windows.Forms.Label()
        Me.lblPreisliste = New System.Windows.Forms.Label()
        Me.cbxAnrede = New System.Windows.Forms.ComboBox()
        Me.lblVBN = New System.Windows.Forms.Label()
        Me.lblURL = New System.Windows.Forms.Label()
        Me.lblMGL = New System.Windows.Forms.Label()
        Me.lblRechnungsanschrift = New System.Windows.Forms.Label()
        CType(Me.pbxLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cbxLIFLand
        '
        Me.cbxLIFLand.Location = New System.Drawing.Point(544, 280)
        Me.cbxLIFLand.Name = "cbxLIFLand"
        Me.cbxLIFLand.Size = New System.Drawing.Size(40, 23)
        Me.cbxLIFLand.TabIndex = 136
        Me.cbxLIFLand.Text = "DE"
        '
        'cbxRCHLand
        '
        Me.cbxRCHLand.BackColor = System.Drawing.Color.Yellow
        Me.cbxRCHLand.Location = New System.Drawing.Point(176, 280)
        Me.cbxRCHLand.Name = "cbxRCHLand"
        Me.cbxRCHLand.Size = New System.Drawing.Size(40, 23)
        Me.cbxRCHLand.TabIndex = 135
        Me.cbxRCHLand.Text = "DE"
        '
        'cbxDrucken
        '
        Me.cbxDrucken.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbxDrucken.Location = New System.Drawing.Point(712, 594)
        Me.cbxDrucken.Name = "cbxDrucken"
        Me.cbxDrucken.Size = New System.Drawing.Size(128, 24)
        Me.cbxDrucken.TabIndex = 134
        Me.cbxDrucken.Text = "inkl. drucken"
        Me.cbxDrucken.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'btnSpeichern
        '
        Me.btnSpeichern.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSpeichern.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnSpeichern.Location = New System.Drawing.Point(704, 618)
        Me.btnSpeichern.Name = "btnSpeichern"
        Me.btnSpeichern.Size = New System.Drawing.Size(128, 32)
        Me.btnSpeichern.TabIndex = 130
        Me.btnSpeichern.Text = "Speichern"
        '
        'txtLIFPLZ
        '
        Me.txtLIFPLZ.Location = New System.Drawing.Point(584, 280)
        Me.txtLIFPLZ.MaxLength = 15
        Me.txtLIFPLZ.Name = "txtLIFPLZ"
        Me.txtLIFPLZ.Size = New System.Drawing.Size(40, 21)
        Me.txtLIFPLZ.TabIndex = 107
        Me.txtLIFPLZ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLIFOrt
        '
        Me.txtLIFOrt.Location = New System.Drawing.Point(624, 280)
        Me.txtLIFOrt.MaxLength = 35
        Me.txtLIFOrt.Name = "txtLIFOrt"
        Me.txtLIFOrt.Size = New System.Drawing.Size(184, 21)
        Me.txtLIFOrt.TabIndex = 108
        '
        'txtBEMTXT4
        '
        Me.txtBEMTXT4.Location = New System.Drawing.Point(176, 542)
        Me.txtBEMTXT4.MaxLength = 75
        Me.txtBEMTXT4.Name = "txtBEMTXT4"
        Me.txtBEMTXT4.Size = New System.Drawing.Size(632, 21)
        Me.txtBEMTXT4.TabIndex = 122
        '
        'txtBEMTXT5
        '
        Me.txtBEMTXT5.Location = New System.Drawing.Point(176, 564)
        Me.txtBEMTXT5.MaxLength = 75
        Me.txtBEMTXT5.Name = "txtBEMTXT5"
        Me.txtBEMTXT5.Size = New System.Drawing.Size(632, 21)
        Me.txtBEMTXT5.TabIndex = 123
        '
        'txtLIFNAM
        '
        Me.txtLIFNAM.Location = New System.Drawing.Point(544, 192)
        Me.txtLIFNAM.MaxLength = 35
        Me.txtLIFNAM.Name = "txtLIFNAM"
        Me.txtLIFNAM.Size = New System.Drawing.Size(264, 21)
        Me.txtLIFNAM.TabIndex = 103
        '
        'txtUID
        '
        Me.txtUID.Location = New System.Drawing.Point(176, 352)
        Me.txtUID.MaxLength = 20
        Me.txtUID.Name = "txtUID"
        Me.txtUID.Size = New System.Drawing.Size(264, 21)
        Me.txtUID.TabIndex = 111
        '
        'txtBEMTXT1
        '
        Me.txtBEMTXT1.Location = New System.Drawing.Point(176, 476)
        Me.txtBEMTXT1.MaxLength = 75
        Me.txtBEMTXT1.Name = "txtBEMTXT1"
        Me.txtBEMTXT1.Size = New System.Drawing.Size(632, 21)
        Me.txtBEMTXT1.TabIndex = 119
        '
        'txtRCHNAM2
        '
        Me.txtRCHNAM2.Location = New System.Drawing.Point(176, 214)
        Me.txtRCHNAM2.MaxLength = 35
        Me.txtRCHNAM2.Name = "txtRCHNAM2"
        Me.txtRCHNAM2.Size = New System.Drawing.Size(264, 21)
        Me.txtRCHNAM2.TabIndex = 98
        '
        'txtVBNMGL
        '
        Me.txtVBNMGL.Location = New System.Drawing.Point(544, 408)
        Me.txtVBNMGL.MaxLength = 15
        Me.txtVBNMGL.Name = "txtVBNMGL"
        Me.txtVBNMGL.Size = New System.Drawing.Size(264, 21)
        Me.txtVBNMGL.TabIndex = 117
        '
        'txtURL
        '
        Me.txtURL.Location = New System.Drawing.Point(544, 352)
        Me.txtURL.MaxLength = 75
        Me.txtURL.Name = "txtURL"
        Me.txtURL.Size = New System.Drawing.Size(264, 21)
        Me.txtURL.TabIndex = 113
        '
        'txtLIFStrasse
        '
        Me.txtLIFStrasse.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLIFStrasse.Location = New System.Drawing.Point(544, 258)
        Me.txtLIFStrasse.MaxLength = 35
        Me.txtLIFStrasse.Name = "txtLIFStrasse"
        Me.txtLIFStrasse.Size = New System.Drawing.Size(264, 23)
        Me.txtLIFStrasse.TabIndex = 106
        '
        'txtKDN
        '
        Me.txtKDN.Enabled = False
        Me.txtKDN.Location = New System.Drawing.Point(176, 40)
        Me.txtKDN.MaxLength = 7
        Me.txtKDN.Name = "txtKDN"
        Me.txtKDN.Size = New System.Drawing.Size(77, 21)
        Me.txtKDN.TabIndex = 91
        '
        'txtEMAIL
        '
        Me.txtEMAIL.Location = New System.Drawing.Point(544, 328)
        Me.txtEMAIL.MaxLength = 75
        Me.txtEMAIL.Name = "txtEMAIL"
        Me.txtEMAIL.Size = New System.Drawing.Size(264, 21)
        Me.txtEMAIL.TabIndex = 112
        '
        'txtAnspr
        '
        Me.txtAnspr.Location = New System.Drawing.Point(258, 72)
        Me.txtAnspr.MaxLength = 25
        Me.txtAnspr.Name = "txtAnspr"
        Me.txtAnspr.Size = New System.Drawing.Size(264, 21)
        Me.txtAnspr.TabIndex = 93
        '
        'txtVBN
        '
        Me.txtVBN.Location = New System.Drawing.Point(544, 384)
        Me.txtVBN.MaxLength = 15
        Me.txtVBN.Name = "txtVBN"
        Me.txtVBN.Size = New System.Drawing.Size(264, 21)
        Me.txtVBN.TabIndex = 116
        '
        'txtRCHNAM
        '
        Me.txtRCHNAM.BackColor = System.Drawing.Color.Yellow
        Me.txtRCHNAM.Location = New System.Drawing.Point(176, 192)
        Me.txtRCHNAM.MaxLength = 35
        Me.txtRCHNAM.Name = "txtRCHNAM"
        Me.txtRCHNAM.Size = New System.Drawing.Size(264, 21)
        Me.txtRCHNAM.TabIndex = 97
        '
        'txtRCHStrasse
        '
        Me.txtRCHStrasse.BackColor = System.Drawing.Color.Yellow
        Me.txtRCHStrasse.Location = New System.Drawing.Point(176, 258)
        Me.txtRCHStrasse.MaxLength = 35
        Me.txtRCHStrasse.Name = "txtRCHStrasse"
        Me.txtRCHStrasse.Size = New System.Drawing.Size(264, 21)
        Me.txtRCHStrasse.TabIndex = 100
        '
        'txtRCHPLZ
        '
        Me.txtRCHPLZ.BackColor = System.Drawing.Color.Yellow
        Me.txtRCHPLZ.Location = New System.Drawing.Point(216, 280)
        Me.txtRCHPLZ.MaxLength = 15
        Me.txtRCHPLZ.Name = "txtRCHPLZ"
        Me.txtRCHPLZ.Size = New System.Drawing.Size(56, 21)
        Me.txtRCHPLZ.TabIndex = 101
        Me.txtRCHPLZ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRCHOrt
        '
        Me.txtRCHOrt.BackColor = System.Drawing.Color.Yellow
        Me.txtRCHOrt.Location = New System.Drawing.Point(272, 280)
        Me.txtRCHOrt.MaxLength = 35
        Me.txtRCHOrt.Name = "txtRCHOrt"
        Me.txtRCHOrt.Size = New System.Drawing.Size(168, 21)
        Me.txtRCHOrt.TabIndex = 102
        '
        'txtRCHNAM3
        '
        Me.txtRCHNAM3.Location = New System.Drawing.Point(176, 236)
        Me.txtRCHNAM3.MaxLength = 35
        Me.txtRCHNAM3.Name = "txtRCHNAM3"
        Me.txtRCHNAM3.Size = New System.Drawing.Size(264, 21)
        Me.txtRCHNAM3.TabIndex = 99
        '
        'txtPFPLZ
        '
        Me.txtPFPLZ.Location = New System.Drawing.Point(176, 328)
        Me.txtPFPLZ.MaxLength = 10
        Me.txtPFPLZ.Name = "txtPFPLZ"
        Me.txtPFPLZ.Size = New System.Drawing.Size(80, 21)
        Me.txtPFPLZ.TabIndex = 109
        '
        'txtPF
        '
        Me.txtPF.Location = New System.Drawing.Point(272, 328)
        Me.txtPF.MaxLength = 6
        Me.txtPF.Name = "txtPF"
        Me.txtPF.Size = New System.Drawing.Size(168, 21)
        Me.txtPF.TabIndex = 110
        '
        'txtBEMTXT2
        '
        Me.txtBEMTXT2.Location = New System.Drawing.Point(176, 498)
        Me.txtBEMTXT2.MaxLength = 75
        Me.txtBEMTXT2.Name = "txtBEMTXT2"
        Me.txtBEMTXT2.Size = New System.Drawing.Size(632, 21)
        Me.txtBEMTXT2.TabIndex = 120
        '
        'txtBEMTXT3
        '
        Me.txtBEMTXT3.Location = New System.Drawing.Point(176, 520)
        Me.txtBEMTXT3.MaxLength = 75
        Me.txtBEMTXT3.Name = "txtBEMTXT3"
        Me.txtBEMTXT3.Size = New System.Drawing.Size(632, 21)
        Me.txtBEMTXT3.TabIndex = 121
        '
        'txtFax
        '
        Me.txtFax.Location = New System.Drawing.Point(176, 128)
        Me.txtFax.MaxLength = 20
        Me.txtFax.Name = "txtFax"
        Me.txtFax.Size = New System.Drawing.Size(264, 21)
        Me.txtFax.TabIndex = 96
        '
        'txtTelVW
        '
        Me.txtTelVW.Location = New System.Drawing.Point(176, 104)
        Me.txtTelVW.MaxLength = 9
        Me.txtTelVW.Name = "txtTelVW"
        Me.txtTelVW.Size = New System.Drawing.Size(104, 21)
        Me.txtTelVW.TabIndex = 94
        '
        'txtTel
        '
        Me.txtTel.Location = New System.Drawing.Point(293, 104)
        Me.txtTel.MaxLength = 10
        Me.txtTel.Name = "txtTel"
        Me.txtTel.Size = New System.Drawing.Size(147, 21)
        Me.txtTel.TabIndex = 95
        '
        'txtLIFNAM2
        '
        Me.txtLIFNAM2.Location = New System.Drawing.Point(544, 214)
        Me.txtLIFNAM2.MaxLength = 35
        Me.txtLIFNAM2.Name = "txtLIFNAM2"
        Me.txtLIFNAM2.Size = New System.Drawing.Size(264, 21)
        Me.txtLIFNAM2.TabIndex = 104
        '
        'txtLIFNAM3
        '
        Me.txtLIFNAM3.Location = New System.Drawing.Point(544, 236)
        Me.txtLIFNAM3.MaxLength = 35
        Me.txtLIFNAM3.Name = "txtLIFNAM3"
        Me.txtLIFNAM3.Size = New System.Drawing.Size(264, 21)
        Me.txtLIFNAM3.TabIndex = 105
        '
        'pbxLogo
        '
        Me.pbxLogo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbxLogo.Location = New System.Drawing.Point(551, -2)
        Me.pbxLogo.Name = "pbxLogo"
        Me.pbxLogo.Size = New System.Drawing.Size(235, 127)
        Me.pbxLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbxLogo.TabIndex = 132
        Me.pbxLogo.TabStop = False
        '
        'txtVWModus
        '
        Me.txtVWModus.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVWModus.Location = New System.Drawing.Point(256, 40)
        Me.txtVWModus.Name = "txtVWModus"
        Me.txtVWModus.Size = New System.Drawing.Size(182, 21)
        Me.txtVWModus.TabIndex = 72
        Me.txtVWModus.Text = "Verwaltungsmodus"
        Me.txtVWModus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbxKDINFO
        '
        Me.cbxKDINFO.Location = New System.Drawing.Point(176, 590)
        Me.cbxKDINFO.Name = "cbxKDINFO"
        Me.cbxKDINFO.Size = New System.Drawing.Size(632, 24)
        Me.cbxKDINFO.TabIndex = 124
        Me.cbxKDINFO.Text = "Bemerkung permanent speichern als Kundeninfo?"
        '
        'txtPreisliste
        '
        Me.txtPreisliste.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPreisliste.Location = New System.Drawing.Point(176, 443)
        Me.txtPreisliste.Name = "txtPreisliste"
        Me.txtPreisliste.Size = New System.Drawing.Size(232, 21)
        Me.txtPreisliste.TabIndex = 71
        Me.txtPreisliste.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtValuta
        '
        Me.txtValuta.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValuta.Location = New System.Drawing.Point(664, 443)
        Me.txtValuta.Name = "txtValuta"
        Me.txtValuta.Size = New System.Drawing.Size(144, 21)
        Me.txtValuta.TabIndex = 70
        Me.txtValuta.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRabatt
        '
        Me.txtRabatt.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRabatt.Location = New System.Drawing.Point(480, 443)
        Me.txtRabatt.Name = "txtRabatt"
        Me.txtRabatt.Size = New System.Drawing.Size(112, 21)
        Me.txtRabatt.TabIndex = 73
        Me.txtRabatt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbxKundengruppe
        '
        Me.cbxKundengruppe.Location = New System.Drawing.Point(176, 408)
        Me.cbxKundengruppe.MaxDropDownItems = 12
        Me.cbxKundengruppe.Name = "cbxKundengruppe"
        Me.cbxKundengruppe.Size = New System.Drawing.Size(264, 23)
        Me.cbxKundengruppe.TabIndex = 115
        Me.cbxKundengruppe.Text = "... bitte auswählen"
        '
        'lblUID
        '
        Me.lblUID.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUID.Location = New System.Drawing.Point(80, 352)
        Me.lblUID.Name = "lblUID"
        Me.lblUID.Size = New System.Drawing.Size(96, 21)
        Me.lblUID.TabIndex = 75
        Me.lblUID.Text = "Ust-Ident-Nr."
        Me.lblUID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnAbbrechen
        '
        Me.btnAbbrechen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAbbrechen.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAbbrechen.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnAbbrechen.Location = New System.Drawing.Point(560, 618)
        Me.btnAbbrechen.Name = "btnAbbrechen"
        Me.btnAbbrechen.Size = New System.Drawing.Size(128, 32)
        Me.btnAbbrechen.TabIndex = 131
        Me.btnAbbrechen.Text = "Abbrechen"
        '
        'lblKDN
        '
        Me.lblKDN.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKDN.Location = New System.Drawing.Point(3, 40)
        Me.lblKDN.Name = "lblKDN"
        Me.lblKDN.Size = New System.Drawing.Size(171, 21)
        Me.lblKDN.TabIndex = 63
        Me.lblKDN.Text = "Kunden-Nr."
        Me.lblKDN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLieferanschrift
        '
        Me.lblLieferanschrift.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLieferanschrift.Location = New System.Drawing.Point(544, 168)
        Me.lblLieferanschrift.Name = "lblLieferanschrift"
        Me.lblLieferanschrift.Size = New System.Drawing.Size(264, 20)
        Me.lblLieferanschrift.TabIndex = 66
        Me.lblLieferanschrift.Text = "Lieferanschrift"
        Me.lblLieferanschrift.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMailWeb
        '
        Me.lblMailWeb.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMailWeb.Location = New System.Drawing.Point(448, 328)
        Me.lblMailWeb.Name = "lblMailWeb"
        Me.lblMailWeb.Size = New System.Drawing.Size(96, 22)
        Me.lblMailWeb.TabIndex = 69
        Me.lblMailWeb.Text = "E-Mail"
        Me.lblMailWeb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAnsprechpartner
        '
        Me.lblAnsprechpartner.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnsprechpartner.Location = New System.Drawing.Point(0, 72)
        Me.lblAnsprechpartner.Name = "lblAnsprechpartner"
        Me.lblAnsprechpartner.Size = New System.Drawing.Size(175, 21)
        Me.lblAnsprechpartner.TabIndex = 68
        Me.lblAnsprechpartner.Text = "Ansprechpartner"
        Me.lblAnsprechpartner.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKundengruppe
        '
        Me.lblKundengruppe.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKundengruppe.Location = New System.Drawing.Point(0, 408)
        Me.lblKundengruppe.Name = "lblKundengruppe"
        Me.lblKundengruppe.Size = New System.Drawing.Size(175, 21)
        Me.lblKundengruppe.TabIndex = 67
        Me.lblKundengruppe.Text = "Kundengruppe"
        Me.lblKundengruppe.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBemerkung
        '
        Me.lblBemerkung.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBemerkung.Location = New System.Drawing.Point(0, 476)
        Me.lblBemerkung.Name = "lblBemerkung"
        Me.lblBemerkung.Size = New System.Drawing.Size(175, 21)
        Me.lblBemerkung.TabIndex = 76
        Me.lblBemerkung.Text = "Bemerkung"
        Me.lblBemerkung.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRCHStrasse
        '
        Me.lblRCHStrasse.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRCHStrasse.Location = New System.Drawing.Point(0, 258)
        Me.lblRCHStrasse.Name = "lblRCHStrasse"
        Me.lblRCHStrasse.Size = New System.Drawing.Size(175, 22)
        Me.lblRCHStrasse.TabIndex = 86
        Me.lblRCHStrasse.Text = "Straße"
        Me.lblRCHStrasse.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRCHPLZ_ORT
        '
        Me.lblRCHPLZ_ORT.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRCHPLZ_ORT.Location = New System.Drawing.Point(0, 280)
        Me.lblRCHPLZ_ORT.Name = "lblRCHPLZ_ORT"
        Me.lblRCHPLZ_ORT.Size = New System.Drawing.Size(175, 22)
        Me.lblRCHPLZ_ORT.TabIndex = 85
        Me.lblRCHPLZ_ORT.Text = "Land PLZ Ort"
        Me.lblRCHPLZ_ORT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRCHName
        '
        Me.lblRCHName.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRCHName.Location = New System.Drawing.Point(3, 192)
        Me.lblRCHName.Name = "lblRCHName"
        Me.lblRCHName.Size = New System.Drawing.Size(173, 40)
        Me.lblRCHName.TabIndex = 84
        Me.lblRCHName.Text = "Name / Firmenbezeichnung"
        Me.lblRCHName.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPFPLZ
        '
        Me.lblPFPLZ.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPFPLZ.Location = New System.Drawing.Point(0, 328)
        Me.lblPFPLZ.Name = "lblPFPLZ"
        Me.lblPFPLZ.Size = New System.Drawing.Size(175, 21)
        Me.lblPFPLZ.TabIndex = 87
        Me.lblPFPLZ.Text = "Postfach PLZ / Adresse"
        Me.lblPFPLZ.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTrennzeichen2
        '
        Me.lblTrennzeichen2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrennzeichen2.Location = New System.Drawing.Point(258, 328)
        Me.lblTrennzeichen2.Name = "lblTrennzeichen2"
        Me.lblTrennzeichen2.Size = New System.Drawing.Size(14, 19)
        Me.lblTrennzeichen2.TabIndex = 127
        Me.lblTrennzeichen2.Text = "/"
        Me.lblTrennzeichen2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFax
        '
        Me.lblFax.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFax.Location = New System.Drawing.Point(0, 128)
        Me.lblFax.Name = "lblFax"
        Me.lblFax.Size = New System.Drawing.Size(175, 21)
        Me.lblFax.TabIndex = 90
        Me.lblFax.Text = "Fax"
        Me.lblFax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVWTelefon
        '
        Me.lblVWTelefon.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVWTelefon.Location = New System.Drawing.Point(0, 104)
        Me.lblVWTelefon.Name = "lblVWTelefon"
        Me.lblVWTelefon.Size = New System.Drawing.Size(175, 21)
        Me.lblVWTelefon.TabIndex = 89
        Me.lblVWTelefon.Text = "Vorwahl / Telefon"
        Me.lblVWTelefon.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTrennzeichen1
        '
        Me.lblTrennzeichen1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrennzeichen1.Location = New System.Drawing.Point(280, 104)
        Me.lblTrennzeichen1.Name = "lblTrennzeichen1"
        Me.lblTrennzeichen1.Size = New System.Drawing.Size(14, 19)
        Me.lblTrennzeichen1.TabIndex = 88
        Me.lblTrennzeichen1.Text = "/"
        Me.lblTrennzeichen1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblValuta
        '
        Me.lblValuta.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValuta.Location = New System.Drawing.Point(592, 443)
        Me.lblValuta.Name = "lblValuta"
        Me.lblValuta.Size = New System.Drawing.Size(72, 21)
        Me.lblValuta.TabIndex = 79
        Me.lblValuta.Text = "Valuta"
        Me.lblValuta.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblRabatt
        '
        Me.lblRabatt.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRabatt.Location = New System.Drawing.Point(408, 443)
        Me.lblRabatt.Name = "lblRabatt"
        Me.lblRabatt.Size = New System.Drawing.Size(72, 21)
        Me.lblRabatt.TabIndex = 78
        Me.lblRabatt.Text = "Rabatt"
        Me.lblRabatt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPreisliste
        '
        Me.lblPreisliste.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPreisliste.Location = New System.Drawing.Point(3, 443)
        Me.lblPreisliste.Name = "lblPreisliste"
        Me.lblPreisliste.Size = New System.Drawing.Size(175, 21)
        Me.lblPreisliste.TabIndex = 77
        Me.lblPreisliste.Text = "Preisliste"
        Me.lblPreisliste.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxAnrede
        '
        Me.cbxAnrede.Items.AddRange(New Object() {"", "Doktor", "Familie", "Firma", "Frau", "Herr", "Professor"})
        Me.cbxAnrede.Location = New System.Drawing.Point(176, 72)
        Me.cbxAnrede.Name = "cbxAnrede"
        Me.cbxAnrede.Size = New System.Drawing.Size(80, 23)
        Me.cbxAnrede.TabIndex = 92
        '
        'lblVBN
        '
        Me.lblVBN.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVBN.Location = New System.Drawing.Point(448, 384)
        Me.lblVBN.Name = "lblVBN"
        Me.lblVBN.Size = New System.Drawing.Size(96, 21)
        Me.lblVBN.TabIndex = 80
        Me.lblVBN.Text = "Verband"
        Me.lblVBN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblURL
        '
        Me.lblURL.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblURL.Location = New System.Drawing.Point(448, 352)
        Me.lblURL.Name = "lblURL"
        Me.lblURL.Size = New System.Drawing.Size(96, 22)
        Me.lblURL.TabIndex = 83
        Me.lblURL.Text = "Http:\\"
        Me.lblURL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMGL
        '
        Me.lblMGL.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMGL.Location = New System.Drawing.Point(448, 408)
        Me.lblMGL.Name = "lblMGL"
        Me.lblMGL.Size = New System.Drawing.Size(96, 21)
        Me.lblMGL.TabIndex = 82
        Me.lblMGL.Text = "Mitglied"
        Me.lblMGL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRechnungsanschrift
        '
        Me.lblRechnungsanschrift.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRechnungsanschrift.Location = New System.Drawing.Point(176, 168)
        Me.lblRechnungsanschrift.Name = "lblRechnungsanschrift"
        Me.lblRechnungsanschrift.Size = New System.Drawing.Size(256, 20)
        Me.lblRechnungsanschrift.TabIndex = 81
        Me.lblRechnungsanschrift.Text = "Rechnungsanschrift"
        Me.lblRechnungsanschrift.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmKundendatenblatt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(844, 662)
        Me.Controls.Add(Me.cbxLIFLand)
        Me.Controls.Add(Me.cbxRCHLand)
        Me.Controls.Add(Me.cbxDrucken)
        Me.Controls.Add(Me.btnSpeichern)
        Me.Controls.Add(Me.txtLIFPLZ)
        Me.Controls.Add(Me.txtLIFOrt)
        Me.Controls.Add(Me.txtBEMTXT4)
        Me.Controls.Add(Me.txtBEMTXT5)
        Me.Controls.Add(Me.txtLIFNAM)
        Me.Controls.Add(Me.txtUID)
        Me.Controls.Add(Me.txtBEMTXT1)
        Me.Controls.Add(Me.txtRCHNAM2)
        Me.Controls.Add(Me.txtVBNMGL)
        Me.Controls.Add(Me.txtURL)
        Me.Controls.Add(Me.txtLIFStrasse)
        Me.Controls.Add(Me.txtKDN)
        Me.Controls.Add(Me.txtEMAIL)
        Me.Controls.Add(Me.txtAnspr)
        Me.Controls.Add(Me.txtVBN)
        Me.Controls.Add(Me.txtRCHNAM)
        Me.Controls.Add(Me.txtRCHStrasse)
        Me.Controls.Add(Me.txtRCHPLZ)
        Me.Controls.Add(Me.txtRCHOrt)
        Me.Controls.Add(Me.txtRCHNAM3)
        Me.Controls.Add(Me.txtPFPLZ)
        Me.Controls.Add(Me.txtPF)
        Me.Controls.Add(Me.txtBEMTXT2)
        Me.Controls.Add(Me.txtBEMTXT3)
        Me.Controls.Add(Me.txtFax)
        Me.Controls.Add(Me.txtTelVW)
        Me.Controls.Add(Me.txtTel)
        Me.Controls.Add(Me.txtLIFNAM2)
        Me.Controls.Add(Me.txtLIFNAM3)
        Me.Controls.Add(Me.txtVWModus)
        Me.Controls.Add(Me.cbxKDINFO)
        Me.Controls.Add(Me.txtPreisliste)
        Me.Controls.Add(Me.txtValuta)
        Me.Controls.Add(Me.txtRabatt)
        Me.Controls.Add(Me.cbxKundengruppe)
        Me.Controls.Add(Me.lblUID)
        Me.Controls.Add(Me.btnAbbrechen)
        Me.Controls.Add(Me.lblKDN)
        Me.Controls.Add(Me.lblLieferanschrift)
        Me.Controls.Add(Me.lblMailWeb)
        Me.Controls.Add(Me.lblAnsprechpartner)
        Me.Controls.Add(Me.lblKundengruppe)
        Me.Controls.Add(Me.lblBemerkung)
        Me.Controls.Add(Me.lblRCHStrasse)
        Me.Controls.Add(Me.lblRCHPLZ_ORT)
        Me.Controls.Add(Me.lblRCHName)
        Me.Controls.Add(Me.lblPFPLZ)
        Me.Controls.Add(Me.lblTrennzeichen2)
        Me.Controls.Add(Me.lblFax)
        Me.Controls.Add(Me.lblVWTelefon)
        Me.Controls.Add(Me.lblTrennzeichen1)
        Me.Controls.Add(Me.lblValuta)
        Me.Controls.Add(Me.lblRabatt)
        Me.Controls.Add(Me.lblPreisliste)
        Me.Controls.Add(Me.cbxAnrede)
        Me.Controls.Add(Me.lblVBN)
        Me.Controls.Add(Me.lblURL)
        Me.Controls.Add(Me.lblMGL)
        Me.Controls.Add(Me.lblRechnungsanschrift)
        Me.Controls.Add(Me.pbxLogo)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "frmKundendatenblatt"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kundendatenblatt"
        CType(Me.pbxLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cbxLIFLand As System.Windows.Forms.ComboBox
    Friend WithEvents cbxRCHLand As System.Windows.Forms.ComboBox
    Friend WithEvents cbxDrucken As System.Windows.Forms.CheckBox
    Friend WithEvents btnSpeichern As System.Windows.Forms.Button
    Friend WithEvents txtLIFPLZ As System.Windows.Forms.TextBox
    Friend WithEvents txtLIFOrt As System.Windows.Forms.TextBox
    Friend WithEvents txtBEMTXT4 As System.Windows.Forms.TextBox
    Friend WithEvents txtBEMTXT5 As System.Windows.Forms.TextBox
    Friend WithEvents txtLIFNAM As System.Windows.Forms.TextBox
    Friend WithEvents txtUID As System.Windows.Forms.TextBox
    Friend WithEvents txtBEMTXT1 As System.Windows.Forms.TextBox
    Friend WithEvents txtRCHNAM2 As System.Windows.Forms.TextBox
    Friend WithEvents txtVBNMGL As System.Windows.Forms.TextBox
    Friend WithEvents txtURL As System.Windows.Forms.TextBox
    Friend WithEvents txtLIFStrasse As System.Windows.Forms.TextBox
    Friend WithEvents txtKDN As System.Windows.Forms.TextBox
    Friend WithEvents txtEMAIL As System.Windows.Forms.TextBox
    Friend WithEvents txtAnspr As System.Windows.Forms.TextBox
    Friend WithEvents txtVBN As System.Windows.Forms.TextBox
    Friend WithEvents txtRCHNAM As System.Windows.Forms.TextBox
    Friend WithEvents txtRCHStrasse As System.Windows.Forms.TextBox
    Friend WithEvents txtRCHPLZ As System.Windows.Forms.TextBox
    Friend WithEvents txtRCHOrt As System.Windows.Forms.TextBox
    Friend WithEvents txtRCHNAM3 As System.Windows.Forms.TextBox
    Friend WithEvents txtPFPLZ As System.Windows.Forms.TextBox
    Friend WithEvents txtPF As System.Windows.Forms.TextBox
    Friend WithEvents txtBEMTXT2 As System.Windows.Forms.TextBox
    Friend WithEvents txtBEMTXT3 As System.Windows.Forms.TextBox
    Friend WithEvents txtFax As System.Windows.Forms.TextBox
    Friend WithEvents txtTelVW As System.Windows.Forms.TextBox
    Friend WithEvents txtTel As System.Windows.Forms.TextBox
    Friend WithEvents txtLIFNAM2 As System.Windows.Forms.TextBox
    Friend WithEvents txtLIFNAM3 As System.Windows.Forms.TextBox
    Friend WithEvents pbxLogo As System.Windows.Forms.PictureBox
    Friend WithEvents txtVWModus As System.Windows.Forms.Label
    Friend WithEvents cbxKDINFO As System.Windows.Forms.CheckBox
    Friend WithEvents txtPreisliste As System.Windows.Forms.Label
    Friend WithEvents txtValuta As System.Windows.Forms.Label
    Friend WithEvents txtRabatt As System.Windows.Forms.Label
    Friend WithEvents cbxKundengruppe As System.Windows.Forms.ComboBox
    Friend WithEvents lblUID As System.Windows.Forms.Label
    Friend WithEvents btnAbbrechen As System.Windows.Forms.Button
    Friend WithEvents lblKDN As System.Windows.Forms.Label
    Friend WithEvents lblLieferanschrift As System.Windows.Forms.Label
    Friend WithEvents lblMailWeb As System.Windows.Forms.Label
    Friend WithEvents lblAnsprechpartner As System.Windows.Forms.Label
    Friend WithEvents lblKundengruppe As System.Windows.Forms.Label
    Friend WithEvents lblBemerkung As System.Windows.Forms.Label
    Friend WithEvents lblRCHStrasse As System.Windows.Forms.Label
    Friend WithEvents lblRCHPLZ_ORT As System.Windows.Forms.Label
    Friend WithEvents lblRCHName As System.Windows.Forms.Label
    Friend WithEvents lblPFPLZ As System.Windows.Forms.Label
    Friend WithEvents lblTrennzeichen2 As System.Windows.Forms.Label
    Friend WithEvents lblFax As System.Windows.Forms.Label
    Friend WithEvents lblVWTelefon As System.Windows.Forms.Label
    Friend WithEvents lblTrennzeichen1 As System.Windows.Forms.Label
    Friend WithEvents lblValuta As System.Windows.Forms.Label
    Friend WithEvents lblRabatt As System.Windows.Forms.Label
    Friend WithEvents lblPreisliste As System.Windows.Forms.Label
    Friend WithEvents cbxAnrede As System.Windows.Forms.ComboBox
    Friend WithEvents lblVBN As System.Windows.Forms.Label
    Friend WithEvents lblURL As System.Windows.Forms.Label
    Friend WithEvents lblMGL As System.Windows.Forms.Label
    Friend WithEvents lblRechnungsanschrift As System.Windows.Forms.Label
    Friend WithEvents dsBestellung As AIS.dsBestellung
End Class
End Namespace

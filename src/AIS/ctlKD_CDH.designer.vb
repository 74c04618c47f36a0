Namespace AIS
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctlKD_CDH
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides Dispose to clean up the component list.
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
        Me.txtKGS = New System.Windows.Forms.TextBox
        Me.txtVT3 = New System.Windows.Forms.TextBox
        Me.txtMulti2 = New System.Windows.Forms.TextBox
        Me.txtMulti1 = New System.Windows.Forms.TextBox
        Me.txtKooperation = New System.Windows.Forms.TextBox
        Me.txtBranche = New System.Windows.Forms.TextBox
        Me.txtEroeffnung = New System.Windows.Forms.TextBox
        Me.txtGebiet = New System.Windows.Forms.TextBox
        Me.txtKDGruppe = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.txtKDStatus = New System.Windows.Forms.TextBox
        Me.txtKDArt = New System.Windows.Forms.TextBox
        Me.txtBem2 = New System.Windows.Forms.TextBox
        Me.txtBem1 = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.txtBemerkung = New System.Windows.Forms.RichTextBox
        Me.txtKDNR = New System.Windows.Forms.TextBox
        Me.txtVT2 = New System.Windows.Forms.TextBox
        Me.txtMatchcode = New System.Windows.Forms.TextBox
        Me.gbxZuordnungen = New System.Windows.Forms.GroupBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.txtVT1 = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.txtAbnehmergruppe = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtLetztesTelefonat = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.txtLetzterAuftrag = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.txtLetzterBesuch = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.txtLetzteAenderung = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.gpxAdresse = New System.Windows.Forms.GroupBox
        Me.txtPFOrt = New System.Windows.Forms.TextBox
        Me.txtPFPLZ = New System.Windows.Forms.TextBox
        Me.txtPostfach = New System.Windows.Forms.TextBox
        Me.txtLand = New System.Windows.Forms.TextBox
        Me.txtOrt = New System.Windows.Forms.TextBox
        Me.txtPLZ = New System.Windows.Forms.TextBox
        Me.txtStrasse = New System.Windows.Forms.TextBox
        Me.txtName3 = New System.Windows.Forms.TextBox
        Me.txtName2 = New System.Windows.Forms.TextBox
        Me.txtName1 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.btnSpeichern = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtMail = New System.Windows.Forms.TextBox
        Me.txtwww = New System.Windows.Forms.TextBox
        Me.txtTelex = New System.Windows.Forms.TextBox
        Me.txtMobiltel = New System.Windows.Forms.TextBox
        Me.txtFax = New System.Windows.Forms.TextBox
        Me.txtKW = New System.Windows.Forms.TextBox
        Me.txtTel2 = New System.Windows.Forms.TextBox
        Me.txtTel1 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.gbxText = New System.Windows.Forms.GroupBox
        Me.btnListe = New System.Windows.Forms.Button
        Me.gpxAnsprechpartner = New System.Windows.Forms.GroupBox
        Me.rtbAnsprechpartner = New System.Windows.Forms.RichTextBox
        Me.gbxZuordnungen.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.gpxAdresse.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.gbxText.SuspendLayout()
        Me.gpxAnsprechpartner.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtKGS
        '
        Me.txtKGS.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKGS.Location = New System.Drawing.Point(36, 143)
        Me.txtKGS.Name = "txtKGS"
        Me.txtKGS.Size = New System.Drawing.Size(88, 26)
        Me.txtKGS.TabIndex = 30
        '
        'txtVT3
        '
        Me.txtVT3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVT3.Location = New System.Drawing.Point(36, 90)
        Me.txtVT3.Name = "txtVT3"
        Me.txtVT3.Size = New System.Drawing.Size(48, 26)
        Me.txtVT3.TabIndex = 20
        '
        'txtMulti2
        '
        Me.txtMulti2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMulti2.Location = New System.Drawing.Point(311, 90)
        Me.txtMulti2.Name = "txtMulti2"
        Me.txtMulti2.Size = New System.Drawing.Size(104, 26)
        Me.txtMulti2.TabIndex = 29
        '
        'txtMulti1
        '
        Me.txtMulti1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMulti1.Location = New System.Drawing.Point(183, 90)
        Me.txtMulti1.Name = "txtMulti1"
        Me.txtMulti1.Size = New System.Drawing.Size(106, 26)
        Me.txtMulti1.TabIndex = 24
        '
        'txtKooperation
        '
        Me.txtKooperation.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKooperation.Location = New System.Drawing.Point(311, 12)
        Me.txtKooperation.Name = "txtKooperation"
        Me.txtKooperation.Size = New System.Drawing.Size(80, 26)
        Me.txtKooperation.TabIndex = 26
        '
        'txtBranche
        '
        Me.txtBranche.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBranche.Location = New System.Drawing.Point(311, 38)
        Me.txtBranche.Name = "txtBranche"
        Me.txtBranche.Size = New System.Drawing.Size(80, 26)
        Me.txtBranche.TabIndex = 27
        '
        'txtEroeffnung
        '
        Me.txtEroeffnung.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEroeffnung.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEroeffnung.Location = New System.Drawing.Point(676, 1)
        Me.txtEroeffnung.Name = "txtEroeffnung"
        Me.txtEroeffnung.ReadOnly = True
        Me.txtEroeffnung.Size = New System.Drawing.Size(110, 26)
        Me.txtEroeffnung.TabIndex = 51
        '
        'txtGebiet
        '
        Me.txtGebiet.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGebiet.Location = New System.Drawing.Point(311, 64)
        Me.txtGebiet.Name = "txtGebiet"
        Me.txtGebiet.Size = New System.Drawing.Size(80, 26)
        Me.txtGebiet.TabIndex = 28
        '
        'txtKDGruppe
        '
        Me.txtKDGruppe.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKDGruppe.Location = New System.Drawing.Point(183, 64)
        Me.txtKDGruppe.Name = "txtKDGruppe"
        Me.txtKDGruppe.Size = New System.Drawing.Size(54, 26)
        Me.txtKDGruppe.TabIndex = 23
        '
        'Label23
        '
        Me.Label23.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label23.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(576, 4)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(99, 20)
        Me.Label23.TabIndex = 42
        Me.Label23.Text = "Eröffnung"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtKDStatus
        '
        Me.txtKDStatus.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKDStatus.Location = New System.Drawing.Point(183, 38)
        Me.txtKDStatus.Name = "txtKDStatus"
        Me.txtKDStatus.Size = New System.Drawing.Size(54, 26)
        Me.txtKDStatus.TabIndex = 22
        '
        'txtKDArt
        '
        Me.txtKDArt.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKDArt.Location = New System.Drawing.Point(183, 12)
        Me.txtKDArt.Name = "txtKDArt"
        Me.txtKDArt.Size = New System.Drawing.Size(54, 26)
        Me.txtKDArt.TabIndex = 21
        '
        'txtBem2
        '
        Me.txtBem2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtBem2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBem2.Location = New System.Drawing.Point(423, 490)
        Me.txtBem2.Name = "txtBem2"
        Me.txtBem2.Size = New System.Drawing.Size(594, 26)
        Me.txtBem2.TabIndex = 54
        '
        'txtBem1
        '
        Me.txtBem1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtBem1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBem1.Location = New System.Drawing.Point(423, 464)
        Me.txtBem1.Name = "txtBem1"
        Me.txtBem1.Size = New System.Drawing.Size(594, 26)
        Me.txtBem1.TabIndex = 53
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(4, 216)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(117, 20)
        Me.Label25.TabIndex = 1
        Me.Label25.Text = "Letzter Besuch"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtBemerkung
        '
        Me.txtBemerkung.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtBemerkung.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBemerkung.Location = New System.Drawing.Point(4, 15)
        Me.txtBemerkung.Name = "txtBemerkung"
        Me.txtBemerkung.ReadOnly = True
        Me.txtBemerkung.Size = New System.Drawing.Size(1013, 148)
        Me.txtBemerkung.TabIndex = 55
        Me.txtBemerkung.Text = ""
        '
        'txtKDNR
        '
        Me.txtKDNR.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKDNR.Location = New System.Drawing.Point(81, 1)
        Me.txtKDNR.Name = "txtKDNR"
        Me.txtKDNR.ReadOnly = True
        Me.txtKDNR.Size = New System.Drawing.Size(94, 26)
        Me.txtKDNR.TabIndex = 46
        '
        'txtVT2
        '
        Me.txtVT2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVT2.Location = New System.Drawing.Point(36, 64)
        Me.txtVT2.Name = "txtVT2"
        Me.txtVT2.Size = New System.Drawing.Size(48, 26)
        Me.txtVT2.TabIndex = 19
        '
        'txtMatchcode
        '
        Me.txtMatchcode.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMatchcode.Location = New System.Drawing.Point(361, 1)
        Me.txtMatchcode.Name = "txtMatchcode"
        Me.txtMatchcode.ReadOnly = True
        Me.txtMatchcode.Size = New System.Drawing.Size(158, 26)
        Me.txtMatchcode.TabIndex = 45
        '
        'gbxZuordnungen
        '
        Me.gbxZuordnungen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbxZuordnungen.Controls.Add(Me.txtKGS)
        Me.gbxZuordnungen.Controls.Add(Me.txtVT3)
        Me.gbxZuordnungen.Controls.Add(Me.txtMulti2)
        Me.gbxZuordnungen.Controls.Add(Me.txtMulti1)
        Me.gbxZuordnungen.Controls.Add(Me.txtKooperation)
        Me.gbxZuordnungen.Controls.Add(Me.txtBranche)
        Me.gbxZuordnungen.Controls.Add(Me.txtGebiet)
        Me.gbxZuordnungen.Controls.Add(Me.txtKDGruppe)
        Me.gbxZuordnungen.Controls.Add(Me.txtKDStatus)
        Me.gbxZuordnungen.Controls.Add(Me.txtKDArt)
        Me.gbxZuordnungen.Controls.Add(Me.txtVT2)
        Me.gbxZuordnungen.Controls.Add(Me.Label42)
        Me.gbxZuordnungen.Controls.Add(Me.txtVT1)
        Me.gbxZuordnungen.Controls.Add(Me.Label32)
        Me.gbxZuordnungen.Controls.Add(Me.Label31)
        Me.gbxZuordnungen.Controls.Add(Me.Label30)
        Me.gbxZuordnungen.Controls.Add(Me.Label38)
        Me.gbxZuordnungen.Controls.Add(Me.Label27)
        Me.gbxZuordnungen.Controls.Add(Me.Label41)
        Me.gbxZuordnungen.Controls.Add(Me.Label40)
        Me.gbxZuordnungen.Controls.Add(Me.Label37)
        Me.gbxZuordnungen.Controls.Add(Me.Label39)
        Me.gbxZuordnungen.Controls.Add(Me.txtAbnehmergruppe)
        Me.gbxZuordnungen.Controls.Add(Me.Label36)
        Me.gbxZuordnungen.Controls.Add(Me.Label33)
        Me.gbxZuordnungen.Controls.Add(Me.Label35)
        Me.gbxZuordnungen.Controls.Add(Me.Label34)
        Me.gbxZuordnungen.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbxZuordnungen.Location = New System.Drawing.Point(365, 22)
        Me.gbxZuordnungen.Name = "gbxZuordnungen"
        Me.gbxZuordnungen.Size = New System.Drawing.Size(421, 277)
        Me.gbxZuordnungen.TabIndex = 48
        Me.gbxZuordnungen.TabStop = False
        Me.gbxZuordnungen.Text = "Zuordnungen"
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(4, 146)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(34, 20)
        Me.Label42.TabIndex = 1
        Me.Label42.Text = "KGS"
        '
        'txtVT1
        '
        Me.txtVT1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVT1.Location = New System.Drawing.Point(36, 38)
        Me.txtVT1.Name = "txtVT1"
        Me.txtVT1.Size = New System.Drawing.Size(48, 26)
        Me.txtVT1.TabIndex = 18
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(4, 93)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(34, 20)
        Me.Label32.TabIndex = 1
        Me.Label32.Text = "V-3"
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(4, 67)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(34, 20)
        Me.Label31.TabIndex = 1
        Me.Label31.Text = "V-2"
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(4, 41)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(34, 20)
        Me.Label30.TabIndex = 1
        Me.Label30.Text = "V-1"
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(288, 93)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(22, 20)
        Me.Label38.TabIndex = 1
        Me.Label38.Text = "2"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(4, 15)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(80, 20)
        Me.Label27.TabIndex = 1
        Me.Label27.Text = "Vertreter"
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(238, 15)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(75, 20)
        Me.Label41.TabIndex = 1
        Me.Label41.Text = "Kooperat"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(238, 41)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(75, 20)
        Me.Label40.TabIndex = 1
        Me.Label40.Text = "Branche"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(91, 93)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(94, 20)
        Me.Label37.TabIndex = 1
        Me.Label37.Text = "Multi-Kz-1"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(238, 67)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(75, 20)
        Me.Label39.TabIndex = 1
        Me.Label39.Text = "Gebiet"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAbnehmergruppe
        '
        Me.txtAbnehmergruppe.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAbnehmergruppe.Location = New System.Drawing.Point(130, 116)
        Me.txtAbnehmergruppe.Name = "txtAbnehmergruppe"
        Me.txtAbnehmergruppe.Size = New System.Drawing.Size(285, 26)
        Me.txtAbnehmergruppe.TabIndex = 25
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(91, 67)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(94, 20)
        Me.Label36.TabIndex = 1
        Me.Label36.Text = "Kd Gruppe"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(4, 119)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(129, 20)
        Me.Label33.TabIndex = 1
        Me.Label33.Text = "Abnehmergruppe"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(105, 41)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(80, 20)
        Me.Label35.TabIndex = 1
        Me.Label35.Text = "Kd Status"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(105, 15)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(80, 20)
        Me.Label34.TabIndex = 1
        Me.Label34.Text = "Kundenart"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.txtLetztesTelefonat)
        Me.GroupBox2.Controls.Add(Me.Label43)
        Me.GroupBox2.Controls.Add(Me.txtLetzterAuftrag)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.txtLetzterBesuch)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(790, 22)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(231, 277)
        Me.GroupBox2.TabIndex = 47
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Kontakte"
        '
        'txtLetztesTelefonat
        '
        Me.txtLetztesTelefonat.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLetztesTelefonat.Location = New System.Drawing.Point(121, 38)
        Me.txtLetztesTelefonat.Name = "txtLetztesTelefonat"
        Me.txtLetztesTelefonat.ReadOnly = True
        Me.txtLetztesTelefonat.Size = New System.Drawing.Size(104, 26)
        Me.txtLetztesTelefonat.TabIndex = 23
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(4, 41)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(117, 20)
        Me.Label43.TabIndex = 1
        Me.Label43.Text = "L. Telefonat"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtLetzterAuftrag
        '
        Me.txtLetzterAuftrag.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLetzterAuftrag.Location = New System.Drawing.Point(121, 140)
        Me.txtLetzterAuftrag.Name = "txtLetzterAuftrag"
        Me.txtLetzterAuftrag.ReadOnly = True
        Me.txtLetzterAuftrag.Size = New System.Drawing.Size(104, 26)
        Me.txtLetzterAuftrag.TabIndex = 23
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(4, 143)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(117, 20)
        Me.Label22.TabIndex = 1
        Me.Label22.Text = "Letzter Auftrag"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtLetzterBesuch
        '
        Me.txtLetzterBesuch.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLetzterBesuch.Location = New System.Drawing.Point(121, 213)
        Me.txtLetzterBesuch.Name = "txtLetzterBesuch"
        Me.txtLetzterBesuch.ReadOnly = True
        Me.txtLetzterBesuch.Size = New System.Drawing.Size(104, 26)
        Me.txtLetzterBesuch.TabIndex = 24
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(365, 494)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(68, 20)
        Me.Label21.TabIndex = 41
        Me.Label21.Text = "Bem.-2"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(365, 468)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(68, 20)
        Me.Label13.TabIndex = 36
        Me.Label13.Text = "Bem.-1"
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(211, 4)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(151, 20)
        Me.Label26.TabIndex = 38
        Me.Label26.Text = "Kundenkurzname"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtLetzteAenderung
        '
        Me.txtLetzteAenderung.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtLetzteAenderung.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLetzteAenderung.Location = New System.Drawing.Point(912, 1)
        Me.txtLetzteAenderung.Name = "txtLetzteAenderung"
        Me.txtLetzteAenderung.ReadOnly = True
        Me.txtLetzteAenderung.Size = New System.Drawing.Size(107, 26)
        Me.txtLetzteAenderung.TabIndex = 50
        '
        'Label29
        '
        Me.Label29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label29.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(791, 4)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(129, 20)
        Me.Label29.TabIndex = 40
        Me.Label29.Text = "Letzte Änderung"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'gpxAdresse
        '
        Me.gpxAdresse.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpxAdresse.Controls.Add(Me.txtPFOrt)
        Me.gpxAdresse.Controls.Add(Me.txtPFPLZ)
        Me.gpxAdresse.Controls.Add(Me.txtPostfach)
        Me.gpxAdresse.Controls.Add(Me.txtLand)
        Me.gpxAdresse.Controls.Add(Me.txtOrt)
        Me.gpxAdresse.Controls.Add(Me.txtPLZ)
        Me.gpxAdresse.Controls.Add(Me.txtStrasse)
        Me.gpxAdresse.Controls.Add(Me.txtName3)
        Me.gpxAdresse.Controls.Add(Me.txtName2)
        Me.gpxAdresse.Controls.Add(Me.txtName1)
        Me.gpxAdresse.Controls.Add(Me.Label4)
        Me.gpxAdresse.Controls.Add(Me.Label10)
        Me.gpxAdresse.Controls.Add(Me.Label9)
        Me.gpxAdresse.Controls.Add(Me.Label8)
        Me.gpxAdresse.Controls.Add(Me.Label7)
        Me.gpxAdresse.Controls.Add(Me.Label6)
        Me.gpxAdresse.Controls.Add(Me.Label1)
        Me.gpxAdresse.Controls.Add(Me.Label5)
        Me.gpxAdresse.Controls.Add(Me.Label2)
        Me.gpxAdresse.Controls.Add(Me.Label3)
        Me.gpxAdresse.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpxAdresse.Location = New System.Drawing.Point(0, 22)
        Me.gpxAdresse.Name = "gpxAdresse"
        Me.gpxAdresse.Size = New System.Drawing.Size(361, 277)
        Me.gpxAdresse.TabIndex = 43
        Me.gpxAdresse.TabStop = False
        Me.gpxAdresse.Text = "Adresse"
        '
        'txtPFOrt
        '
        Me.txtPFOrt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPFOrt.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPFOrt.Location = New System.Drawing.Point(84, 246)
        Me.txtPFOrt.Name = "txtPFOrt"
        Me.txtPFOrt.ReadOnly = True
        Me.txtPFOrt.Size = New System.Drawing.Size(270, 26)
        Me.txtPFOrt.TabIndex = 9
        '
        'txtPFPLZ
        '
        Me.txtPFPLZ.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPFPLZ.Location = New System.Drawing.Point(84, 220)
        Me.txtPFPLZ.Name = "txtPFPLZ"
        Me.txtPFPLZ.ReadOnly = True
        Me.txtPFPLZ.Size = New System.Drawing.Size(95, 26)
        Me.txtPFPLZ.TabIndex = 8
        '
        'txtPostfach
        '
        Me.txtPostfach.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPostfach.Location = New System.Drawing.Point(84, 194)
        Me.txtPostfach.Name = "txtPostfach"
        Me.txtPostfach.ReadOnly = True
        Me.txtPostfach.Size = New System.Drawing.Size(95, 26)
        Me.txtPostfach.TabIndex = 7
        '
        'txtLand
        '
        Me.txtLand.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtLand.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLand.Location = New System.Drawing.Point(84, 168)
        Me.txtLand.Name = "txtLand"
        Me.txtLand.Size = New System.Drawing.Size(270, 26)
        Me.txtLand.TabIndex = 6
        '
        'txtOrt
        '
        Me.txtOrt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOrt.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOrt.Location = New System.Drawing.Point(84, 142)
        Me.txtOrt.Name = "txtOrt"
        Me.txtOrt.Size = New System.Drawing.Size(270, 26)
        Me.txtOrt.TabIndex = 5
        '
        'txtPLZ
        '
        Me.txtPLZ.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPLZ.Location = New System.Drawing.Point(84, 116)
        Me.txtPLZ.Name = "txtPLZ"
        Me.txtPLZ.Size = New System.Drawing.Size(95, 26)
        Me.txtPLZ.TabIndex = 4
        '
        'txtStrasse
        '
        Me.txtStrasse.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtStrasse.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStrasse.Location = New System.Drawing.Point(84, 90)
        Me.txtStrasse.MaxLength = 30
        Me.txtStrasse.Name = "txtStrasse"
        Me.txtStrasse.Size = New System.Drawing.Size(270, 26)
        Me.txtStrasse.TabIndex = 3
        '
        'txtName3
        '
        Me.txtName3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtName3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName3.Location = New System.Drawing.Point(84, 64)
        Me.txtName3.MaxLength = 30
        Me.txtName3.Name = "txtName3"
        Me.txtName3.Size = New System.Drawing.Size(270, 26)
        Me.txtName3.TabIndex = 2
        '
        'txtName2
        '
        Me.txtName2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtName2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName2.Location = New System.Drawing.Point(84, 38)
        Me.txtName2.MaxLength = 30
        Me.txtName2.Name = "txtName2"
        Me.txtName2.Size = New System.Drawing.Size(270, 26)
        Me.txtName2.TabIndex = 1
        '
        'txtName1
        '
        Me.txtName1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtName1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName1.Location = New System.Drawing.Point(84, 12)
        Me.txtName1.MaxLength = 30
        Me.txtName1.Name = "txtName1"
        Me.txtName1.Size = New System.Drawing.Size(270, 26)
        Me.txtName1.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(1, 93)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 20)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Strasse"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(1, 250)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(85, 20)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Postf.-Ort"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(1, 224)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(85, 20)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Postf.-PLZ"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(1, 198)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(85, 20)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Postfach"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(1, 171)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(85, 20)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Land"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(1, 146)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(85, 20)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Ort"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(1, 15)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 20)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Name-1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(1, 119)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 20)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "PLZ"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(1, 41)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 20)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Name-2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(1, 67)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 20)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Name-3"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btnSpeichern
        '
        Me.btnSpeichern.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSpeichern.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.btnSpeichern.Location = New System.Drawing.Point(141, 689)
        Me.btnSpeichern.Margin = New System.Windows.Forms.Padding(4)
        Me.btnSpeichern.Name = "btnSpeichern"
        Me.btnSpeichern.Size = New System.Drawing.Size(145, 30)
        Me.btnSpeichern.TabIndex = 1
        Me.btnSpeichern.Text = "Speichern in CDH"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtMail)
        Me.GroupBox1.Controls.Add(Me.txtwww)
        Me.GroupBox1.Controls.Add(Me.txtTelex)
        Me.GroupBox1.Controls.Add(Me.txtMobiltel)
        Me.GroupBox1.Controls.Add(Me.txtFax)
        Me.GroupBox1.Controls.Add(Me.txtKW)
        Me.GroupBox1.Controls.Add(Me.txtTel2)
        Me.GroupBox1.Controls.Add(Me.txtTel1)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(0, 297)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(363, 225)
        Me.GroupBox1.TabIndex = 44
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Kommunikation"
        '
        'txtMail
        '
        Me.txtMail.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMail.Location = New System.Drawing.Point(84, 194)
        Me.txtMail.Name = "txtMail"
        Me.txtMail.Size = New System.Drawing.Size(266, 26)
        Me.txtMail.TabIndex = 17
        '
        'txtwww
        '
        Me.txtwww.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtwww.Location = New System.Drawing.Point(84, 168)
        Me.txtwww.Name = "txtwww"
        Me.txtwww.Size = New System.Drawing.Size(266, 26)
        Me.txtwww.TabIndex = 16
        '
        'txtTelex
        '
        Me.txtTelex.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTelex.Location = New System.Drawing.Point(84, 142)
        Me.txtTelex.Name = "txtTelex"
        Me.txtTelex.ReadOnly = True
        Me.txtTelex.Size = New System.Drawing.Size(197, 26)
        Me.txtTelex.TabIndex = 15
        '
        'txtMobiltel
        '
        Me.txtMobiltel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMobiltel.Location = New System.Drawing.Point(84, 116)
        Me.txtMobiltel.Name = "txtMobiltel"
        Me.txtMobiltel.Size = New System.Drawing.Size(197, 26)
        Me.txtMobiltel.TabIndex = 14
        '
        'txtFax
        '
        Me.txtFax.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFax.Location = New System.Drawing.Point(84, 90)
        Me.txtFax.Name = "txtFax"
        Me.txtFax.Size = New System.Drawing.Size(197, 26)
        Me.txtFax.TabIndex = 13
        '
        'txtKW
        '
        Me.txtKW.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKW.Location = New System.Drawing.Point(84, 64)
        Me.txtKW.Name = "txtKW"
        Me.txtKW.Size = New System.Drawing.Size(95, 26)
        Me.txtKW.TabIndex = 12
        '
        'txtTel2
        '
        Me.txtTel2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTel2.Location = New System.Drawing.Point(84, 38)
        Me.txtTel2.MaxLength = 20
        Me.txtTel2.Name = "txtTel2"
        Me.txtTel2.Size = New System.Drawing.Size(197, 26)
        Me.txtTel2.TabIndex = 11
        '
        'txtTel1
        '
        Me.txtTel1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTel1.Location = New System.Drawing.Point(84, 12)
        Me.txtTel1.MaxLength = 20
        Me.txtTel1.Name = "txtTel1"
        Me.txtTel1.Size = New System.Drawing.Size(197, 26)
        Me.txtTel1.TabIndex = 10
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(1, 93)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(85, 20)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Fax"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(1, 197)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(85, 20)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "E-Mail"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(1, 171)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(85, 20)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "www."
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(1, 145)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(85, 20)
        Me.Label16.TabIndex = 1
        Me.Label16.Text = "Telex"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(1, 15)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(85, 20)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "Telefon-1"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(1, 119)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(85, 20)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = " Mobiltelef."
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(1, 41)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(85, 20)
        Me.Label19.TabIndex = 1
        Me.Label19.Text = "Telefon-2"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(1, 67)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(85, 20)
        Me.Label20.TabIndex = 1
        Me.Label20.Text = "Kurzwahl"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(-3, 4)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(85, 20)
        Me.Label24.TabIndex = 37
        Me.Label24.Text = "Kunden-Nr"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'gbxText
        '
        Me.gbxText.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbxText.Controls.Add(Me.txtBemerkung)
        Me.gbxText.Location = New System.Drawing.Point(1, 521)
        Me.gbxText.Name = "gbxText"
        Me.gbxText.Size = New System.Drawing.Size(1019, 165)
        Me.gbxText.TabIndex = 56
        Me.gbxText.TabStop = False
        Me.gbxText.Text = "Text"
        '
        'btnListe
        '
        Me.btnListe.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnListe.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.btnListe.Location = New System.Drawing.Point(19, 689)
        Me.btnListe.Name = "btnListe"
        Me.btnListe.Size = New System.Drawing.Size(115, 30)
        Me.btnListe.TabIndex = 57
        Me.btnListe.Text = "CDH Liste"
        Me.btnListe.UseVisualStyleBackColor = True
        '
        'gpxAnsprechpartner
        '
        Me.gpxAnsprechpartner.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpxAnsprechpartner.Controls.Add(Me.rtbAnsprechpartner)
        Me.gpxAnsprechpartner.Location = New System.Drawing.Point(365, 297)
        Me.gpxAnsprechpartner.Name = "gpxAnsprechpartner"
        Me.gpxAnsprechpartner.Size = New System.Drawing.Size(656, 161)
        Me.gpxAnsprechpartner.TabIndex = 58
        Me.gpxAnsprechpartner.TabStop = False
        Me.gpxAnsprechpartner.Text = "Ansprechpartner"
        '
        'rtbAnsprechpartner
        '
        Me.rtbAnsprechpartner.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rtbAnsprechpartner.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbAnsprechpartner.Location = New System.Drawing.Point(3, 14)
        Me.rtbAnsprechpartner.Name = "rtbAnsprechpartner"
        Me.rtbAnsprechpartner.ReadOnly = True
        Me.rtbAnsprechpartner.Size = New System.Drawing.Size(652, 145)
        Me.rtbAnsprechpartner.TabIndex = 56
        Me.rtbAnsprechpartner.Text = ""
        '
        'ctlKD_CDH
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.gbxZuordnungen)
        Me.Controls.Add(Me.gpxAnsprechpartner)
        Me.Controls.Add(Me.btnListe)
        Me.Controls.Add(Me.gbxText)
        Me.Controls.Add(Me.btnSpeichern)
        Me.Controls.Add(Me.txtEroeffnung)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.txtBem2)
        Me.Controls.Add(Me.txtBem1)
        Me.Controls.Add(Me.txtKDNR)
        Me.Controls.Add(Me.txtMatchcode)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.txtLetzteAenderung)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.gpxAdresse)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label24)
        Me.Name = "ctlKD_CDH"
        Me.Size = New System.Drawing.Size(1024, 723)
        Me.gbxZuordnungen.ResumeLayout(False)
        Me.gbxZuordnungen.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.gpxAdresse.ResumeLayout(False)
        Me.gpxAdresse.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.gbxText.ResumeLayout(False)
        Me.gpxAnsprechpartner.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtKGS As System.Windows.Forms.TextBox
    Friend WithEvents txtVT3 As System.Windows.Forms.TextBox
    Friend WithEvents txtMulti2 As System.Windows.Forms.TextBox
    Friend WithEvents txtMulti1 As System.Windows.Forms.TextBox
    Friend WithEvents txtKooperation As System.Windows.Forms.TextBox
    Friend WithEvents txtBranche As System.Windows.Forms.TextBox
    Friend WithEvents txtEroeffnung As System.Windows.Forms.TextBox
    Friend WithEvents txtGebiet As System.Windows.Forms.TextBox
    Friend WithEvents txtKDGruppe As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtKDStatus As System.Windows.Forms.TextBox
    Friend WithEvents txtKDArt As System.Windows.Forms.TextBox
    Friend WithEvents txtBem2 As System.Windows.Forms.TextBox
    Friend WithEvents txtBem1 As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtBemerkung As System.Windows.Forms.RichTextBox
    Friend WithEvents txtKDNR As System.Windows.Forms.TextBox
    Friend WithEvents txtVT2 As System.Windows.Forms.TextBox
    Friend WithEvents txtMatchcode As System.Windows.Forms.TextBox
    Friend WithEvents gbxZuordnungen As System.Windows.Forms.GroupBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents txtVT1 As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents txtAbnehmergruppe As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtLetztesTelefonat As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents txtLetzterAuftrag As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtLetzterBesuch As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtLetzteAenderung As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents gpxAdresse As System.Windows.Forms.GroupBox
    Friend WithEvents txtPFOrt As System.Windows.Forms.TextBox
    Friend WithEvents txtPFPLZ As System.Windows.Forms.TextBox
    Friend WithEvents txtPostfach As System.Windows.Forms.TextBox
    Friend WithEvents txtLand As System.Windows.Forms.TextBox
    Friend WithEvents txtOrt As System.Windows.Forms.TextBox
    Friend WithEvents txtPLZ As System.Windows.Forms.TextBox
    Friend WithEvents txtStrasse As System.Windows.Forms.TextBox
    Friend WithEvents txtName3 As System.Windows.Forms.TextBox
    Friend WithEvents txtName2 As System.Windows.Forms.TextBox
    Friend WithEvents txtName1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnSpeichern As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtMail As System.Windows.Forms.TextBox
    Friend WithEvents txtwww As System.Windows.Forms.TextBox
    Friend WithEvents txtTelex As System.Windows.Forms.TextBox
    Friend WithEvents txtMobiltel As System.Windows.Forms.TextBox
    Friend WithEvents txtFax As System.Windows.Forms.TextBox
    Friend WithEvents txtKW As System.Windows.Forms.TextBox
    Friend WithEvents txtTel2 As System.Windows.Forms.TextBox
    Friend WithEvents txtTel1 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents gbxText As System.Windows.Forms.GroupBox
    Friend WithEvents btnListe As System.Windows.Forms.Button
    Friend WithEvents gpxAnsprechpartner As System.Windows.Forms.GroupBox
    Friend WithEvents rtbAnsprechpartner As System.Windows.Forms.RichTextBox

End Class
End Namespace

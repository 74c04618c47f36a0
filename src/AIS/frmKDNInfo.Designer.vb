Namespace AIS
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKDNInfo
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.lblAchtung = New System.Windows.Forms.Label()
        Me.wae1 = New System.Windows.Forms.TextBox()
        Me.stand = New System.Windows.Forms.TextBox()
        Me.mahn2eur = New System.Windows.Forms.TextBox()
        Me.mahndat = New System.Windows.Forms.TextBox()
        Me.mahn1eur = New System.Windows.Forms.TextBox()
        Me.offeneur = New System.Windows.Forms.TextBox()
        Me.mahn3eur = New System.Windows.Forms.TextBox()
        Me.wae2 = New System.Windows.Forms.TextBox()
        Me.wae3 = New System.Windows.Forms.TextBox()
        Me.wae4 = New System.Windows.Forms.TextBox()
        Me.AktWert = New System.Windows.Forms.TextBox()
        Me.wae = New System.Windows.Forms.TextBox()
        Me.lblEinheit = New System.Windows.Forms.TextBox()
        Me.AktMenge = New System.Windows.Forms.TextBox()
        Me.lblStand = New System.Windows.Forms.Label()
        Me.lblmahn3eur = New System.Windows.Forms.Label()
        Me.lblmahndat = New System.Windows.Forms.Label()
        Me.lbloffeneur = New System.Windows.Forms.Label()
        Me.lblmahn1eur = New System.Windows.Forms.Label()
        Me.lblmahn2eur = New System.Windows.Forms.Label()
        Me.lblVororder = New System.Windows.Forms.Label()
        Me.btnEnde = New System.Windows.Forms.Button()
        Me.lblAtkBestellung = New System.Windows.Forms.Label()
        Me.lblGuthaben = New System.Windows.Forms.Label()
        Me.GuthabenEUR = New System.Windows.Forms.TextBox()
        Me.wae5 = New System.Windows.Forms.TextBox()
        Me.dgKDNInfo = New DevExpress.XtraGrid.GridControl()
        Me.DsBestellung1 = New AIS.dsBestellung()
        Me.vwKDNInfo = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAPSAI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMABEZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAPSUM_PRV_VO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAPSUM_PRV_NO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAPSUM_MAIN_VO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAPSUM_MAIN_NO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAPSUM_SOPO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAPSUM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAKWAEKZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grpEinheit = New System.Windows.Forms.GroupBox()
        Me.radMNG = New System.Windows.Forms.RadioButton()
        Me.radWRT = New System.Windows.Forms.RadioButton()
        Me.C1SuperTooltip1 = New C1.Win.C1SuperTooltip.C1SuperTooltip(Me.components)
        CType(Me.dgKDNInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsBestellung1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vwKDNInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpEinheit.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblAchtung
        '
        Me.lblAchtung.AutoSize = True
        Me.lblAchtung.BackColor = System.Drawing.Color.Transparent
        Me.lblAchtung.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAchtung.ForeColor = System.Drawing.Color.Red
        Me.lblAchtung.Location = New System.Drawing.Point(12, 109)
        Me.lblAchtung.Name = "lblAchtung"
        Me.lblAchtung.Size = New System.Drawing.Size(101, 19)
        Me.lblAchtung.TabIndex = 75
        Me.lblAchtung.Text = "Liefersperre"
        Me.lblAchtung.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'wae1
        '
        Me.wae1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.wae1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.wae1.Location = New System.Drawing.Point(816, 36)
        Me.wae1.Name = "wae1"
        Me.wae1.ReadOnly = True
        Me.wae1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.wae1.Size = New System.Drawing.Size(35, 15)
        Me.wae1.TabIndex = 70
        '
        'stand
        '
        Me.stand.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.stand.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.stand.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stand.Location = New System.Drawing.Point(763, 17)
        Me.stand.Name = "stand"
        Me.stand.ReadOnly = True
        Me.stand.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.stand.Size = New System.Drawing.Size(88, 16)
        Me.stand.TabIndex = 67
        '
        'mahn2eur
        '
        Me.mahn2eur.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.mahn2eur.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.mahn2eur.ForeColor = System.Drawing.Color.Red
        Me.mahn2eur.Location = New System.Drawing.Point(703, 75)
        Me.mahn2eur.Name = "mahn2eur"
        Me.mahn2eur.ReadOnly = True
        Me.mahn2eur.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.mahn2eur.Size = New System.Drawing.Size(112, 15)
        Me.mahn2eur.TabIndex = 61
        '
        'mahndat
        '
        Me.mahndat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.mahndat.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.mahndat.Location = New System.Drawing.Point(763, 138)
        Me.mahndat.Name = "mahndat"
        Me.mahndat.ReadOnly = True
        Me.mahndat.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.mahndat.Size = New System.Drawing.Size(88, 15)
        Me.mahndat.TabIndex = 64
        '
        'mahn1eur
        '
        Me.mahn1eur.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.mahn1eur.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.mahn1eur.ForeColor = System.Drawing.Color.Red
        Me.mahn1eur.Location = New System.Drawing.Point(703, 56)
        Me.mahn1eur.Name = "mahn1eur"
        Me.mahn1eur.ReadOnly = True
        Me.mahn1eur.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.mahn1eur.Size = New System.Drawing.Size(112, 15)
        Me.mahn1eur.TabIndex = 60
        '
        'offeneur
        '
        Me.offeneur.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.offeneur.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.offeneur.Location = New System.Drawing.Point(703, 36)
        Me.offeneur.Name = "offeneur"
        Me.offeneur.ReadOnly = True
        Me.offeneur.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.offeneur.Size = New System.Drawing.Size(112, 15)
        Me.offeneur.TabIndex = 51
        '
        'mahn3eur
        '
        Me.mahn3eur.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.mahn3eur.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.mahn3eur.ForeColor = System.Drawing.Color.Red
        Me.mahn3eur.Location = New System.Drawing.Point(703, 94)
        Me.mahn3eur.Name = "mahn3eur"
        Me.mahn3eur.ReadOnly = True
        Me.mahn3eur.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.mahn3eur.Size = New System.Drawing.Size(112, 15)
        Me.mahn3eur.TabIndex = 62
        '
        'wae2
        '
        Me.wae2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.wae2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.wae2.ForeColor = System.Drawing.Color.Red
        Me.wae2.Location = New System.Drawing.Point(816, 56)
        Me.wae2.Name = "wae2"
        Me.wae2.ReadOnly = True
        Me.wae2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.wae2.Size = New System.Drawing.Size(35, 15)
        Me.wae2.TabIndex = 69
        '
        'wae3
        '
        Me.wae3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.wae3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.wae3.ForeColor = System.Drawing.Color.Red
        Me.wae3.Location = New System.Drawing.Point(816, 75)
        Me.wae3.Name = "wae3"
        Me.wae3.ReadOnly = True
        Me.wae3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.wae3.Size = New System.Drawing.Size(35, 15)
        Me.wae3.TabIndex = 68
        '
        'wae4
        '
        Me.wae4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.wae4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.wae4.ForeColor = System.Drawing.Color.Red
        Me.wae4.Location = New System.Drawing.Point(816, 94)
        Me.wae4.Name = "wae4"
        Me.wae4.ReadOnly = True
        Me.wae4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.wae4.Size = New System.Drawing.Size(35, 15)
        Me.wae4.TabIndex = 71
        '
        'AktWert
        '
        Me.AktWert.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AktWert.Location = New System.Drawing.Point(15, 68)
        Me.AktWert.Name = "AktWert"
        Me.AktWert.ReadOnly = True
        Me.AktWert.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.AktWert.Size = New System.Drawing.Size(98, 15)
        Me.AktWert.TabIndex = 58
        '
        'wae
        '
        Me.wae.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.wae.Location = New System.Drawing.Point(120, 68)
        Me.wae.Name = "wae"
        Me.wae.ReadOnly = True
        Me.wae.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.wae.Size = New System.Drawing.Size(42, 15)
        Me.wae.TabIndex = 73
        '
        'lblEinheit
        '
        Me.lblEinheit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblEinheit.Location = New System.Drawing.Point(120, 43)
        Me.lblEinheit.Name = "lblEinheit"
        Me.lblEinheit.ReadOnly = True
        Me.lblEinheit.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblEinheit.Size = New System.Drawing.Size(42, 15)
        Me.lblEinheit.TabIndex = 72
        '
        'AktMenge
        '
        Me.AktMenge.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AktMenge.Location = New System.Drawing.Point(15, 43)
        Me.AktMenge.Name = "AktMenge"
        Me.AktMenge.ReadOnly = True
        Me.AktMenge.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.AktMenge.Size = New System.Drawing.Size(98, 15)
        Me.AktMenge.TabIndex = 59
        '
        'lblStand
        '
        Me.lblStand.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblStand.BackColor = System.Drawing.Color.Transparent
        Me.lblStand.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStand.Location = New System.Drawing.Point(592, 17)
        Me.lblStand.Name = "lblStand"
        Me.lblStand.Size = New System.Drawing.Size(152, 19)
        Me.lblStand.TabIndex = 66
        Me.lblStand.Text = "Zahlungsinfo vom"
        Me.lblStand.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblmahn3eur
        '
        Me.lblmahn3eur.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblmahn3eur.BackColor = System.Drawing.Color.Transparent
        Me.lblmahn3eur.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmahn3eur.ForeColor = System.Drawing.Color.Red
        Me.lblmahn3eur.Location = New System.Drawing.Point(592, 94)
        Me.lblmahn3eur.Name = "lblmahn3eur"
        Me.lblmahn3eur.Size = New System.Drawing.Size(113, 14)
        Me.lblmahn3eur.TabIndex = 56
        Me.lblmahn3eur.Text = "Mahnstufe 3"
        Me.lblmahn3eur.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblmahndat
        '
        Me.lblmahndat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblmahndat.BackColor = System.Drawing.Color.Transparent
        Me.lblmahndat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblmahndat.Location = New System.Drawing.Point(592, 138)
        Me.lblmahndat.Name = "lblmahndat"
        Me.lblmahndat.Size = New System.Drawing.Size(160, 16)
        Me.lblmahndat.TabIndex = 57
        Me.lblmahndat.Text = "letzte Mahnung am"
        Me.lblmahndat.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbloffeneur
        '
        Me.lbloffeneur.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbloffeneur.BackColor = System.Drawing.Color.Transparent
        Me.lbloffeneur.Location = New System.Drawing.Point(592, 36)
        Me.lbloffeneur.Name = "lbloffeneur"
        Me.lbloffeneur.Size = New System.Drawing.Size(105, 15)
        Me.lbloffeneur.TabIndex = 53
        Me.lbloffeneur.Text = "Offene Posten"
        Me.lbloffeneur.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblmahn1eur
        '
        Me.lblmahn1eur.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblmahn1eur.BackColor = System.Drawing.Color.Transparent
        Me.lblmahn1eur.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmahn1eur.ForeColor = System.Drawing.Color.Red
        Me.lblmahn1eur.Location = New System.Drawing.Point(592, 56)
        Me.lblmahn1eur.Name = "lblmahn1eur"
        Me.lblmahn1eur.Size = New System.Drawing.Size(113, 14)
        Me.lblmahn1eur.TabIndex = 52
        Me.lblmahn1eur.Text = "Mahnstufe 1"
        Me.lblmahn1eur.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblmahn2eur
        '
        Me.lblmahn2eur.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblmahn2eur.BackColor = System.Drawing.Color.Transparent
        Me.lblmahn2eur.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmahn2eur.ForeColor = System.Drawing.Color.Red
        Me.lblmahn2eur.Location = New System.Drawing.Point(592, 75)
        Me.lblmahn2eur.Name = "lblmahn2eur"
        Me.lblmahn2eur.Size = New System.Drawing.Size(113, 15)
        Me.lblmahn2eur.TabIndex = 54
        Me.lblmahn2eur.Text = "Mahnstufe 2"
        Me.lblmahn2eur.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblVororder
        '
        Me.lblVororder.BackColor = System.Drawing.Color.Transparent
        Me.lblVororder.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVororder.Location = New System.Drawing.Point(8, 134)
        Me.lblVororder.Name = "lblVororder"
        Me.lblVororder.Size = New System.Drawing.Size(273, 29)
        Me.lblVororder.TabIndex = 50
        Me.lblVororder.Text = "Bestellungen"
        '
        'btnEnde
        '
        Me.btnEnde.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEnde.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnEnde.Location = New System.Drawing.Point(730, 459)
        Me.btnEnde.Name = "btnEnde"
        Me.btnEnde.Size = New System.Drawing.Size(126, 32)
        Me.btnEnde.TabIndex = 48
        Me.btnEnde.Text = "Zurück"
        '
        'lblAtkBestellung
        '
        Me.lblAtkBestellung.BackColor = System.Drawing.Color.Transparent
        Me.lblAtkBestellung.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAtkBestellung.Location = New System.Drawing.Point(15, 17)
        Me.lblAtkBestellung.Name = "lblAtkBestellung"
        Me.lblAtkBestellung.Size = New System.Drawing.Size(161, 15)
        Me.lblAtkBestellung.TabIndex = 65
        Me.lblAtkBestellung.Text = "Aktuelle Bestellung"
        Me.lblAtkBestellung.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblGuthaben
        '
        Me.lblGuthaben.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblGuthaben.BackColor = System.Drawing.Color.Transparent
        Me.lblGuthaben.ForeColor = System.Drawing.Color.Black
        Me.lblGuthaben.Location = New System.Drawing.Point(592, 114)
        Me.lblGuthaben.Name = "lblGuthaben"
        Me.lblGuthaben.Size = New System.Drawing.Size(105, 15)
        Me.lblGuthaben.TabIndex = 55
        Me.lblGuthaben.Text = "Guthaben      :"
        Me.lblGuthaben.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GuthabenEUR
        '
        Me.GuthabenEUR.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GuthabenEUR.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GuthabenEUR.ForeColor = System.Drawing.Color.Red
        Me.GuthabenEUR.Location = New System.Drawing.Point(703, 114)
        Me.GuthabenEUR.Name = "GuthabenEUR"
        Me.GuthabenEUR.ReadOnly = True
        Me.GuthabenEUR.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GuthabenEUR.Size = New System.Drawing.Size(112, 15)
        Me.GuthabenEUR.TabIndex = 63
        '
        'wae5
        '
        Me.wae5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.wae5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.wae5.ForeColor = System.Drawing.Color.Red
        Me.wae5.Location = New System.Drawing.Point(816, 114)
        Me.wae5.Name = "wae5"
        Me.wae5.ReadOnly = True
        Me.wae5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.wae5.Size = New System.Drawing.Size(35, 15)
        Me.wae5.TabIndex = 74
        '
        'dgKDNInfo
        '
        Me.dgKDNInfo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgKDNInfo.DataMember = "KDNInfo"
        Me.dgKDNInfo.DataSource = Me.DsBestellung1
        Me.dgKDNInfo.Location = New System.Drawing.Point(5, 159)
        Me.dgKDNInfo.MainView = Me.vwKDNInfo
        Me.dgKDNInfo.Name = "dgKDNInfo"
        Me.dgKDNInfo.Size = New System.Drawing.Size(863, 294)
        Me.dgKDNInfo.TabIndex = 76
        Me.dgKDNInfo.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.vwKDNInfo})
        '
        'DsBestellung1
        '
        Me.DsBestellung1.DataSetName = "dsBestellung"
        Me.DsBestellung1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'vwKDNInfo
        '
        Me.vwKDNInfo.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAPSAI, Me.colMABEZ, Me.colAPSUM_PRV_VO, Me.colAPSUM_PRV_NO, Me.colAPSUM_MAIN_VO, Me.colAPSUM_MAIN_NO, Me.colAPSUM_SOPO, Me.colAPSUM, Me.colAKWAEKZ})
        Me.vwKDNInfo.GridControl = Me.dgKDNInfo
        Me.vwKDNInfo.Name = "vwKDNInfo"
        Me.vwKDNInfo.OptionsBehavior.Editable = False
        Me.vwKDNInfo.OptionsCustomization.AllowRowSizing = True
        Me.vwKDNInfo.OptionsCustomization.AllowSort = False
        Me.vwKDNInfo.OptionsSelection.MultiSelect = True
        Me.vwKDNInfo.OptionsView.ShowGroupPanel = False
        Me.vwKDNInfo.OptionsView.ShowIndicator = False
        '
        'colAPSAI
        '
        Me.colAPSAI.AppearanceCell.Options.UseTextOptions = True
        Me.colAPSAI.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAPSAI.AppearanceHeader.Options.UseTextOptions = True
        Me.colAPSAI.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAPSAI.Caption = "Saison"
        Me.colAPSAI.DisplayFormat.FormatString = "###"
        Me.colAPSAI.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colAPSAI.FieldName = "APSAI"
        Me.colAPSAI.Name = "colAPSAI"
        Me.colAPSAI.Visible = True
        Me.colAPSAI.VisibleIndex = 1
        Me.colAPSAI.Width = 57
        '
        'colMABEZ
        '
        Me.colMABEZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colMABEZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMABEZ.Caption = "Marke"
        Me.colMABEZ.FieldName = "MABEZ"
        Me.colMABEZ.Name = "colMABEZ"
        Me.colMABEZ.Visible = True
        Me.colMABEZ.VisibleIndex = 0
        Me.colMABEZ.Width = 100
        '
        'colAPSUM_PRV_VO
        '
        Me.colAPSUM_PRV_VO.AppearanceHeader.Options.UseTextOptions = True
        Me.colAPSUM_PRV_VO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAPSUM_PRV_VO.Caption = "PRV Vororder"
        Me.colAPSUM_PRV_VO.DisplayFormat.FormatString = "##,###,###"
        Me.colAPSUM_PRV_VO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colAPSUM_PRV_VO.FieldName = "APSUM_PRV_VO"
        Me.colAPSUM_PRV_VO.Name = "colAPSUM_PRV_VO"
        Me.colAPSUM_PRV_VO.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "APSUM_PRV_VO", "{0:n0}")})
        Me.colAPSUM_PRV_VO.Visible = True
        Me.colAPSUM_PRV_VO.VisibleIndex = 2
        Me.colAPSUM_PRV_VO.Width = 103
        '
        'colAPSUM_PRV_NO
        '
        Me.colAPSUM_PRV_NO.AppearanceHeader.Options.UseTextOptions = True
        Me.colAPSUM_PRV_NO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAPSUM_PRV_NO.Caption = "PRV Nachorder"
        Me.colAPSUM_PRV_NO.DisplayFormat.FormatString = "##,###,###"
        Me.colAPSUM_PRV_NO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colAPSUM_PRV_NO.FieldName = "APSUM_PRV_NO"
        Me.colAPSUM_PRV_NO.Name = "colAPSUM_PRV_NO"
        Me.colAPSUM_PRV_NO.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "APSUM_PRV_NO", "{0:n0}")})
        Me.colAPSUM_PRV_NO.Visible = True
        Me.colAPSUM_PRV_NO.VisibleIndex = 3
        Me.colAPSUM_PRV_NO.Width = 113
        '
        'colAPSUM_MAIN_VO
        '
        Me.colAPSUM_MAIN_VO.AppearanceHeader.Options.UseTextOptions = True
        Me.colAPSUM_MAIN_VO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAPSUM_MAIN_VO.Caption = "MAIN Vororder"
        Me.colAPSUM_MAIN_VO.DisplayFormat.FormatString = "##,###,###"
        Me.colAPSUM_MAIN_VO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colAPSUM_MAIN_VO.FieldName = "APSUM_MAIN_VO"
        Me.colAPSUM_MAIN_VO.Name = "colAPSUM_MAIN_VO"
        Me.colAPSUM_MAIN_VO.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "APSUM_MAIN_VO", "{0:n0}")})
        Me.colAPSUM_MAIN_VO.Visible = True
        Me.colAPSUM_MAIN_VO.VisibleIndex = 4
        Me.colAPSUM_MAIN_VO.Width = 114
        '
        'colAPSUM_MAIN_NO
        '
        Me.colAPSUM_MAIN_NO.AppearanceHeader.Options.UseTextOptions = True
        Me.colAPSUM_MAIN_NO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAPSUM_MAIN_NO.Caption = "MAIN Nachorder"
        Me.colAPSUM_MAIN_NO.DisplayFormat.FormatString = "##,###,###"
        Me.colAPSUM_MAIN_NO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colAPSUM_MAIN_NO.FieldName = "APSUM_MAIN_NO"
        Me.colAPSUM_MAIN_NO.Name = "colAPSUM_MAIN_NO"
        Me.colAPSUM_MAIN_NO.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "APSUM_MAIN_NO", "{0:n0}")})
        Me.colAPSUM_MAIN_NO.Visible = True
        Me.colAPSUM_MAIN_NO.VisibleIndex = 5
        Me.colAPSUM_MAIN_NO.Width = 124
        '
        'colAPSUM_SOPO
        '
        Me.colAPSUM_SOPO.AppearanceHeader.Options.UseTextOptions = True
        Me.colAPSUM_SOPO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAPSUM_SOPO.Caption = "SOPO"
        Me.colAPSUM_SOPO.DisplayFormat.FormatString = "##,###,###"
        Me.colAPSUM_SOPO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colAPSUM_SOPO.FieldName = "APSUM_SOPO"
        Me.colAPSUM_SOPO.Name = "colAPSUM_SOPO"
        Me.colAPSUM_SOPO.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "APSUM_SOPO", "{0:n0}")})
        Me.colAPSUM_SOPO.Visible = True
        Me.colAPSUM_SOPO.VisibleIndex = 6
        Me.colAPSUM_SOPO.Width = 80
        '
        'colAPSUM
        '
        Me.colAPSUM.AppearanceHeader.Options.UseTextOptions = True
        Me.colAPSUM.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAPSUM.Caption = "∑ Wert"
        Me.colAPSUM.DisplayFormat.FormatString = "##,###,###"
        Me.colAPSUM.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colAPSUM.FieldName = "APSUM"
        Me.colAPSUM.Name = "colAPSUM"
        Me.colAPSUM.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "APSUM", "{0:n0}")})
        Me.colAPSUM.Visible = True
        Me.colAPSUM.VisibleIndex = 7
        Me.colAPSUM.Width = 101
        '
        'colAKWAEKZ
        '
        Me.colAKWAEKZ.AppearanceCell.Options.UseTextOptions = True
        Me.colAKWAEKZ.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAKWAEKZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colAKWAEKZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAKWAEKZ.Caption = "Wae"
        Me.colAKWAEKZ.FieldName = "AKWAEKZ"
        Me.colAKWAEKZ.Name = "colAKWAEKZ"
        Me.colAKWAEKZ.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Min, "AKWAEKZ", "{0}   ")})
        Me.colAKWAEKZ.Visible = True
        Me.colAKWAEKZ.VisibleIndex = 8
        Me.colAKWAEKZ.Width = 67
        '
        'grpEinheit
        '
        Me.grpEinheit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grpEinheit.BackColor = System.Drawing.Color.White
        Me.grpEinheit.Controls.Add(Me.radMNG)
        Me.grpEinheit.Controls.Add(Me.radWRT)
        Me.grpEinheit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpEinheit.Location = New System.Drawing.Point(5, 465)
        Me.grpEinheit.Name = "grpEinheit"
        Me.grpEinheit.Size = New System.Drawing.Size(143, 26)
        Me.grpEinheit.TabIndex = 77
        Me.grpEinheit.TabStop = False
        '
        'radMNG
        '
        Me.radMNG.AutoSize = True
        Me.radMNG.BackColor = System.Drawing.Color.Transparent
        Me.radMNG.Location = New System.Drawing.Point(85, 6)
        Me.radMNG.Name = "radMNG"
        Me.radMNG.Size = New System.Drawing.Size(55, 19)
        Me.radMNG.TabIndex = 4
        Me.radMNG.Text = "Stück"
        Me.radMNG.UseVisualStyleBackColor = False
        '
        'radWRT
        '
        Me.radWRT.AutoSize = True
        Me.radWRT.BackColor = System.Drawing.Color.Transparent
        Me.radWRT.Checked = True
        Me.radWRT.Location = New System.Drawing.Point(5, 6)
        Me.radWRT.Name = "radWRT"
        Me.radWRT.Size = New System.Drawing.Size(75, 19)
        Me.radWRT.TabIndex = 3
        Me.radWRT.TabStop = True
        Me.radWRT.Text = "Währung"
        Me.radWRT.UseVisualStyleBackColor = False
        '
        'C1SuperTooltip1
        '
        Me.C1SuperTooltip1.AutoPopDelay = 50000
        Me.C1SuperTooltip1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1SuperTooltip1.RightToLeft = System.Windows.Forms.RightToLeft.Inherit
        Me.C1SuperTooltip1.RoundedCorners = True
        '
        'frmKDNInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(871, 503)
        Me.Controls.Add(Me.grpEinheit)
        Me.Controls.Add(Me.dgKDNInfo)
        Me.Controls.Add(Me.lblAchtung)
        Me.Controls.Add(Me.wae1)
        Me.Controls.Add(Me.stand)
        Me.Controls.Add(Me.mahn2eur)
        Me.Controls.Add(Me.GuthabenEUR)
        Me.Controls.Add(Me.mahndat)
        Me.Controls.Add(Me.mahn1eur)
        Me.Controls.Add(Me.offeneur)
        Me.Controls.Add(Me.mahn3eur)
        Me.Controls.Add(Me.wae2)
        Me.Controls.Add(Me.wae3)
        Me.Controls.Add(Me.wae4)
        Me.Controls.Add(Me.wae5)
        Me.Controls.Add(Me.AktWert)
        Me.Controls.Add(Me.wae)
        Me.Controls.Add(Me.lblEinheit)
        Me.Controls.Add(Me.AktMenge)
        Me.Controls.Add(Me.lblStand)
        Me.Controls.Add(Me.lblmahn3eur)
        Me.Controls.Add(Me.lblmahndat)
        Me.Controls.Add(Me.lbloffeneur)
        Me.Controls.Add(Me.lblmahn1eur)
        Me.Controls.Add(Me.lblGuthaben)
        Me.Controls.Add(Me.lblmahn2eur)
        Me.Controls.Add(Me.lblVororder)
        Me.Controls.Add(Me.btnEnde)
        Me.Controls.Add(Me.lblAtkBestellung)
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmKDNInfo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kundeninformation"
        CType(Me.dgKDNInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsBestellung1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vwKDNInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpEinheit.ResumeLayout(False)
        Me.grpEinheit.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblAchtung As System.Windows.Forms.Label
    Friend WithEvents wae1 As System.Windows.Forms.TextBox
    Friend WithEvents stand As System.Windows.Forms.TextBox
    Friend WithEvents mahn2eur As System.Windows.Forms.TextBox
    Friend WithEvents mahndat As System.Windows.Forms.TextBox
    Friend WithEvents mahn1eur As System.Windows.Forms.TextBox
    Friend WithEvents offeneur As System.Windows.Forms.TextBox
    Friend WithEvents mahn3eur As System.Windows.Forms.TextBox
    Friend WithEvents wae2 As System.Windows.Forms.TextBox
    Friend WithEvents wae3 As System.Windows.Forms.TextBox
    Friend WithEvents wae4 As System.Windows.Forms.TextBox
    Friend WithEvents AktWert As System.Windows.Forms.TextBox
    Friend WithEvents wae As System.Windows.Forms.TextBox
    Friend WithEvents lblEinheit As System.Windows.Forms.TextBox
    Friend WithEvents AktMenge As System.Windows.Forms.TextBox
    Friend WithEvents lblStand As System.Windows.Forms.Label
    Friend WithEvents lblmahn3eur As System.Windows.Forms.Label
    Friend WithEvents lblmahndat As System.Windows.Forms.Label
    Friend WithEvents lbloffeneur As System.Windows.Forms.Label
    Friend WithEvents lblmahn1eur As System.Windows.Forms.Label
    Friend WithEvents lblmahn2eur As System.Windows.Forms.Label
    Friend WithEvents lblVororder As System.Windows.Forms.Label
    Friend WithEvents btnEnde As System.Windows.Forms.Button
    Friend WithEvents lblAtkBestellung As System.Windows.Forms.Label
    Friend WithEvents lblGuthaben As System.Windows.Forms.Label
    Friend WithEvents GuthabenEUR As System.Windows.Forms.TextBox
    Friend WithEvents wae5 As System.Windows.Forms.TextBox
    Friend WithEvents dgKDNInfo As DevExpress.XtraGrid.GridControl
    Friend WithEvents DsBestellung1 As AIS.dsBestellung
    Friend WithEvents vwKDNInfo As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colMABEZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAPSAI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAPSUM_SOPO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAPSUM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAKWAEKZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAPSUM_PRV_VO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAPSUM_PRV_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAPSUM_MAIN_VO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAPSUM_MAIN_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents grpEinheit As System.Windows.Forms.GroupBox
    Friend WithEvents radMNG As System.Windows.Forms.RadioButton
    Friend WithEvents radWRT As System.Windows.Forms.RadioButton
    Friend WithEvents C1SuperTooltip1 As C1.Win.C1SuperTooltip.C1SuperTooltip
End Class
End Namespace

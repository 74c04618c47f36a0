' Sets up an order-entry user control. It hides and clears the address and delivery fields, builds
' the SQL command, adapter, dataset and sorted views that the rest of the class shares, and fills
' the combo boxes. What it loads depends on VWModus: display, change and copy load an existing
' order through load_BST, while new processes a preset customer number. Each mode also decides
' which fields are editable and which tab opens first. The customer combo is bound to a filtered
' DataView, and its handlers share the Combobox_KeyPress flag: typed letters filter by name or
' town, while a seven-digit number or a committed selection loads that customer through fill_KDN.
Imports System
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors

Namespace AIS
Partial Public Class ctlBestellung
    Inherits System.Windows.Forms.UserControl

    Private WithEvents ExtSERIE As frmSerie
    Private WithEvents Ext360 As frmBild360

    Public Sub Init()

        Me.Visible = False

        Me.Dock = DockStyle.Fill

        'Controls definieren

        AddHandler txtScan.KeyPress, AddressOf KEY_txtScan
        AddHandler tvwArtikel.KeyDown, AddressOf KEY_tvwArtikel

        cbxNeulif.Checked = False
        cbxLieferadresse.Visible = False
        K_lifnam.Visible = False
        K_lifnam2.Visible = False
        K_lifstr.Visible = False
        K_liflnd.Visible = False
        K_lifplz.Visible = False
        K_lifort.Visible = False

        txtScan.Enabled = False
        K_auslifdat.Enabled = False

        cbxValdat.Checked = True

        K_rchnam.Text = ""
        K_rchnam2.Text = ""
        K_rchnam3.Text = ""
        K_rchstr.Text = ""
        K_rchlnd.Text = ""
        K_rchplz.Text = ""
        K_rchort.Text = ""

        K_VSA_Nam.Text = ""
        K_VSA_Nam2.Text = ""
        K_VSA_Nam3.Text = ""
        K_VSA_Str.Text = ""
        K_VSA_Lnd.Text = ""
        K_VSA_Plz.Text = ""
        K_VSA_Ort.Text = ""
        K_Ansprech.Text = ""
        K_Tel.Text = ""
        K_VBN.Text = ""
        K_www.Text = ""
        K_mail.Text = ""
        K_mail2.Text = ""
        K_KDRCHEMAIL.Text = ""

        grpHinweis.Visible = False
        P_PRDEND.Visible = False

        'Datenverbindungen definieren

        sqlcmd = New SqlCommand

        ' The adapter reuses this single command, so whatever CommandText holds at the time
        ' decides what the next Fill loads, as with the customer query below.
        sqlcmd.Connection = _sqlcon

        datenadapter = New SqlDataAdapter

        datenadapter.SelectCommand = sqlcmd

        dsBestellung = New dsBestellung

        ' A DataView must be sorted on a column before Find or FindRows can search it, so ARTKOPF
        ' gets one view per lookup key: EAN here and article number next.
        dvkopf_ean = New DataView(dsBestellung.ARTKOPF)
        dvkopf_ean.Sort = "ean"

        dvkopf_art = New DataView(dsBestellung.ARTKOPF)
        dvkopf_art.Sort = "art"

        dvartpos_art = New DataView(dsBestellung.ARTPOS)
        ' Article positions are ordered by colour first, then cup.
        dvartpos_art.Sort = "farbe ASC, Cup ASC"


        ' Named cell styles on the fgAuf grid, in gray, white and light gray.
        cs_an = fgAuf.Styles.Add("AN")
        cs_an.BackColor = Color.Gray
        cs_aus = fgAuf.Styles.Add("AUS")
        cs_aus.BackColor = Color.White
        cs_total = fgAuf.Styles.Add("TOTAL")
        cs_total.BackColor = Color.LightGray

        K_gAuslieferung.Visible = False

        cbxValdat.Visible = False
        K_valdat.Visible = False
        cbxValtage.Visible = False
        K_valtage.Visible = False
        lvwArtikel.Visible = False

        K_Werbung.Checked = False
        ' Unchecked converts to 0, which is False, so the advertising grid starts hidden.
        dgWerbung.Visible = CBool(K_Werbung.CheckState)

        hide_Artikel()

        Dim ims As New ImageList
        ims.Images.Add(My.Resources.leer)
        ims.Images.Add(My.Resources.Pfeil)
        ims.Images.Add(My.Resources.haken)

        tvwArtikel.ImageList = ims
        tvwArtikel.ImageIndex = 0
        tvwArtikel.SelectedImageIndex = 1

        'ComboboxBefüllung

        cbxSAI_fill(cbxFIR, cbxSAI, False)

        K_aew.SelectedIndex = 0
        ' With no brands in cbxPBR, everything in the Else branch is skipped, so the customer
        ' combo stays unfilled and its handlers are never attached.
        If cbxPBR.Items.Count = 0 Then
            MsgBox("Aktuell keine Marken für den Verkauf freigeschaltet!", MsgBoxStyle.Critical + MsgBoxStyle.SystemModal, Spracheinstellungen.sprache("Fehler"))
        Else


            cbxBSTSort.Items.Clear()
            cbxBSTSort.Items.Add(Spracheinstellungen.sprache("Artikel"))
            cbxBSTSort.Items.Add(Spracheinstellungen.sprache("Bestellposition"))
            cbxBSTSort.Items.Add(Spracheinstellungen.sprache("Produktgruppe"))
            cbxBSTSort.Items.Add(Spracheinstellungen.sprache("Katalogseite"))
            cbxBSTSort.Items.Add(Spracheinstellungen.sprache("Liefertermin"))
            cbxBSTSort.Items.Add(Spracheinstellungen.sprache("Lieferset"))
            cbxBSTSort.Items.Add(Spracheinstellungen.sprache("Serie"))

            ' The saved index must lie from 0 to 6 to match the seven entries just added.
            cbxBSTSort.SelectedIndex = AnwendungsSettings.cbxBSTSort
            K_auslifdat.Value = Now

            'Allfill
            Select Case VWModus

                Case "DSP", "CHG", "CPY"
                    ' Closing() runs when the order cannot be loaded, but execution continues
                    ' through the rest of Init.
                    If load_BST(parmUSR, parmFIR, parmBST) = False Then
                        MsgBox("Die Bestellung # " + parmBST.ToString() + " konnte nicht geöffnet werden", MsgBoxStyle.SystemModal, Spracheinstellungen.sprache("Fehler"))
                        Closing()
                    End If
                    ' GetNodeCount(False) counts only root nodes, and the selection goes to the
                    ' first child of the first root.
                    If tvwArtikel.GetNodeCount(False) > 0 Then
                        tvwArtikel.SelectedNode = tvwArtikel.Nodes(0).FirstNode
                    End If

            End Select
            If VWModus = "NEW" Then
                If K_KDN.Text <> "" Then
                    ' The first character of the brand text is passed as the brand code. CInt
                    ' throws if K_KDN is not numeric.
                    kdkdn_Verarbeitung(cbxFIR, CInt(K_KDN.Text), cbxPBR.Text.Substring(0, 1))
                End If
            End If

            ' Val takes the leading number of the brand text, so "3 Brand" gives 3. Only customers
            ' of that brand whose cancel flag is not 'J' are listed, sorted by town and then name.
            sqlcmd.CommandText = "select distinct KDKDN,rtrim(KDNAM) as KDNAM,rtrim(KDORT) as KDORT from KUNDEN join KUNDEN_PBR on KDKDN=KPKDN where KPSTORNOKZ<>'J' and KPPBR=" + Val(cbxPBR.Text).ToString + " order by KDORT,KDNAM "

            dsBestellung.Kunden_Combo.Clear()
            datenadapter.Fill(dsBestellung.Kunden_Combo)

            cbxKDNR.HoldFields()
            Kunden_ComboView = New DataView(dsBestellung.Kunden_Combo)
            cbxKDNR.DataSource = Kunden_ComboView

            AddHandler cbxKDNR.KeyPress, AddressOf cbxKDNR_KeyPress
            AddHandler cbxKDNR.TextChanged, AddressOf cbxKDNR_TextChanged
            AddHandler cbxKDNR.SelectionChangeCommitted, AddressOf cbxKDNR_SelectionChangeCommitted

            Select Case VWModus

                Case "NEW"

                    btnKunde.Visible = False
                    btnKDNInfo.Visible = False

                    enable_Fields(True)

                Case "DSP"

                    btnAbbrechen.Visible = False
                    btnPOSLoeschen.Visible = False

                    enable_Fields(False)

                Case "CHG"

                    enable_Fields(True)

                Case "CPY"

                    enable_Fields(True)

                Case Else

                    enable_Fields(True)

            End Select

            K_Bezeichnung_showhide()

            SAAKTRAB = Convert.ToInt32(getSaleRabatt(Val(cbxSAI.Text), _AISGruppe))
            setSaleEnvironment(SAAKTRAB)

            lblB2B.Visible = False

            set_Titel()

            ' New and copy open the first tab; display, change and any other mode open the second.
            If VWModus = "NEW" Or VWModus = "CPY" Then
                tabBestellung.SelectedIndex = 0
            Else
                tabBestellung.SelectedIndex = 1
            End If

            Set_sprache()

            ChangeColor()

        End If


    End Sub

    Public Sub cbxKDNR_KeyPress(ByVal o As Object, ByVal e As KeyPressEventArgs)

        ' On Enter, only a value whose number has exactly seven digits loads a customer.
        ' Val("0012345") is 12345, which has five digits, so it is ignored. Enter is then marked
        ' handled.
        If e.KeyChar = Chr(13) Then
            If Val(cbxKDNR.Text) > 0 Then
                If Val(cbxKDNR.Text).ToString.Length = 7 Then
                    fill_KDN(CInt(Val(cbxKDNR.Text)))
                    Kunden_ComboView.RowFilter = Nothing
                    cbxKDNR.ClearSelected()
                End If
            End If
            e.Handled = True
        Else
            ' Any other key arms the flag, so the TextChanged that follows applies a filter.
            Combobox_KeyPress = True
        End If

    End Sub

    Public Sub cbxKDNR_TextChanged(sender As Object, e As EventArgs)

        ' The flag is cleared when the text is empty or starts with a digit, so customer numbers
        ' never filter the list.
        If cbxKDNR.Text.Length = 0 OrElse IsNumeric(cbxKDNR.Text.Substring(0, 1)) Then
            Combobox_KeyPress = False
        End If

        If Combobox_KeyPress Then
            Combobox_KeyPress = False
            If cbxKDNR.Text.Length > 0 Then
                ' Quotes are removed so they cannot break the RowFilter expression. Typing "Mü"
                ' keeps rows whose name or town contains "Mü".
                Kunden_ComboView.RowFilter = "KDNAM like '%" & cbxKDNR.Text.Replace("'", "") & "%' or KDORT like '%" & cbxKDNR.Text.Replace("'", "") & "%'"
            Else
                ' Clearing the text restores the full list and closes the dropdown.
                Kunden_ComboView.RowFilter = Nothing
                cbxKDNR.CloseCombo()
            End If
        End If

    End Sub
    Public Sub cbxKDNR_SelectionChangeCommitted(sender As Object, e As EventArgs)

        ' Applies the same seven-digit rule as Enter, then moves focus on to the delivery date.
        If Not (Val(cbxKDNR.Text) = 0 OrElse Val(cbxKDNR.Text).ToString.Length <> 7) Then
            fill_KDN(CInt(Val(cbxKDNR.Text)))
            Kunden_ComboView.RowFilter = Nothing
            cbxKDNR.ClearSelected()
            cbxLiefertermin.Focus()
        End If

    End Sub
    Public Sub K_KDN_DoubleClick(sender As Object, e As EventArgs) Handles K_KDN.DoubleClick
        If K_KDN.Text <> "" Then
            ' Asks the host to open the customer master for this number on its general tab.
            RaiseEvent show_AISModul("Kundenstamm", CInt(K_KDN.Text), "tabAllgemein")
        End If
    End Sub

    Public Sub SetFocus()
        cbxKDNR.Focus()
    End Sub

End Class
End Namespace

' Sets up the customer statistics control: the grid context menu, ribbon filters, localized
' captions, the map, and the labels for the five SAI columns, then adds one ribbon toggle per
' sub-representative read from the database and loads the list. set_sprache must run before the
' SAI relabeling, because it resets grpAE.Text to a caption ending in the literal "SAI_1", which
' Init then replaces. The saved grid layout is applied only on the first time the control becomes
' visible, tracked by bolFirstLoad. Count_and_Set_Untervertreter runs its query on the shared
' AISUtils._sqlcon connection.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports GMap.NET
Imports GMap.NET.MapProviders
Imports GMap.NET.WindowsForms
Imports GMap.NET.WindowsForms.Markers

Namespace AIS
Partial Public Class ctlS_Kundenstatistik
    Inherits System.Windows.Forms.UserControl

    Private WithEvents dxGridFilter As clsDXGridFilter
    Sub Init()
        Dock = DockStyle.Fill

        'Kontextmenü
        Dim csm As ContextMenuStrip = New clsDXGridMenu(True).Menu
        ' Inserted at index 0 so the customer-record entry comes first, and it reuses the grid's
        ' double-click handler; the next line bolds this same item.
        csm.Items.Insert(0, New ToolStripMenuItem(Spracheinstellungen.sprache("Kundenstamm"), Nothing, AddressOf vwKundenliste_DoubleClick))
        csm.Items.Item(0).Font = New Font("Tahoma", 10, FontStyle.Bold)
        dgKundenliste.ContextMenuStrip = csm

        dgKundenliste.Text = "Kundenliste"

        grpGEOMAP.Visible = False

        ' The state column is shown only when AISUtils.showStaat() returns True.
        colKDSTATE.Visible = AISUtils.showStaat()

        ' Suchfeld 
        vwKundenliste.OptionsView.ShowAutoFilterRow = True

        'Filteroptionen
        Me.dxGridFilter = New clsDXGridFilter(Me.ds.Kundenliste, "KDKDN")
        ' The filter works on ds.Kundenliste keyed by KDKDN and takes its filter controls from the
        ' ribbon.
        Me.dxGridFilter.CollectFilterControls(Me.ribKundenliste)
        Me.dxGridFilter.SetFilterHandler(True)

        set_Sprache()

        MainMap.MapProvider = GMapProviders.GoogleMap
        MainMap.MinZoom = 0
        MainMap.MaxZoom = 24
        MainMap.Zoom = 15
        ' Markers placed in layer appear on the map only because the layer is added as an overlay
        ' here.
        MainMap.Overlays.Add(layer)

        ' Clearing first keeps a repeated Init from adding the same keys twice.
        dicSAI5.Clear()
        dicSAI5.Add("SAI_1", "S67 PM")
        dicSAI5.Add("SAI_2", "S66 PM")
        dicSAI5.Add("SAI_3", "S65 PM")
        dicSAI5.Add("SAI_4", "S64 TR")
        dicSAI5.Add("SAI_5", "S63 FS")

        ' Substring(0, 3) keeps the first three characters, so "S67 PM" gives "S67" and the group
        ' caption "Auftragseingang SAI_1" becomes "Auftragseingang S67"; every value here must be
        ' at least three characters long.
        grpAE.Text = grpAE.Text.Replace("SAI_1", dicSAI5("SAI_1").Substring(0, 3))
        colSAI_1.Caption = dicSAI5("SAI_1")
        colSAI_2.Caption = dicSAI5("SAI_2")
        colSAI_3.Caption = dicSAI5("SAI_3")
        colSAI_4.Caption = dicSAI5("SAI_4")
        colSAI_5.Caption = dicSAI5("SAI_5")

        ' Replace changes every occurrence in the caption, so "LJ" becomes "S67" and, below, "VJ"
        ' becomes "S66".
        colLJOFFENMNG.Caption = colLJOFFENMNG.Caption.Replace("LJ", dicSAI5("SAI_1").Substring(0, 3))
        colLJOFFENEUR.Caption = colLJOFFENEUR.Caption.Replace("LJ", dicSAI5("SAI_1").Substring(0, 3))
        colLJ_ALQ.Caption = colLJ_ALQ.Caption.Replace("LJ", dicSAI5("SAI_1").Substring(0, 3))
        colVJOFFENMNG.Caption = colVJOFFENMNG.Caption.Replace("VJ", dicSAI5("SAI_2").Substring(0, 3))
        colVJOFFENEUR.Caption = colVJOFFENEUR.Caption.Replace("VJ", dicSAI5("SAI_2").Substring(0, 3))
        colVJ_ALQ.Caption = colVJ_ALQ.Caption.Replace("VJ", dicSAI5("SAI_2").Substring(0, 3))

        btnAE_LJ_GT_VJ.Caption = btnAE_LJ_GT_VJ.Caption.Replace("LJ", dicSAI5("SAI_1").Substring(0, 3))
        btnAE_LJ_GT_VJ.Caption = btnAE_LJ_GT_VJ.Caption.Replace("VJ", dicSAI5("SAI_2").Substring(0, 3))
        btnAE_LJ_LE_VJ.Caption = btnAE_LJ_LE_VJ.Caption.Replace("LJ", dicSAI5("SAI_1").Substring(0, 3))
        btnAE_LJ_LE_VJ.Caption = btnAE_LJ_LE_VJ.Caption.Replace("VJ", dicSAI5("SAI_2").Substring(0, 3))
        btnAE_LJVJ0.Caption = btnAE_LJVJ0.Caption.Replace("LJ", dicSAI5("SAI_1").Substring(0, 3))
        btnAE_LJVJ0.Caption = btnAE_LJVJ0.Caption.Replace("VJ", dicSAI5("SAI_2").Substring(0, 3))

        ' The sub-representative ribbon group is shown only when at least one button was added;
        ' after a query error the count covers only the buttons added before it.
        If (Count_and_Set_Untervertreter() > 0) Then rpgUVTR.Visible = True Else rpgUVTR.Visible = False

        Fill_Liste()
    End Sub

    Private bolFirstLoad As Boolean = True

    ''' <summary>
    ''' Runs on every visibility change, but bolFirstLoad limits the layout load to the first time
    ''' the control is shown.
    ''' </summary>
    Public Sub ctlS_Kundenstatistik_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Me.Visible AndAlso bolFirstLoad Then
            bolFirstLoad = False
            AISUtils.DxGridLayout.SetLayoutToGridDX(vwKundenliste)
        End If
    End Sub
    Sub set_sprache()
        pagSuche.Text = Spracheinstellungen.sprache("Suche")
        pagFilter.Text = Spracheinstellungen.sprache("Filter")

        grpOptionen.Text = Spracheinstellungen.sprache("Optionen")
        grpMerkmale.Text = Spracheinstellungen.sprache("Merkmale")
        grpAE_Vergleich.Text = Spracheinstellungen.sprache("AE") & " " & Spracheinstellungen.sprache("Vergleich")
        ' "SAI_1" here is a placeholder that Init replaces; calling set_sprache on its own leaves
        ' it in the caption.
        grpAE.Text = Spracheinstellungen.sprache("Auftragseingang") & " " & "SAI_1"
        grpPGR.Text = Spracheinstellungen.sprache("Produktgruppe")

        tabListe.Text = Spracheinstellungen.sprache("Liste")

        btnMahnkunden.Caption = Spracheinstellungen.sprache("Mahnkunden")
        btnSOPO.Caption = Spracheinstellungen.sprache("Sonderposten")
        btnAE_Neukunden.Caption = Spracheinstellungen.sprache("Neukunden")
        btnWiederbesteller.Caption = Spracheinstellungen.sprache("Wiederbesteller")

        colKDKDN.Caption = Spracheinstellungen.sprache("KundenNr")
        colKDNAM.Caption = Spracheinstellungen.sprache("Name")
        colKDSTR.Caption = Spracheinstellungen.sprache("Strasse")
        colKDLND.Caption = Spracheinstellungen.sprache("Land")
        colKDPLZ.Caption = Spracheinstellungen.sprache("Plz")
        colKDORT.Caption = Spracheinstellungen.sprache("Ort")
        colAKWAEKZ.Caption = Spracheinstellungen.sprache("Währung")
        colKPANSPR.Caption = Spracheinstellungen.sprache("Ansprechpartner")
        colKPTEL.Caption = Spracheinstellungen.sprache("Telefon")
        colKDEMAIL.Caption = Spracheinstellungen.sprache("E-Mail")
        colKDRCHEMAIL.Caption = Spracheinstellungen.sprache("Rechnung") & " " & Spracheinstellungen.sprache("E-Mail")
    End Sub
    Function Count_and_Set_Untervertreter() As Integer
        Dim sql As String
        Dim uvCount As Integer = 0

        ' The union merges users from both representative columns and drops duplicate rows, 0
        ' marks an empty slot, and the join leaves out numbers that have no USER row.
        sql = "
select distinct KPAISUSR1 as KPAISUSR,USANREDE 
from Kunden_PBR 
join [USER] on KPAISUSR1=USUSR 
where KPAISUSR1<>0 
union 
select distinct KPAISUSR2 as KPAISUSR,USANREDE 
from Kunden_PBR 
join [USER] on KPAISUSR2=USUSR 
where KPAISUSR2<>0 
"
        Dim cmd As SqlClient.SqlCommand
        Dim reader As SqlClient.SqlDataReader = Nothing

        cmd = New SqlClient.SqlCommand(sql, AISUtils._sqlcon)
        ' Button ids start at 110 and go up by one per row, so the third button gets 112.
        Dim id As Integer = 110
        Dim usr, anrede As String
        Dim uvbtn As BarCheckItem

        Try
            reader = cmd.ExecuteReader()

            While reader.Read
                usr = reader.GetValue(reader.GetOrdinal("KPAISUSR")).ToString
                anrede = reader.GetValue(reader.GetOrdinal("USANREDE")).TrimEnd

                uvbtn = New DevExpress.XtraBars.BarCheckItem
                uvbtn.Caption = usr & " " & anrede
                ' Buttons that share GroupIndex 12 behave like radio buttons, and AllowAllUp lets
                ' all of them be unchecked at once.
                uvbtn.GroupIndex = 12
                uvbtn.Id = id
                uvbtn.AllowAllUp = True
                rpgUVTR.ItemLinks.Add(uvbtn)
                AddHandler uvbtn.CheckedChanged, AddressOf btnUVTR_CheckedChanged
                ' The name carries the user number, for example btnUVTR_42.
                uvbtn.Name = "btnUVTR_" & usr
                id = id + 1
                uvCount += 1
            End While
        Catch ex As Exception
            ' Errors are only shown to the user, and the function still returns the count reached
            ' so far.
            XtraMessageBox.Show(ex.Message)
        Finally
            ' reader is still Nothing if ExecuteReader threw.
            If reader IsNot Nothing Then
                reader.Close()
                reader.Dispose()
            End If
            cmd.Dispose()
        End Try
        Return uvCount
    End Function
End Class
End Namespace

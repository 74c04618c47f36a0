Namespace AIS
Partial Class ctlS_Kundenstatistik
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ctlS_Kundenstatistik))
        Dim SuperToolTip45 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem88 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip46 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem89 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip47 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem90 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip48 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem91 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip49 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem92 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip50 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem93 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip51 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem94 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip52 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem95 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip53 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem96 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip54 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem97 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip55 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem98 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip56 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem99 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem5 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip57 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem100 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem6 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip58 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem101 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem7 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip59 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem102 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem8 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.btnLIT_1.Caption = "Erster  LT"
        Me.btnLIT_1.Id = 35
        Me.btnLIT_1.Name = "btnLIT_1"
        Me.btnLIT_1.Tag = resources.GetString("btnLIT_1.Tag")
        '
        'btnLIT_2
        '
        Me.btnLIT_2.Caption = "Zweiter LT"
        Me.btnLIT_2.Id = 36
        Me.btnLIT_2.Name = "btnLIT_2"
        Me.btnLIT_2.Tag = resources.GetString("btnLIT_2.Tag")
        '
        'btnTOP_10
        '
        Me.btnTOP_10.Caption = "Top 10"
        Me.btnTOP_10.Id = 37
        Me.btnTOP_10.Name = "btnTOP_10"
        ToolTipTitleItem88.Text = "TOP 10 Verkauf"
        SuperToolTip45.Items.Add(ToolTipTitleItem88)
        Me.btnTOP_10.SuperTip = SuperToolTip45
        Me.btnTOP_10.Tag = resources.GetString("btnTOP_10.Tag")
        '
        'btnTOP_50
        '
        Me.btnTOP_50.Caption = "Top 50"
        Me.btnTOP_50.Id = 38
        Me.btnTOP_50.Name = "btnTOP_50"
        ToolTipTitleItem89.Text = "Top 50 Verkauf"
        SuperToolTip46.Items.Add(ToolTipTitleItem89)
        Me.btnTOP_50.SuperTip = SuperToolTip46
        Me.btnTOP_50.Tag = resources.GetString("btnTOP_50.Tag")
        '
        'btnTOP_Flyer
        '
        Me.btnTOP_Flyer.Caption = "Flyer 1+2"
        Me.btnTOP_Flyer.Id = 39
        Me.btnTOP_Flyer.Name = "btnTOP_Flyer"
        ToolTipTitleItem90.Text = "Flyer 1+2"
        SuperToolTip47.Items.Add(ToolTipTitleItem90)
        Me.btnTOP_Flyer.SuperTip = SuperToolTip47
        Me.btnTOP_Flyer.Tag = "(TEIFLY=1 or TEIFL2=1)"
        '
        'btnBZG_HW
        '
        Me.btnBZG_HW.Caption = "HW"
        Me.btnBZG_HW.Id = 40
        Me.btnBZG_HW.Name = "btnBZG_HW"
        Me.btnBZG_HW.Tag = "TEIHWK=1"
        '
        'btnBZG_Lohn
        '
        Me.btnBZG_Lohn.Caption = "Lohn"
        Me.btnBZG_Lohn.Id = 41
        Me.btnBZG_Lohn.Name = "btnBZG_Lohn"
        Me.btnBZG_Lohn.Tag = "TEIHWK=0"
        '
        'btnBZG_Direkt
        '
        Me.btnBZG_Direkt.Caption = "Direkt"
        Me.btnBZG_Direkt.Id = 42
        Me.btnBZG_Direkt.Name = "btnBZG_Direkt"
        Me.btnBZG_Direkt.Tag = "FSTBEZ='Direktgeschäft'"
        '
        'btnSON_NOS
        '
        Me.btnSON_NOS.Caption = "NOS"
        Me.btnSON_NOS.Id = 43
        Me.btnSON_NOS.Name = "btnSON_NOS"
        Me.btnSON_NOS.Tag = "TEINOS=1"
        '
        'btn_SON_Weiterläufer
        '
        Me.btn_SON_Weiterläufer.Caption = "W-läufer"
        Me.btn_SON_Weiterläufer.Id = 44
        Me.btn_SON_Weiterläufer.Name = "btn_SON_Weiterläufer"
        Me.btn_SON_Weiterläufer.Tag = "TEIWEI=1"
        '
        'btnSON_NoWLNOS
        '
        Me.btnSON_NoWLNOS.Caption = "N/W"
        Me.btnSON_NoWLNOS.Id = 45
        Me.btnSON_NoWLNOS.ImageOptions.Image = CType(resources.GetObject("btnSON_NoWLNOS.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSON_NoWLNOS.Name = "btnSON_NoWLNOS"
        ToolTipTitleItem91.Appearance.Image = CType(resources.GetObject("resource.Image92"), System.Drawing.Image)
        ToolTipTitleItem91.Appearance.Options.UseImage = True
        ToolTipTitleItem91.ImageOptions.Image = CType(resources.GetObject("resource.Image93"), System.Drawing.Image)
        ToolTipTitleItem91.Text = "Ausschluss von NOS " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "und Weiterläufer Artikel"
        SuperToolTip48.Items.Add(ToolTipTitleItem91)
        Me.btnSON_NoWLNOS.SuperTip = SuperToolTip48
        Me.btnSON_NoWLNOS.Tag = "(TEINOS=0 and TEIWEI=0)"
        '
        'btnSPZ_Beautyform
        '
        Me.btnSPZ_Beautyform.Caption = "Beautyform"
        Me.btnSPZ_Beautyform.Id = 46
        Me.btnSPZ_Beautyform.Name = "btnSPZ_Beautyform"
        Me.btnSPZ_Beautyform.Tag = "TEIBEA=1"
        '
        'btnSPZ_CaB
        '
        Me.btnSPZ_CaB.Caption = "City&&Beach"
        Me.btnSPZ_CaB.Id = 47
        Me.btnSPZ_CaB.Name = "btnSPZ_CaB"
        Me.btnSPZ_CaB.Tag = "TEICAB=1"
        '
        'btnSPZ_Diamonds
        '
        Me.btnSPZ_Diamonds.Caption = "Diamonds"
        Me.btnSPZ_Diamonds.Id = 48
        Me.btnSPZ_Diamonds.Name = "btnSPZ_Diamonds"
        Me.btnSPZ_Diamonds.Tag = "TEIDIA=1"
        '
        'btnSPZ_Maternity
        '
        Me.btnSPZ_Maternity.Caption = "Maternity"
        Me.btnSPZ_Maternity.Id = 49
        Me.btnSPZ_Maternity.Name = "btnSPZ_Maternity"
        Me.btnSPZ_Maternity.Tag = "SCHMAT=1"
        '
        'btnSPZ_Mastectomy
        '
        Me.btnSPZ_Mastectomy.Caption = "Mastectomy"
        Me.btnSPZ_Mastectomy.Id = 50
        Me.btnSPZ_Mastectomy.Name = "btnSPZ_Mastectomy"
        ToolTipTitleItem92.Text = "Prothesen"
        SuperToolTip49.Items.Add(ToolTipTitleItem92)
        Me.btnSPZ_Mastectomy.SuperTip = SuperToolTip49
        Me.btnSPZ_Mastectomy.Tag = "SCHMAS=1"
        '
        'btnSPZ_Corsagen
        '
        Me.btnSPZ_Corsagen.Caption = "Corsagen"
        Me.btnSPZ_Corsagen.Id = 51
        Me.btnSPZ_Corsagen.Name = "btnSPZ_Corsagen"
        ToolTipTitleItem93.Text = "½ Corsage" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Vollcorsage"
        SuperToolTip50.Items.Add(ToolTipTitleItem93)
        Me.btnSPZ_Corsagen.SuperTip = SuperToolTip50
        Me.btnSPZ_Corsagen.Tag = "AGTAGT in (230, 240)"
        '
        'btnFilterReset
        '
        Me.btnFilterReset.Caption = "Filter Reset"
        Me.btnFilterReset.Id = 52
        Me.btnFilterReset.ImageOptions.Image = CType(resources.GetObject("btnFilterReset.ImageOptions.Image"), System.Drawing.Image)
        Me.btnFilterReset.ImageOptions.LargeImage = CType(resources.GetObject("btnFilterReset.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnFilterReset.Name = "btnFilterReset"
        Me.btnFilterReset.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        ToolTipTitleItem94.Appearance.Image = CType(resources.GetObject("resource.Image94"), System.Drawing.Image)
        ToolTipTitleItem94.Appearance.Options.UseImage = True
        ToolTipTitleItem94.ImageOptions.Image = CType(resources.GetObject("resource.Image95"), System.Drawing.Image)
        ToolTipTitleItem94.Text = "Alle Filter" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "zurücksetzen"
        SuperToolTip51.Items.Add(ToolTipTitleItem94)
        Me.btnFilterReset.SuperTip = SuperToolTip51
        '
        'BarToggleSwitchItem1
        '
        Me.BarToggleSwitchItem1.Caption = "STOP"
        Me.BarToggleSwitchItem1.Id = 1
        Me.BarToggleSwitchItem1.ImageOptions.Image = CType(resources.GetObject("BarToggleSwitchItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.BarToggleSwitchItem1.Name = "BarToggleSwitchItem1"
        ToolTipTitleItem95.Appearance.Image = CType(resources.GetObject("resource.Image96"), System.Drawing.Image)
        ToolTipTitleItem95.Appearance.Options.UseImage = True
        ToolTipTitleItem95.ImageOptions.Image = CType(resources.GetObject("resource.Image97"), System.Drawing.Image)
        ToolTipTitleItem95.Text = "Produktions-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    S T O P"
        SuperToolTip52.Items.Add(ToolTipTitleItem95)
        Me.BarToggleSwitchItem1.SuperTip = SuperToolTip52
        '
        'btnAE_ab_0
        '
        Me.btnAE_ab_0.AllowAllUp = True
        Me.btnAE_ab_0.Caption = "AE > 0 €"
        Me.btnAE_ab_0.GroupIndex = 5
        Me.btnAE_ab_0.Id = 3
        Me.btnAE_ab_0.Name = "btnAE_ab_0"
        Me.btnAE_ab_0.Tag = "SAI_1 > 0"
        '
        'btnGoogleMap
        '
        Me.btnGoogleMap.AllowAllUp = True
        Me.btnGoogleMap.BindableChecked = True
        Me.btnGoogleMap.Caption = "Google"
        Me.btnGoogleMap.Checked = True
        Me.btnGoogleMap.GroupIndex = 2
        Me.btnGoogleMap.Id = 4
        Me.btnGoogleMap.Name = "btnGoogleMap"
        '
        'btnGoogleHybridMap
        '
        Me.btnGoogleHybridMap.AllowAllUp = True
        Me.btnGoogleHybridMap.Caption = "Google Sat"
        Me.btnGoogleHybridMap.GroupIndex = 2
        Me.btnGoogleHybridMap.Id = 6
        Me.btnGoogleHybridMap.Name = "btnGoogleHybridMap"
        '
        'btnBingHybridMap
        '
        Me.btnBingHybridMap.AllowAllUp = True
        Me.btnBingHybridMap.Caption = "Bing Sat"
        Me.btnBingHybridMap.GroupIndex = 2
        Me.btnBingHybridMap.Id = 12
        Me.btnBingHybridMap.Name = "btnBingHybridMap"
        '
        'btnAE_bis_1000
        '
        Me.btnAE_bis_1000.AllowAllUp = True
        Me.btnAE_bis_1000.Caption = "AE <  1 T€"
        Me.btnAE_bis_1000.GroupIndex = 5
        Me.btnAE_bis_1000.Id = 20
        Me.btnAE_bis_1000.Name = "btnAE_bis_1000"
        Me.btnAE_bis_1000.Tag = "SAI_1 > 0 and SAI_1 < 1000"
        '
        'btnAE_ab_1
        '
        Me.btnAE_ab_1.AllowAllUp = True
        Me.btnAE_ab_1.Caption = "AE > 1 T€"
        Me.btnAE_ab_1.GroupIndex = 5
        Me.btnAE_ab_1.Id = 22
        Me.btnAE_ab_1.Name = "btnAE_ab_1"
        Me.btnAE_ab_1.Tag = "SAI_1 >= 1000"
        '
        'btnMAR_2
        '
        Me.btnMAR_2.AllowAllUp = True
        Me.btnMAR_2.Caption = "Sunflair"
        Me.btnMAR_2.GroupIndex = 10
        Me.btnMAR_2.Id = 23
        Me.btnMAR_2.Name = "btnMAR_2"
        Me.btnMAR_2.Tag = ""
        '
        'btnMAR_1
        '
        Me.btnMAR_1.AllowAllUp = True
        Me.btnMAR_1.Caption = "Sunmarin"
        Me.btnMAR_1.GroupIndex = 10
        Me.btnMAR_1.Id = 25
        Me.btnMAR_1.Name = "btnMAR_1"
        Me.btnMAR_1.Tag = ""
        '
        'btnMAR_3
        '
        Me.btnMAR_3.AllowAllUp = True
        Me.btnMAR_3.Caption = "Olympia"
        Me.btnMAR_3.GroupIndex = 10
        Me.btnMAR_3.Id = 26
        Me.btnMAR_3.Name = "btnMAR_3"
        Me.btnMAR_3.Tag = ""
        '
        'btnMAR_4
        '
        Me.btnMAR_4.AllowAllUp = True
        Me.btnMAR_4.Caption = "Opera"
        Me.btnMAR_4.GroupIndex = 10
        Me.btnMAR_4.Id = 27
        Me.btnMAR_4.Name = "btnMAR_4"
        Me.btnMAR_4.Tag = ""
        '
        'btnMAR_5
        '
        Me.btnMAR_5.AllowAllUp = True
        Me.btnMAR_5.Caption = "Wavebreaker"
        Me.btnMAR_5.GroupIndex = 10
        Me.btnMAR_5.Id = 28
        Me.btnMAR_5.Name = "btnMAR_5"
        Me.btnMAR_5.Tag = ""
        '
        'btnAE_ab_5
        '
        Me.btnAE_ab_5.AllowAllUp = True
        Me.btnAE_ab_5.Caption = "AE > 5 T€"
        Me.btnAE_ab_5.GroupIndex = 5
        Me.btnAE_ab_5.Id = 30
        Me.btnAE_ab_5.Name = "btnAE_ab_5"
        Me.btnAE_ab_5.Tag = "SAI_1 >= 5000"
        '
        'btnAE_ab_10
        '
        Me.btnAE_ab_10.AllowAllUp = True
        Me.btnAE_ab_10.Caption = "AE > 10 T€"
        Me.btnAE_ab_10.GroupIndex = 5
        Me.btnAE_ab_10.Id = 31
        Me.btnAE_ab_10.Name = "btnAE_ab_10"
        Me.btnAE_ab_10.Tag = "SAI_1 >= 10000 "
        '
        'btnDEU_Thüringen
        '
        Me.btnDEU_Thüringen.Caption = "Thüringen"
        Me.btnDEU_Thüringen.Id = 35
        Me.btnDEU_Thüringen.Name = "btnDEU_Thüringen"
        Me.btnDEU_Thüringen.Tag = "KCGEOLVL1='Thüringen'"
        '
        'btnAE_LJ_LE_VJ
        '
        Me.btnAE_LJ_LE_VJ.AllowAllUp = True
        Me.btnAE_LJ_LE_VJ.Caption = "LJ <= VJ"
        Me.btnAE_LJ_LE_VJ.GroupIndex = 4
        Me.btnAE_LJ_LE_VJ.Id = 36
        Me.btnAE_LJ_LE_VJ.Name = "btnAE_LJ_LE_VJ"
        Me.btnAE_LJ_LE_VJ.Tag = "SAI_1 <= SAI_2"
        '
        'btnAE_LJ_GT_VJ
        '
        Me.btnAE_LJ_GT_VJ.AllowAllUp = True
        Me.btnAE_LJ_GT_VJ.Caption = "LJ > VJ"
        Me.btnAE_LJ_GT_VJ.GroupIndex = 4
        Me.btnAE_LJ_GT_VJ.Id = 37
        Me.btnAE_LJ_GT_VJ.Name = "btnAE_LJ_GT_VJ"
        Me.btnAE_LJ_GT_VJ.Tag = "SAI_1 > SAI_2"
        '
        'btnMahnkunden
        '
        Me.btnMahnkunden.AllowAllUp = True
        Me.btnMahnkunden.Caption = "Mahnkunden"
        Me.btnMahnkunden.GroupIndex = 3
        Me.btnMahnkunden.Id = 38
        Me.btnMahnkunden.Name = "btnMahnkunden"
        Me.btnMahnkunden.Tag = "KFMAHNST >0"
        '
        'btnB2B
        '
        Me.btnB2B.AllowAllUp = True
        Me.btnB2B.Caption = "B2B"
        Me.btnB2B.GroupIndex = 3
        Me.btnB2B.Id = 39
        Me.btnB2B.Name = "btnB2B"
        Me.btnB2B.Tag = "KBANZ>0"
        '
        'btnRechnungPDF
        '
        Me.btnRechnungPDF.AllowAllUp = True
        Me.btnRechnungPDF.Caption = "No Rechnung PDF"
        Me.btnRechnungPDF.GroupIndex = 3
        Me.btnRechnungPDF.Id = 40
        Me.btnRechnungPDF.Name = "btnRechnungPDF"
        Me.btnRechnungPDF.Tag = "KDKDN in (select KDKDN from Kunden where rtrim(KDRCHEMAIL)='' or substring(KDRCHE" &
    "MAIL,1,2)='#N')"
        '
        'btnSOPO
        '
        Me.btnSOPO.AllowAllUp = True
        Me.btnSOPO.Caption = "Sonderposten"
        Me.btnSOPO.GroupIndex = 3
        Me.btnSOPO.Id = 41
        Me.btnSOPO.Name = "btnSOPO"
        Me.btnSOPO.Tag = resources.GetString("btnSOPO.Tag")
        '
        'BarCheckItem2
        '
        Me.BarCheckItem2.AllowAllUp = True
        Me.BarCheckItem2.Caption = "Flyer"
        Me.BarCheckItem2.GroupIndex = 3
        Me.BarCheckItem2.Id = 42
        Me.BarCheckItem2.Name = "BarCheckItem2"
        Me.BarCheckItem2.Tag = "KDKDN in (select distinct AKKDN from LJAufKopf where AKAEW=10 union select distin" &
    "ct AKKDN from VJAufKopf where AKAEW=10)"
        '
        'btnEDI
        '
        Me.btnEDI.AllowAllUp = True
        Me.btnEDI.Caption = "EDI"
        Me.btnEDI.GroupIndex = 3
        Me.btnEDI.Id = 43
        Me.btnEDI.Name = "btnEDI"
        Me.btnEDI.Tag = "KDKDN in (select distinct AKKDN from LJAufKopf where AKAEW=26 union select distinct A" &
    "KKDN from VJAufKopf where AKAEW=26)"
        '
        'btnPGR_Kinder
        '
        Me.btnPGR_Kinder.AllowAllUp = True
        Me.btnPGR_Kinder.Caption = "Kinder"
        Me.btnPGR_Kinder.GroupIndex = 6
        Me.btnPGR_Kinder.Id = 44
        Me.btnPGR_Kinder.Name = "btnPGR_Kinder"
        Me.btnPGR_Kinder.ShowItemShortcut = DevExpress.Utils.DefaultBoolean.[False]
        Me.btnPGR_Kinder.Tag = resources.GetString("btnPGR_Kinder.Tag")
        '
        'btnDEU_SchleswigHolstein
        '
        Me.btnDEU_SchleswigHolstein.Caption = "Schleswig-Holstein"
        Me.btnDEU_SchleswigHolstein.Id = 49
        Me.btnDEU_SchleswigHolstein.Name = "btnDEU_SchleswigHolstein"
        Me.btnDEU_SchleswigHolstein.Tag = "KCGEOLVL1 = 'Schleswig-Holstein'"
        '
        'btnAE_Neukunden
        '
        Me.btnAE_Neukunden.AllowAllUp = True
        Me.btnAE_Neukunden.Caption = "Neukunden"
        Me.btnAE_Neukunden.GroupIndex = 3
        Me.btnAE_Neukunden.Id = 54
        Me.btnAE_Neukunden.Name = "btnAE_Neukunden"
        Me.btnAE_Neukunden.Tag = "KDKDN in (select distinct AKKDN from LJAufKopf where AKKDN not in (select distin" &
    "ct AKKDN from VJAufKopf union select distinct AKKDN from HJAufKopf))"
        '
        'btnWiederbesteller
        '
        Me.btnWiederbesteller.AllowAllUp = True
        Me.btnWiederbesteller.Caption = "Wiederbesteller"
        Me.btnWiederbesteller.GroupIndex = 3
        Me.btnWiederbesteller.Id = 57
        Me.btnWiederbesteller.Name = "btnWiederbesteller"
        Me.btnWiederbesteller.Tag = "KDKDN in (select distinct AKKDN from LJAufKopf where AKKDN in (select distinct " &
    "AKKDN from HJAufKopf) and AKKDN not in (select distinct AKKDN from VJAufKopf) )"
        '
        'btnPRIO20
        '
        Me.btnPRIO20.AllowAllUp = True
        Me.btnPRIO20.Caption = " 10 "
        Me.btnPRIO20.GroupIndex = 3
        Me.btnPRIO20.Id = 59
        Me.btnPRIO20.Name = "btnPRIO20"
        ToolTipTitleItem96.Text = "Priorität"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Sehr wichtiger Kunde"
        SuperToolTip53.Items.Add(ToolTipTitleItem96)
        SuperToolTip53.Items.Add(ToolTipItem1)
        Me.btnPRIO20.SuperTip = SuperToolTip53
        Me.btnPRIO20.Tag = "KPPRIO=10"
        '
        'btnPRIO10
        '
        Me.btnPRIO10.AllowAllUp = True
        Me.btnPRIO10.Caption = " 20 "
        Me.btnPRIO10.GroupIndex = 3
        Me.btnPRIO10.Id = 60
        Me.btnPRIO10.Name = "btnPRIO10"
        ToolTipTitleItem97.Text = "Priorität"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Wichtiger Kunde"
        SuperToolTip54.Items.Add(ToolTipTitleItem97)
        SuperToolTip54.Items.Add(ToolTipItem2)
        Me.btnPRIO10.SuperTip = SuperToolTip54
        Me.btnPRIO10.Tag = "KPPRIO=20"
        '
        'btnPRIO30
        '
        Me.btnPRIO30.AllowAllUp = True
        Me.btnPRIO30.Caption = " 30 "
        Me.btnPRIO30.GroupIndex = 3
        Me.btnPRIO30.Id = 61
        Me.btnPRIO30.Name = "btnPRIO30"
        ToolTipTitleItem98.Text = "Priorität"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Normaler Kunde"
        SuperToolTip55.Items.Add(ToolTipTitleItem98)
        SuperToolTip55.Items.Add(ToolTipItem3)
        Me.btnPRIO30.SuperTip = SuperToolTip55
        Me.btnPRIO30.Tag = "KPPRIO=30"
        '
        'btnPRIO40
        '
        Me.btnPRIO40.AllowAllUp = True
        Me.btnPRIO40.Caption = " 40 "
        Me.btnPRIO40.GroupIndex = 3
        Me.btnPRIO40.Id = 62
        Me.btnPRIO40.Name = "btnPRIO40"
        ToolTipTitleItem99.Text = "Priorität"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Untergeordneter Kunde"
        SuperToolTip56.Items.Add(ToolTipTitleItem99)
        SuperToolTip56.Items.Add(ToolTipItem4)
        Me.btnPRIO40.SuperTip = SuperToolTip56
        Me.btnPRIO40.Tag = "KPPRIO=40"
        '
        'btnPRIO50
        '
        Me.btnPRIO50.AllowAllUp = True
        Me.btnPRIO50.Caption = " 50 "
        Me.btnPRIO50.GroupIndex = 3
        Me.btnPRIO50.Id = 63
        Me.btnPRIO50.Name = "btnPRIO50"
        ToolTipTitleItem100.Text = "Priorität"
        ToolTipItem5.LeftIndent = 6
        ToolTipItem5.Text = "schlechter Kunde"
        SuperToolTip57.Items.Add(ToolTipTitleItem100)
        SuperToolTip57.Items.Add(ToolTipItem5)
        Me.btnPRIO50.SuperTip = SuperToolTip57
        Me.btnPRIO50.Tag = "KPPRIO=50"
        '
        'btnPRIO99
        '
        Me.btnPRIO99.AllowAllUp = True
        Me.btnPRIO99.Caption = " 99 "
        Me.btnPRIO99.GroupIndex = 3
        Me.btnPRIO99.Id = 64
        Me.btnPRIO99.Name = "btnPRIO99"
        ToolTipTitleItem101.Text = "Priorität"
        ToolTipItem6.LeftIndent = 6
        ToolTipItem6.Text = "Wühlkorb"
        SuperToolTip58.Items.Add(ToolTipTitleItem101)
        SuperToolTip58.Items.Add(ToolTipItem6)
        Me.btnPRIO99.SuperTip = SuperToolTip58
        Me.btnPRIO99.Tag = "KPPRIO=99"
        '
        'btnDirekt
        '
        Me.btnDirekt.AllowAllUp = True
        Me.btnDirekt.Caption = "Direkt"
        Me.btnDirekt.GroupIndex = 3
        Me.btnDirekt.Id = 65
        Me.btnDirekt.Name = "btnDirekt"
        Me.btnDirekt.Tag = "KDKDN in (select distinct AKKDN from LJAufkopf where AKAEW in (50,51,52,53,54,100) u" &
    "nion select distinct AKKDN from VJAufkopf where AKAEW in (50,51,52,53,54,100))"
        '
        'btnNoB2B
        '
        Me.btnNoB2B.AllowAllUp = True
        Me.btnNoB2B.Caption = "No B2B"
        Me.btnNoB2B.GroupIndex = 3
        Me.btnNoB2B.Id = 67
        Me.btnNoB2B.Name = "btnNoB2B"
        Me.btnNoB2B.Tag = "KBANZ<1"
        '
        'btnAE_ohne
        '
        Me.btnAE_ohne.AllowAllUp = True
        Me.btnAE_ohne.Caption = "AE = 0 €"
        Me.btnAE_ohne.GroupIndex = 5
        Me.btnAE_ohne.Id = 71
        Me.btnAE_ohne.Name = "btnAE_ohne"
        Me.btnAE_ohne.Tag = "SAI_1=0 or SAI_1 is null"
        '
        'btnGEOohne
        '
        Me.btnGEOohne.Caption = "Ohne GeoCode"
        Me.btnGEOohne.Id = 72
        Me.btnGEOohne.Name = "btnGEOohne"
        Me.btnGEOohne.Tag = "KDGEOLAT=0 or KDGEOLNG=0"
        '
        'bntNoNOS
        '
        Me.bntNoNOS.AllowAllUp = True
        Me.bntNoNOS.Caption = "No NOS"
        Me.bntNoNOS.GroupIndex = 3
        Me.bntNoNOS.Id = 73
        Me.bntNoNOS.Name = "bntNoNOS"
        Me.bntNoNOS.Tag = "NOS_ANT<5"
        '
        'btnNOS2
        '
        Me.btnNOS2.AllowAllUp = True
        Me.btnNOS2.Caption = "NOS"
        Me.btnNOS2.GroupIndex = 3
        Me.btnNOS2.Id = 74
        Me.btnNOS2.Name = "btnNOS2"
        Me.btnNOS2.Tag = "NOS_ANT>=5"
        '
        'btnAE_LJVJ0
        '
        Me.btnAE_LJVJ0.AllowAllUp = True
        Me.btnAE_LJVJ0.Caption = "LJ + VJ = 0"
        Me.btnAE_LJVJ0.GroupIndex = 4
        Me.btnAE_LJVJ0.Id = 75
        Me.btnAE_LJVJ0.Name = "btnAE_LJVJ0"
        Me.btnAE_LJVJ0.Tag = "SAI_1 is null and SAI_2 is null"
        '
        'btnZoomOut
        '
        Me.btnZoomOut.Caption = "Zoom Out"
        Me.btnZoomOut.Id = 76
        Me.btnZoomOut.ImageOptions.Image = CType(resources.GetObject("btnZoomOut.ImageOptions.Image"), System.Drawing.Image)
        Me.btnZoomOut.ImageOptions.LargeImage = CType(resources.GetObject("btnZoomOut.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnZoomOut.Name = "btnZoomOut"
        '
        'btnZoomIn
        '
        Me.btnZoomIn.Caption = "Zoom In"
        Me.btnZoomIn.Id = 77
        Me.btnZoomIn.ImageOptions.Image = CType(resources.GetObject("btnZoomIn.ImageOptions.Image"), System.Drawing.Image)
        Me.btnZoomIn.ImageOptions.LargeImage = CType(resources.GetObject("btnZoomIn.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnZoomIn.Name = "btnZoomIn"
        '
        'btnLND_DE
        '
        Me.btnLND_DE.AllowAllUp = True
        Me.btnLND_DE.Caption = "Deutschland"
        Me.btnLND_DE.GroupIndex = 11
        Me.btnLND_DE.Id = 78
        Me.btnLND_DE.Name = "btnLND_DE"
        Me.btnLND_DE.Tag = "KDLND='DE' "
        '
        'btnLND_AT
        '
        Me.btnLND_AT.AllowAllUp = True
        Me.btnLND_AT.Caption = "Österreich"
        Me.btnLND_AT.GroupIndex = 11
        Me.btnLND_AT.Id = 79
        Me.btnLND_AT.Name = "btnLND_AT"
        Me.btnLND_AT.Tag = "KDLND='AT' "
        '
        'btnLND_NL
        '
        Me.btnLND_NL.AllowAllUp = True
        Me.btnLND_NL.Caption = "Niederlande"
        Me.btnLND_NL.GroupIndex = 11
        Me.btnLND_NL.Id = 80
        Me.btnLND_NL.Name = "btnLND_NL"
        Me.btnLND_NL.Tag = "KDLND='NL' "
        '
        'btnLND_CH
        '
        Me.btnLND_CH.AllowAllUp = True
        Me.btnLND_CH.Caption = "Schweiz"
        Me.btnLND_CH.GroupIndex = 11
        Me.btnLND_CH.Id = 81
        Me.btnLND_CH.Name = "btnLND_CH"
        Me.btnLND_CH.Tag = "KDLND='CH' "
        '
        'btnLND_BE
        '
        Me.btnLND_BE.AllowAllUp = True
        Me.btnLND_BE.Caption = "Belgien"
        Me.btnLND_BE.GroupIndex = 11
        Me.btnLND_BE.Id = 82
        Me.btnLND_BE.Name = "btnLND_BE"
        Me.btnLND_BE.Tag = "KDLND='BE' "
        '
        'btnLND_IT
        '
        Me.btnLND_IT.AllowAllUp = True
        Me.btnLND_IT.Caption = "Italien"
        Me.btnLND_IT.GroupIndex = 11
        Me.btnLND_IT.Id = 83
        Me.btnLND_IT.Name = "btnLND_IT"
        Me.btnLND_IT.Tag = "KDLND='IT' "
        '
        'btnLND_FR
        '
        Me.btnLND_FR.AllowAllUp = True
        Me.btnLND_FR.Caption = "Frankreich"
        Me.btnLND_FR.GroupIndex = 11
        Me.btnLND_FR.Id = 84
        Me.btnLND_FR.Name = "btnLND_FR"
        Me.btnLND_FR.Tag = "KDLND='FR' "
        '
        'btnLND_ES
        '
        Me.btnLND_ES.AllowAllUp = True
        Me.btnLND_ES.Caption = "Spanien"
        Me.btnLND_ES.GroupIndex = 11
        Me.btnLND_ES.Id = 85
        Me.btnLND_ES.Name = "btnLND_ES"
        Me.btnLND_ES.Tag = "KDLND='ES' "
        '
        'btnLND_CA
        '
        Me.btnLND_CA.AllowAllUp = True
        Me.btnLND_CA.Caption = "Canada"
        Me.btnLND_CA.GroupIndex = 11
        Me.btnLND_CA.Id = 86
        Me.btnLND_CA.Name = "btnLND_CA"
        Me.btnLND_CA.Tag = "KDLND='CA' "
        '
        'btnPGR_MM
        '
        Me.btnPGR_MM.AllowAllUp = True
        Me.btnPGR_MM.Caption = "Mix&&Match"
        Me.btnPGR_MM.GroupIndex = 6
        Me.btnPGR_MM.Id = 87
        Me.btnPGR_MM.Name = "btnPGR_MM"
        Me.btnPGR_MM.Tag = resources.GetString("btnPGR_MM.Tag")
        '
        'btnPGR_BEA
        '
        Me.btnPGR_BEA.AllowAllUp = True
        Me.btnPGR_BEA.Caption = "Beautyform"
        Me.btnPGR_BEA.GroupIndex = 6
        Me.btnPGR_BEA.Id = 88
        Me.btnPGR_BEA.Name = "btnPGR_BEA"
        Me.btnPGR_BEA.Tag = resources.GetString("btnPGR_BEA.Tag")
        '
        'btnLND_FI
        '
        Me.btnLND_FI.AllowAllUp = True
        Me.btnLND_FI.Caption = "Finnland"
        Me.btnLND_FI.GroupIndex = 11
        Me.btnLND_FI.Id = 89
        Me.btnLND_FI.Name = "btnLND_FI"
        Me.btnLND_FI.Tag = "KDLND='FI' "
        '
        'btnLND_SE
        '
        Me.btnLND_SE.AllowAllUp = True
        Me.btnLND_SE.Caption = "Schweden"
        Me.btnLND_SE.GroupIndex = 11
        Me.btnLND_SE.Id = 90
        Me.btnLND_SE.Name = "btnLND_SE"
        Me.btnLND_SE.Tag = "KDLND='SE' "
        '
        'btnLND_DK
        '
        Me.btnLND_DK.AllowAllUp = True
        Me.btnLND_DK.Caption = "Dänemark"
        Me.btnLND_DK.GroupIndex = 11
        Me.btnLND_DK.Id = 91
        Me.btnLND_DK.Name = "btnLND_DK"
        Me.btnLND_DK.Tag = "KDLND='DK' "
        '
        'btnLND_NO
        '
        Me.btnLND_NO.AllowAllUp = True
        Me.btnLND_NO.Caption = "Norwegen"
        Me.btnLND_NO.GroupIndex = 11
        Me.btnLND_NO.Id = 92
        Me.btnLND_NO.Name = "btnLND_NO"
        Me.btnLND_NO.Tag = "KDLND='NO' "
        '
        'btnLND_AU
        '
        Me.btnLND_AU.AllowAllUp = True
        Me.btnLND_AU.Caption = "Australien"
        Me.btnLND_AU.GroupIndex = 11
        Me.btnLND_AU.Id = 93
        Me.btnLND_AU.Name = "btnLND_AU"
        Me.btnLND_AU.Tag = "KDLND='AU' "
        '
        'btnLND_Ausland
        '
        Me.btnLND_Ausland.AllowAllUp = True
        Me.btnLND_Ausland.Caption = "Ausland"
        Me.btnLND_Ausland.GroupIndex = 11
        Me.btnLND_Ausland.Id = 94
        Me.btnLND_Ausland.Name = "btnLND_Ausland"
        Me.btnLND_Ausland.Tag = "KDLND<>'DE' "
        '
        'btnPGR_MAS
        '
        Me.btnPGR_MAS.AllowAllUp = True
        Me.btnPGR_MAS.Caption = "Mastectomie"
        Me.btnPGR_MAS.GroupIndex = 6
        Me.btnPGR_MAS.Id = 95
        Me.btnPGR_MAS.Name = "btnPGR_MAS"
        Me.btnPGR_MAS.Tag = resources.GetString("btnPGR_MAS.Tag")
        '
        'btnPGR_Strand1
        '
        Me.btnPGR_Strand1.AllowAllUp = True
        Me.btnPGR_Strand1.Caption = "Strand"
        Me.btnPGR_Strand1.GroupIndex = 6
        Me.btnPGR_Strand1.Id = 96
        Me.btnPGR_Strand1.Name = "btnPGR_Strand1"
        Me.btnPGR_Strand1.Tag = resources.GetString("btnPGR_Strand1.Tag")
        '
        'btnPGR_12C
        '
        Me.btnPGR_12C.AllowAllUp = True
        Me.btnPGR_12C.Caption = "½ Corsage"
        Me.btnPGR_12C.GroupIndex = 6
        Me.btnPGR_12C.Id = 97
        Me.btnPGR_12C.Name = "btnPGR_12C"
        Me.btnPGR_12C.Tag = resources.GetString("btnPGR_12C.Tag")
        '
        'btnOPT_Refresh
        '
        Me.btnOPT_Refresh.AllowAllUp = True
        Me.btnOPT_Refresh.GroupIndex = 1
        Me.btnOPT_Refresh.Id = 98
        Me.btnOPT_Refresh.ImageOptions.Image = CType(resources.GetObject("btnOPT_Refresh.ImageOptions.Image"), System.Drawing.Image)
        Me.btnOPT_Refresh.Name = "btnOPT_Refresh"
        '
        'btnLND_GB
        '
        Me.btnLND_GB.AllowAllUp = True
        Me.btnLND_GB.Caption = "England"
        Me.btnLND_GB.GroupIndex = 11
        Me.btnLND_GB.Id = 99
        Me.btnLND_GB.Name = "btnLND_GB"
        Me.btnLND_GB.Tag = "KDLND='GB' "
        '
        'btnLND_PL
        '
        Me.btnLND_PL.AllowAllUp = True
        Me.btnLND_PL.Caption = "Polen"
        Me.btnLND_PL.GroupIndex = 11
        Me.btnLND_PL.Id = 100
        Me.btnLND_PL.Name = "btnLND_PL"
        Me.btnLND_PL.Tag = "KDLND='PL' "
        '
        'btnLND_CZ
        '
        Me.btnLND_CZ.AllowAllUp = True
        Me.btnLND_CZ.Caption = "Tschechien"
        Me.btnLND_CZ.GroupIndex = 11
        Me.btnLND_CZ.Id = 101
        Me.btnLND_CZ.Name = "btnLND_CZ"
        Me.btnLND_CZ.Tag = "KDLND='CZ' "
        '
        'txtEAN
        '
        Me.txtEAN.Caption = "EAN"
        Me.txtEAN.Edit = Me.RepositoryItemTextEdit1
        Me.txtEAN.EditWidth = 120
        Me.txtEAN.Id = 110
        Me.txtEAN.Name = "txtEAN"
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'pagSuche
        '
        Me.pagSuche.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.grpOptionen, Me.grpGEOMAP, Me.grpMerkmale, Me.grpAE_Vergleich, Me.grpAE, Me.grpPGR})
        Me.pagSuche.ImageOptions.Image = CType(resources.GetObject("pagSuche.ImageOptions.Image"), System.Drawing.Image)
        Me.pagSuche.Name = "pagSuche"
        Me.pagSuche.Text = "Suche"
        '
        'grpOptionen
        '
        Me.grpOptionen.AllowTextClipping = False
        Me.grpOptionen.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.grpOptionen.ItemLinks.Add(Me.btnOPT_TXTsearch)
        Me.grpOptionen.ItemLinks.Add(Me.btnOPT_Fontsize)
        Me.grpOptionen.ItemLinks.Add(Me.btnOPT_Autofilter)
        Me.grpOptionen.ItemLinks.Add(Me.btnOPT_Refresh)
        Me.grpOptionen.ItemLinks.Add(Me.btnOPT_Liste)
        Me.grpOptionen.ItemLinks.Add(Me.btnOPT_Adresse)
        Me.grpOptionen.Name = "grpOptionen"
        Me.grpOptionen.Text = "Optionen"
        '
        'grpGEOMAP
        '
        Me.grpGEOMAP.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.grpGEOMAP.ItemLinks.Add(Me.btnGoogleMap)
        Me.grpGEOMAP.ItemLinks.Add(Me.btnGoogleHybridMap)
        Me.grpGEOMAP.ItemLinks.Add(Me.btnBingHybridMap)
        Me.grpGEOMAP.ItemLinks.Add(Me.btnZoomOut)
        Me.grpGEOMAP.ItemLinks.Add(Me.btnZoomIn)
        Me.grpGEOMAP.Name = "grpGEOMAP"
        Me.grpGEOMAP.Tag = "NOCOUNT"
        Me.grpGEOMAP.Text = "Map Layer"
        '
        'grpMerkmale
        '
        Me.grpMerkmale.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.grpMerkmale.ItemLinks.Add(Me.btnMahnkunden)
        Me.grpMerkmale.ItemLinks.Add(Me.BarCheckItem2)
        Me.grpMerkmale.ItemLinks.Add(Me.btnSOPO)
        Me.grpMerkmale.ItemLinks.Add(Me.btnRechnungPDF)
        Me.grpMerkmale.ItemLinks.Add(Me.btnAE_Neukunden)
        Me.grpMerkmale.ItemLinks.Add(Me.btnWiederbesteller)
        Me.grpMerkmale.ItemLinks.Add(Me.btnEDI)
        Me.grpMerkmale.ItemLinks.Add(Me.btnB2B)
        Me.grpMerkmale.ItemLinks.Add(Me.btnNoB2B)
        Me.grpMerkmale.ItemLinks.Add(Me.btnDirekt)
        Me.grpMerkmale.ItemLinks.Add(Me.btnNOS2)
        Me.grpMerkmale.ItemLinks.Add(Me.bntNoNOS)
        Me.grpMerkmale.Name = "grpMerkmale"
        Me.grpMerkmale.Tag = "NOCOUNT"
        Me.grpMerkmale.Text = "Merkmale"
        '
        'grpAE_Vergleich
        '
        Me.grpAE_Vergleich.AllowTextClipping = False
        Me.grpAE_Vergleich.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.grpAE_Vergleich.ItemLinks.Add(Me.btnAE_LJ_GT_VJ)
        Me.grpAE_Vergleich.ItemLinks.Add(Me.btnAE_LJ_LE_VJ)
        Me.grpAE_Vergleich.ItemLinks.Add(Me.btnAE_LJVJ0)
        Me.grpAE_Vergleich.Name = "grpAE_Vergleich"
        Me.grpAE_Vergleich.Tag = "NOCOUNT"
        Me.grpAE_Vergleich.Text = "AE Vergleich"
        '
        'grpAE
        '
        Me.grpAE.AllowTextClipping = False
        Me.grpAE.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.grpAE.ItemLinks.Add(Me.btnAE_ab_0)
        Me.grpAE.ItemLinks.Add(Me.btnAE_ohne)
        Me.grpAE.ItemLinks.Add(Me.btnAE_bis_1000)
        Me.grpAE.ItemLinks.Add(Me.btnAE_ab_1)
        Me.grpAE.ItemLinks.Add(Me.btnAE_ab_5)
        Me.grpAE.ItemLinks.Add(Me.btnAE_ab_10)
        Me.grpAE.Name = "grpAE"
        Me.grpAE.Tag = "NOCOUNT"
        Me.grpAE.Text = "Auftragseingang SAI_1"
        '
        'grpPGR
        '
        Me.grpPGR.AllowTextClipping = False
        Me.grpPGR.ItemLinks.Add(Me.btnPGR_MM)
        Me.grpPGR.ItemLinks.Add(Me.btnPGR_Kinder)
        Me.grpPGR.ItemLinks.Add(Me.btnPGR_BEA)
        Me.grpPGR.ItemLinks.Add(Me.btnPGR_MAS)
        Me.grpPGR.ItemLinks.Add(Me.btnPGR_Strand1)
        Me.grpPGR.ItemLinks.Add(Me.btnPGR_12C)
        Me.grpPGR.Name = "grpPGR"
        Me.grpPGR.Tag = "NOCOUNT"
        Me.grpPGR.Text = "Produktgruppe"
        '
        'pagFilter
        '
        Me.pagFilter.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rpgPBR, Me.rpgEAN, Me.rpgLND, Me.rpgUVTR})
        Me.pagFilter.ImageOptions.Image = CType(resources.GetObject("pagFilter.ImageOptions.Image"), System.Drawing.Image)
        Me.pagFilter.Name = "pagFilter"
        Me.pagFilter.Text = "Filter"
        '
        'rpgPBR
        '
        Me.rpgPBR.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgPBR.ItemLinks.Add(Me.btnMAR_1)
        Me.rpgPBR.ItemLinks.Add(Me.btnMAR_2)
        Me.rpgPBR.ItemLinks.Add(Me.btnMAR_3)
        Me.rpgPBR.ItemLinks.Add(Me.btnMAR_4)
    End Sub

End Class
End Namespace

Namespace AIS
Partial Class ctlS_Kundenstatistik
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ctlS_Kundenstatistik))
        Dim SuperToolTip32 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem32 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip33 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem33 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip34 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem34 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip35 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem35 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip36 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem36 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip37 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem37 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip38 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem38 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip39 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem39 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip40 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem40 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip41 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem41 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip42 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem42 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip43 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem43 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip44 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem44 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip45 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem45 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip46 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem46 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip47 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem47 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip48 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem48 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip49 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem49 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip50 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem50 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip51 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem51 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip52 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem52 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip53 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem53 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip54 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem54 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip55 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem55 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip56 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem56 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip57 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem57 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip58 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem58 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipTitleItem59 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip59 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem60 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip60 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem61 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip61 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem62 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip62 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem63 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip63 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem64 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip64 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem65 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip65 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem66 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip66 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem67 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip67 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem68 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip68 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem69 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip69 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem70 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip70 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem71 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip71 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem72 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()

        btnSIZ_48.Name = "btnSIZ_48"
        ToolTipTitleItem32.Appearance.Image = CType(resources.GetObject("resource.Image28"), System.Drawing.Image)
        ToolTipTitleItem32.Appearance.Options.UseImage = True
        ToolTipTitleItem32.ImageOptions.Image = CType(resources.GetObject("resource.Image29"), System.Drawing.Image)
        ToolTipTitleItem32.Text = "48"
        SuperToolTip32.Items.Add(ToolTipTitleItem32)
        btnSIZ_48.SuperTip = SuperToolTip32
        btnSIZ_48.Tag = "ATLATL in (select ATLATL from ALGTBL where ATLATL in (@ATLATL) and GGRGRO like '%48%')"
        btnSIZ_M.Caption = " M"
        btnSIZ_M.Id = 47
        btnSIZ_M.Name = "btnSIZ_M"
        ToolTipTitleItem33.Appearance.Image = CType(resources.GetObject("resource.Image30"), System.Drawing.Image)
        ToolTipTitleItem33.Appearance.Options.UseImage = True
        ToolTipTitleItem33.ImageOptions.Image = CType(resources.GetObject("resource.Image31"), System.Drawing.Image)
        ToolTipTitleItem33.Text = "Medium"
        SuperToolTip33.Items.Add(ToolTipTitleItem33)
        btnSIZ_M.SuperTip = SuperToolTip33
        btnSIZ_M.Tag = "ATLATL in (select ATLATL from ALGTBL where ATLATL in (@ATLATL) and GGRGRO like '%M   %')"
        btnSIZ_38.Caption = "38"
        btnSIZ_38.Id = 48
        btnSIZ_38.Name = "btnSIZ_38"
        ToolTipTitleItem34.Appearance.Image = CType(resources.GetObject("resource.Image32"), System.Drawing.Image)
        ToolTipTitleItem34.Appearance.Options.UseImage = True
        ToolTipTitleItem34.ImageOptions.Image = CType(resources.GetObject("resource.Image33"), System.Drawing.Image)
        ToolTipTitleItem34.Text = "38"
        SuperToolTip34.Items.Add(ToolTipTitleItem34)
        btnSIZ_38.SuperTip = SuperToolTip34
        btnSIZ_38.Tag = "ATLATL in (select ATLATL from ALGTBL where ATLATL in (@ATLATL) and GGRGRO like '%38%')"
        btnSIZ_50.Caption = "50"
        btnSIZ_50.Id = 49
        btnSIZ_50.Name = "btnSIZ_50"
        ToolTipTitleItem35.Appearance.Image = CType(resources.GetObject("resource.Image34"), System.Drawing.Image)
        ToolTipTitleItem35.Appearance.Options.UseImage = True
        ToolTipTitleItem35.ImageOptions.Image = CType(resources.GetObject("resource.Image35"), System.Drawing.Image)
        ToolTipTitleItem35.Text = "50"
        SuperToolTip35.Items.Add(ToolTipTitleItem35)
        btnSIZ_50.SuperTip = SuperToolTip35
        btnSIZ_50.Tag = "ATLATL in (select ATLATL from ALGTBL where ATLATL in (@ATLATL) and GGRGRO like '%50%')"
        btnSIZ_L.Caption = " L"
        btnSIZ_L.Id = 50
        btnSIZ_L.Name = "btnSIZ_L"
        ToolTipTitleItem36.Appearance.Image = CType(resources.GetObject("resource.Image36"), System.Drawing.Image)
        ToolTipTitleItem36.Appearance.Options.UseImage = True
        ToolTipTitleItem36.ImageOptions.Image = CType(resources.GetObject("resource.Image37"), System.Drawing.Image)
        ToolTipTitleItem36.Text = "Large"
        SuperToolTip36.Items.Add(ToolTipTitleItem36)
        btnSIZ_L.SuperTip = SuperToolTip36
        btnSIZ_L.Tag = "ATLATL in (select ATLATL from ALGTBL where ATLATL in (@ATLATL) and GGRGRO like '%L   %')"
        btnSIZ_40.Caption = "40"
        btnSIZ_40.Id = 51
        btnSIZ_40.Name = "btnSIZ_40"
        ToolTipTitleItem37.Appearance.Image = CType(resources.GetObject("resource.Image38"), System.Drawing.Image)
        ToolTipTitleItem37.Appearance.Options.UseImage = True
        ToolTipTitleItem37.ImageOptions.Image = CType(resources.GetObject("resource.Image39"), System.Drawing.Image)
        ToolTipTitleItem37.Text = "40"
        SuperToolTip37.Items.Add(ToolTipTitleItem37)
        btnSIZ_40.SuperTip = SuperToolTip37
        btnSIZ_40.Tag = "ATLATL in (select ATLATL from ALGTBL where ATLATL in (@ATLATL) and GGRGRO like '%40%')"
        btnSIZ_52.Caption = "52"
        btnSIZ_52.Id = 52
        btnSIZ_52.Name = "btnSIZ_52"
        ToolTipTitleItem38.Appearance.Image = CType(resources.GetObject("resource.Image40"), System.Drawing.Image)
        ToolTipTitleItem38.Appearance.Options.UseImage = True
        ToolTipTitleItem38.ImageOptions.Image = CType(resources.GetObject("resource.Image41"), System.Drawing.Image)
        ToolTipTitleItem38.Text = "52"
        SuperToolTip38.Items.Add(ToolTipTitleItem38)
        btnSIZ_52.SuperTip = SuperToolTip38
        btnSIZ_52.Tag = "ATLATL in (select ATLATL from ALGTBL where ATLATL in (@ATLATL) and GGRGRO like '%52%')"
        btnSIZ_54.Caption = "54"
        btnSIZ_54.Id = 53
        btnSIZ_54.Name = "btnSIZ_54"
        ToolTipTitleItem39.Appearance.Image = CType(resources.GetObject("resource.Image42"), System.Drawing.Image)
        ToolTipTitleItem39.Appearance.Options.UseImage = True
        ToolTipTitleItem39.ImageOptions.Image = CType(resources.GetObject("resource.Image43"), System.Drawing.Image)
        ToolTipTitleItem39.Text = "54"
        SuperToolTip39.Items.Add(ToolTipTitleItem39)
        btnSIZ_54.SuperTip = SuperToolTip39
        btnSIZ_54.Tag = "ATLATL in (select ATLATL from ALGTBL where ATLATL in (@ATLATL) and GGRGRO like '%54%')"
        btnSIZ_42.Caption = " 42"
        btnSIZ_42.Id = 54
        btnSIZ_42.Name = "btnSIZ_42"
        ToolTipTitleItem40.Appearance.Image = CType(resources.GetObject("resource.Image44"), System.Drawing.Image)
        ToolTipTitleItem40.Appearance.Options.UseImage = True
        ToolTipTitleItem40.ImageOptions.Image = CType(resources.GetObject("resource.Image45"), System.Drawing.Image)
        ToolTipTitleItem40.Text = "42"
        SuperToolTip40.Items.Add(ToolTipTitleItem40)
        btnSIZ_42.SuperTip = SuperToolTip40
        btnSIZ_42.Tag = "ATLATL in (select ATLATL from ALGTBL where ATLATL in (@ATLATL) and GGRGRO like '%42%')"
        btnSIZ_44.Caption = "44"
        btnSIZ_44.Id = 55
        btnSIZ_44.Name = "btnSIZ_44"
        ToolTipTitleItem41.Appearance.Image = CType(resources.GetObject("resource.Image46"), System.Drawing.Image)
        ToolTipTitleItem41.Appearance.Options.UseImage = True
        ToolTipTitleItem41.ImageOptions.Image = CType(resources.GetObject("resource.Image47"), System.Drawing.Image)
        ToolTipTitleItem41.Text = "44"
        SuperToolTip41.Items.Add(ToolTipTitleItem41)
        btnSIZ_44.SuperTip = SuperToolTip41
        btnSIZ_44.Tag = "ATLATL in (select ATLATL from ALGTBL where ATLATL in (@ATLATL) and GGRGRO like '%44%')"
        btnSIZ_XXL.Caption = "XXL"
        btnSIZ_XXL.Id = 56
        btnSIZ_XXL.Name = "btnSIZ_XXL"
        ToolTipTitleItem42.Appearance.Image = CType(resources.GetObject("resource.Image48"), System.Drawing.Image)
        ToolTipTitleItem42.Appearance.Options.UseImage = True
        ToolTipTitleItem42.ImageOptions.Image = CType(resources.GetObject("resource.Image49"), System.Drawing.Image)
        ToolTipTitleItem42.Text = "Double" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Extra" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Large"
        SuperToolTip42.Items.Add(ToolTipTitleItem42)
        btnSIZ_XXL.SuperTip = SuperToolTip42
        btnSIZ_XXL.Tag = "ATLATL in (select ATLATL from ALGTBL where ATLATL in (@ATLATL) and GGRGRO like '%XXL %')"
        btnSIZ_56.Caption = "56"
        btnSIZ_56.Id = 57
        btnSIZ_56.Name = "btnSIZ_56"
        ToolTipTitleItem43.Appearance.Image = CType(resources.GetObject("resource.Image50"), System.Drawing.Image)
        ToolTipTitleItem43.Appearance.Options.UseImage = True
        ToolTipTitleItem43.ImageOptions.Image = CType(resources.GetObject("resource.Image51"), System.Drawing.Image)
        ToolTipTitleItem43.Text = "56 -" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "60"
        SuperToolTip43.Items.Add(ToolTipTitleItem43)
        btnSIZ_56.SuperTip = SuperToolTip43
        btnSIZ_56.Tag = "ATLATL in (select ATLATL from ALGTBL where ATLATL in (@ATLATL) and (GGRGRO like '%56%' " &
    "or GGRGRO like '%58%' or GGRGRO like '%60%'))"
        btnSIZ_XL.Caption = "XL"
        btnSIZ_XL.Id = 58
        btnSIZ_XL.Name = "btnSIZ_XL"
        ToolTipTitleItem44.Appearance.Image = CType(resources.GetObject("resource.Image52"), System.Drawing.Image)
        ToolTipTitleItem44.Appearance.Options.UseImage = True
        ToolTipTitleItem44.ImageOptions.Image = CType(resources.GetObject("resource.Image53"), System.Drawing.Image)
        ToolTipTitleItem44.Text = "Extra" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Large"
        SuperToolTip44.Items.Add(ToolTipTitleItem44)
        btnSIZ_XL.SuperTip = SuperToolTip44
        btnSIZ_XL.Tag = "ATLATL in (select ATLATL from ALGTBL where ATLATL in (@ATLATL) and GGRGRO like '%XL  " &
    "%')"
        btnSIZ_3XL.Caption = "3XL"
        btnSIZ_3XL.Id = 59
        btnSIZ_3XL.Name = "btnSIZ_3XL"
        ToolTipTitleItem45.Appearance.Image = CType(resources.GetObject("resource.Image54"), System.Drawing.Image)
        ToolTipTitleItem45.Appearance.Options.UseImage = True
        ToolTipTitleItem45.ImageOptions.Image = CType(resources.GetObject("resource.Image55"), System.Drawing.Image)
        ToolTipTitleItem45.Text = "3XL - " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "8XL"
        SuperToolTip45.Items.Add(ToolTipTitleItem45)
        btnSIZ_3XL.SuperTip = SuperToolTip45
        btnSIZ_3XL.Tag = resources.GetString("btnSIZ_3XL.Tag")
        btnSCM_Albrecht.AllowAllUp = True
        btnSCM_Albrecht.Caption = "Berger"
        btnSCM_Albrecht.GroupIndex = 2
        btnSCM_Albrecht.Id = 60
        btnSCM_Albrecht.Name = "btnSCM_Albrecht"
        ToolTipTitleItem46.Appearance.Image = CType(resources.GetObject("resource.Image56"), System.Drawing.Image)
        ToolTipTitleItem46.Appearance.Options.UseImage = True
        ToolTipTitleItem46.ImageOptions.Image = CType(resources.GetObject("resource.Image57"), System.Drawing.Image)
        ToolTipTitleItem46.Text = "Anna Berger"
        SuperToolTip46.Items.Add(ToolTipTitleItem46)
        btnSCM_Albrecht.SuperTip = SuperToolTip46
        btnSCM_Albrecht.Tag = "TEISCM in ('ADEG', 'AALB')"
        btnSCM_Dirauf.AllowAllUp = True
        btnSCM_Dirauf.Caption = "Hahn"
        btnSCM_Dirauf.GroupIndex = 2
        btnSCM_Dirauf.Id = 61
        btnSCM_Dirauf.Name = "btnSCM_Dirauf"
        ToolTipTitleItem47.Appearance.Image = CType(resources.GetObject("resource.Image58"), System.Drawing.Image)
        ToolTipTitleItem47.Appearance.Options.UseImage = True
        ToolTipTitleItem47.ImageOptions.Image = CType(resources.GetObject("resource.Image59"), System.Drawing.Image)
        ToolTipTitleItem47.Text = "Doris Hahn"
        SuperToolTip47.Items.Add(ToolTipTitleItem47)
        btnSCM_Dirauf.SuperTip = SuperToolTip47
        btnSCM_Dirauf.Tag = "TEISCM = 'MDIR'"
        btnSCM_Duschner.AllowAllUp = True
        btnSCM_Duschner.Caption = "Lang"
        btnSCM_Duschner.GroupIndex = 2
        btnSCM_Duschner.Id = 62
        btnSCM_Duschner.Name = "btnSCM_Duschner"
        ToolTipTitleItem48.Appearance.Image = CType(resources.GetObject("resource.Image60"), System.Drawing.Image)
        ToolTipTitleItem48.Appearance.Options.UseImage = True
        ToolTipTitleItem48.ImageOptions.Image = CType(resources.GetObject("resource.Image61"), System.Drawing.Image)
        ToolTipTitleItem48.Text = "Eva Lang"
        SuperToolTip48.Items.Add(ToolTipTitleItem48)
        btnSCM_Duschner.SuperTip = SuperToolTip48
        btnSCM_Duschner.Tag = "TEISCM = 'EDUS'"
        btnSCM_Linhardt.AllowAllUp = True
        btnSCM_Linhardt.Caption = "Brandt"
        btnSCM_Linhardt.GroupIndex = 2
        btnSCM_Linhardt.Id = 63
        btnSCM_Linhardt.Name = "btnSCM_Linhardt"
        ToolTipTitleItem49.Appearance.Image = CType(resources.GetObject("resource.Image62"), System.Drawing.Image)
        ToolTipTitleItem49.Appearance.Options.UseImage = True
        ToolTipTitleItem49.ImageOptions.Image = CType(resources.GetObject("resource.Image63"), System.Drawing.Image)
        ToolTipTitleItem49.Text = "Bea Brandt"
        SuperToolTip49.Items.Add(ToolTipTitleItem49)
        btnSCM_Linhardt.SuperTip = SuperToolTip49
        btnSCM_Linhardt.Tag = "TEISCM = 'BLIN'"
        btnSCM_Pachelbel.AllowAllUp = True
        btnSCM_Pachelbel.Caption = "Frank"
        btnSCM_Pachelbel.GroupIndex = 2
        btnSCM_Pachelbel.Id = 64
        btnSCM_Pachelbel.Name = "btnSCM_Pachelbel"
        ToolTipTitleItem50.Appearance.Image = CType(resources.GetObject("resource.Image64"), System.Drawing.Image)
        ToolTipTitleItem50.Appearance.Options.UseImage = True
        ToolTipTitleItem50.ImageOptions.Image = CType(resources.GetObject("resource.Image65"), System.Drawing.Image)
        ToolTipTitleItem50.Text = "Karla Frank"
        SuperToolTip50.Items.Add(ToolTipTitleItem50)
        btnSCM_Pachelbel.SuperTip = SuperToolTip50
        btnSCM_Pachelbel.Tag = "TEISCM = 'KPAC'"
        btnSCM_Poser.AllowAllUp = True
        btnSCM_Poser.Caption = "Graf"
        btnSCM_Poser.GroupIndex = 2
        btnSCM_Poser.Id = 65
        btnSCM_Poser.Name = "btnSCM_Poser"
        ToolTipTitleItem51.Appearance.Image = CType(resources.GetObject("resource.Image66"), System.Drawing.Image)
        ToolTipTitleItem51.Appearance.Options.UseImage = True
        ToolTipTitleItem51.ImageOptions.Image = CType(resources.GetObject("resource.Image67"), System.Drawing.Image)
        ToolTipTitleItem51.Text = "Tina Graf"
        SuperToolTip51.Items.Add(ToolTipTitleItem51)
        btnSCM_Poser.SuperTip = SuperToolTip51
        btnSCM_Poser.Tag = "TEISCM = 'TPOS'"
        btnSCM_Rauch.AllowAllUp = True
        btnSCM_Rauch.Caption = "Haas"
        btnSCM_Rauch.GroupIndex = 2
        btnSCM_Rauch.Id = 66
        btnSCM_Rauch.Name = "btnSCM_Rauch"
        ToolTipTitleItem52.Appearance.Image = CType(resources.GetObject("resource.Image68"), System.Drawing.Image)
        ToolTipTitleItem52.Appearance.Options.UseImage = True
        ToolTipTitleItem52.ImageOptions.Image = CType(resources.GetObject("resource.Image69"), System.Drawing.Image)
        ToolTipTitleItem52.Text = "Maria Haas"
        SuperToolTip52.Items.Add(ToolTipTitleItem52)
        btnSCM_Rauch.SuperTip = SuperToolTip52
        btnSCM_Rauch.Tag = "TEISCM = 'MRAU'"
        btnSCM_Reißig.AllowAllUp = True
        btnSCM_Reißig.Caption = "Vogt"
        btnSCM_Reißig.GroupIndex = 2
        btnSCM_Reißig.Id = 67
        btnSCM_Reißig.Name = "btnSCM_Reißig"
        ToolTipTitleItem53.Appearance.Image = CType(resources.GetObject("resource.Image70"), System.Drawing.Image)
        ToolTipTitleItem53.Appearance.Options.UseImage = True
        ToolTipTitleItem53.ImageOptions.Image = CType(resources.GetObject("resource.Image71"), System.Drawing.Image)
        ToolTipTitleItem53.Text = "Clara Vogt"
        SuperToolTip53.Items.Add(ToolTipTitleItem53)
        btnSCM_Reißig.SuperTip = SuperToolTip53
        btnSCM_Reißig.Tag = "TEISCM = 'CREI'"
        btnSCM_Schlinger.AllowAllUp = True
        btnSCM_Schlinger.Caption = "Jäger"
        btnSCM_Schlinger.GroupIndex = 2
        btnSCM_Schlinger.Id = 68
        btnSCM_Schlinger.Name = "btnSCM_Schlinger"
        ToolTipTitleItem54.Appearance.Image = CType(resources.GetObject("resource.Image72"), System.Drawing.Image)
        ToolTipTitleItem54.Appearance.Options.UseImage = True
        ToolTipTitleItem54.ImageOptions.Image = CType(resources.GetObject("resource.Image73"), System.Drawing.Image)
        ToolTipTitleItem54.Text = "Jana Jäger"
        SuperToolTip54.Items.Add(ToolTipTitleItem54)
        btnSCM_Schlinger.SuperTip = SuperToolTip54
        btnSCM_Schlinger.Tag = "TEISCM = 'JSCH'"
        btnSCM_Schliwa.AllowAllUp = True
        btnSCM_Schliwa.Caption = "Sommer"
        btnSCM_Schliwa.GroupIndex = 2
        btnSCM_Schliwa.Id = 69
        btnSCM_Schliwa.ImageOptions.Image = CType(resources.GetObject("btnSCM_Schliwa.ImageOptions.Image"), System.Drawing.Image)
        btnSCM_Schliwa.Name = "btnSCM_Schliwa"
        ToolTipTitleItem55.Appearance.Image = CType(resources.GetObject("resource.Image74"), System.Drawing.Image)
        ToolTipTitleItem55.Appearance.Options.UseImage = True
        ToolTipTitleItem55.ImageOptions.Image = CType(resources.GetObject("resource.Image75"), System.Drawing.Image)
        ToolTipTitleItem55.Text = "Mia Sommer"
        SuperToolTip55.Items.Add(ToolTipTitleItem55)
        btnSCM_Schliwa.SuperTip = SuperToolTip55
        btnSCM_Schliwa.Tag = "TEISCM in ( 'MSOE', 'MSCH')"
        btnSCM_Wachter.AllowAllUp = True
        btnSCM_Wachter.Caption = "Winkler"
        btnSCM_Wachter.GroupIndex = 2
        btnSCM_Wachter.Id = 70
        btnSCM_Wachter.Name = "btnSCM_Wachter"
        ToolTipTitleItem56.Appearance.Image = CType(resources.GetObject("resource.Image76"), System.Drawing.Image)
        ToolTipTitleItem56.Appearance.Options.UseImage = True
        ToolTipTitleItem56.ImageOptions.Image = CType(resources.GetObject("resource.Image77"), System.Drawing.Image)
        ToolTipTitleItem56.Text = "Marta Winkler"
        SuperToolTip56.Items.Add(ToolTipTitleItem56)
        btnSCM_Wachter.SuperTip = SuperToolTip56
        btnSCM_Wachter.Tag = "TEISCM = 'MWAC'"
        btnSCM_Weinberger.AllowAllUp = True
        btnSCM_Weinberger.Caption = "Busch"
        btnSCM_Weinberger.GroupIndex = 2
        btnSCM_Weinberger.Id = 71
        btnSCM_Weinberger.Name = "btnSCM_Weinberger"
        ToolTipTitleItem57.Appearance.Image = CType(resources.GetObject("resource.Image78"), System.Drawing.Image)
        ToolTipTitleItem57.Appearance.Options.UseImage = True
        ToolTipTitleItem57.ImageOptions.Image = CType(resources.GetObject("resource.Image79"), System.Drawing.Image)
        ToolTipTitleItem57.Text = "Katrin Busch"
        SuperToolTip57.Items.Add(ToolTipTitleItem57)
        btnSCM_Weinberger.SuperTip = SuperToolTip57
        btnSCM_Weinberger.Tag = "TEISCM = 'KWEI'"
        btnOPT_TXTsearch.AllowAllUp = True
        btnOPT_TXTsearch.GroupIndex = 1
        btnOPT_TXTsearch.Id = 3
        btnOPT_TXTsearch.ImageOptions.Image = CType(resources.GetObject("btnOPT_TXTsearch.ImageOptions.Image"), System.Drawing.Image)
        btnOPT_TXTsearch.Name = "btnOPT_TXTsearch"
        ToolTipTitleItem58.Appearance.Image = CType(resources.GetObject("resource.Image80"), System.Drawing.Image)
        ToolTipTitleItem58.Appearance.Options.UseImage = True
        ToolTipTitleItem58.ImageOptions.Image = CType(resources.GetObject("resource.Image81"), System.Drawing.Image)
        ToolTipTitleItem58.Text = "Volltext" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Suche"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Diese neue Funktion" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "durchsucht die komplette" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Liste. Das Ergebnis wird" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "gefiltert und markiert." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        ToolTipTitleItem59.Appearance.Image = CType(resources.GetObject("resource.Image82"), System.Drawing.Image)
        ToolTipTitleItem59.Appearance.Options.UseImage = True
        ToolTipTitleItem59.ImageOptions.Image = CType(resources.GetObject("resource.Image83"), System.Drawing.Image)
        ToolTipTitleItem59.LeftIndent = 6
        ToolTipTitleItem59.Text = "Mehrere Suchbegriffe" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "sind gleichzeitig durch" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Leerzeichentrennung" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "möglich! " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        SuperToolTip58.Items.Add(ToolTipTitleItem58)
        SuperToolTip58.Items.Add(ToolTipItem2)
        SuperToolTip58.Items.Add(ToolTipTitleItem59)
        btnOPT_TXTsearch.SuperTip = SuperToolTip58
        btnOPT_Fontsize.AllowAllUp = True
        btnOPT_Fontsize.GroupIndex = 1
        btnOPT_Fontsize.Id = 4
        btnOPT_Fontsize.ImageOptions.Image = CType(resources.GetObject("btnOPT_Fontsize.ImageOptions.Image"), System.Drawing.Image)
        btnOPT_Fontsize.Name = "btnOPT_Fontsize"
        ToolTipTitleItem60.Appearance.Image = CType(resources.GetObject("resource.Image84"), System.Drawing.Image)
        ToolTipTitleItem60.Appearance.Options.UseImage = True
        ToolTipTitleItem60.ImageOptions.Image = CType(resources.GetObject("resource.Image85"), System.Drawing.Image)
        ToolTipTitleItem60.Text = "Große" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Schrift"
        SuperToolTip59.Items.Add(ToolTipTitleItem60)
        btnOPT_Fontsize.SuperTip = SuperToolTip59
        btnOPT_Autofilter.AllowAllUp = True
        btnOPT_Autofilter.BindableChecked = True
        btnOPT_Autofilter.Checked = True
        btnOPT_Autofilter.GroupIndex = 1
        btnOPT_Autofilter.Id = 5
        btnOPT_Autofilter.ImageOptions.Image = CType(resources.GetObject("btnOPT_Autofilter.ImageOptions.Image"), System.Drawing.Image)
        btnOPT_Autofilter.Name = "btnOPT_Autofilter"
        ToolTipTitleItem61.Appearance.Image = CType(resources.GetObject("resource.Image86"), System.Drawing.Image)
        ToolTipTitleItem61.Appearance.Options.UseImage = True
        ToolTipTitleItem61.ImageOptions.Image = CType(resources.GetObject("resource.Image87"), System.Drawing.Image)
        ToolTipTitleItem61.Text = "Spalten" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Filterzeile"
        SuperToolTip60.Items.Add(ToolTipTitleItem61)
        btnOPT_Autofilter.SuperTip = SuperToolTip60
        btnOPT_Liste.AllowAllUp = True
        btnOPT_Liste.GroupIndex = 1
        btnOPT_Liste.Id = 8
        btnOPT_Liste.ImageOptions.Image = CType(resources.GetObject("btnOPT_Liste.ImageOptions.Image"), System.Drawing.Image)
        btnOPT_Liste.Name = "btnOPT_Liste"
        ToolTipTitleItem62.Appearance.Image = CType(resources.GetObject("resource.Image88"), System.Drawing.Image)
        ToolTipTitleItem62.Appearance.Options.UseImage = True
        ToolTipTitleItem62.ImageOptions.Image = CType(resources.GetObject("resource.Image89"), System.Drawing.Image)
        ToolTipTitleItem62.Text = "Listen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ansicht"
        SuperToolTip61.Items.Add(ToolTipTitleItem62)
        btnOPT_Liste.SuperTip = SuperToolTip61
        btnOPT_Adresse.AllowAllUp = True
        btnOPT_Adresse.BindableChecked = True
        btnOPT_Adresse.Checked = True
        btnOPT_Adresse.Id = 9
        btnOPT_Adresse.ImageOptions.Image = CType(resources.GetObject("btnOPT_Adresse.ImageOptions.Image"), System.Drawing.Image)
        btnOPT_Adresse.Name = "btnOPT_Adresse"
        ToolTipTitleItem63.Appearance.Image = CType(resources.GetObject("resource.Image90"), System.Drawing.Image)
        ToolTipTitleItem63.Appearance.Options.UseImage = True
        ToolTipTitleItem63.ImageOptions.Image = CType(resources.GetObject("resource.Image91"), System.Drawing.Image)
        ToolTipTitleItem63.Text = "Anschrift"
        SuperToolTip62.Items.Add(ToolTipTitleItem63)
        btnOPT_Adresse.SuperTip = SuperToolTip62
        btnCOL_Black.Id = 11
        btnCOL_Black.ImageOptions.Image = My.Resources.Resources.btnBlack
        btnCOL_Black.Name = "btnCOL_Black"
        ToolTipTitleItem64.Appearance.Image = My.Resources.Resources.btnBlack
        ToolTipTitleItem64.Appearance.Options.UseImage = True
        ToolTipTitleItem64.ImageOptions.Image = My.Resources.Resources.btnBlack
        ToolTipTitleItem64.Text = "Schwarz" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Silber" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Grau" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        SuperToolTip63.Items.Add(ToolTipTitleItem64)
        btnCOL_Black.SuperTip = SuperToolTip63
        btnCOL_Black.Tag = resources.GetString("btnCOL_Black.Tag")
        btnCOL_Yellow.Id = 12
        btnCOL_Yellow.ImageOptions.Image = My.Resources.Resources.btnYellow
        btnCOL_Yellow.Name = "btnCOL_Yellow"
        ToolTipTitleItem65.Appearance.Image = My.Resources.Resources.btnYellow
        ToolTipTitleItem65.Appearance.Options.UseImage = True
        ToolTipTitleItem65.ImageOptions.Image = My.Resources.Resources.btnYellow
        ToolTipTitleItem65.Text = "Gelb" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Orange" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gold"
        SuperToolTip64.Items.Add(ToolTipTitleItem65)
        btnCOL_Yellow.SuperTip = SuperToolTip64
        btnCOL_Yellow.Tag = resources.GetString("btnCOL_Yellow.Tag")
        btnCOL_Green.Id = 13
        btnCOL_Green.ImageOptions.Image = My.Resources.Resources.btnGreen
        btnCOL_Green.Name = "btnCOL_Green"
        ToolTipTitleItem66.Appearance.Image = My.Resources.Resources.btnGreen
        ToolTipTitleItem66.Appearance.Options.UseImage = True
        ToolTipTitleItem66.ImageOptions.Image = My.Resources.Resources.btnGreen
        ToolTipTitleItem66.Text = "Grün"
        SuperToolTip65.Items.Add(ToolTipTitleItem66)
        btnCOL_Green.SuperTip = SuperToolTip65
        btnCOL_Green.Tag = "ATLATL in (select ATLATL from ATFTBL join FARTBL on ATFTBL.FIMFIM=FARTBL.FIMFIM and A" &
    "TFTBL.FARFAR=FARTBL.FARFAR where ATLATL in (@ATLATL) and FARBEZ like '%grün%')"
        btnCOL_White.Id = 14
        btnCOL_White.ImageOptions.Image = My.Resources.Resources.btnWhite
        btnCOL_White.Name = "btnCOL_White"
        ToolTipTitleItem67.Appearance.Image = My.Resources.Resources.btnWhite
        ToolTipTitleItem67.Appearance.Options.UseImage = True
        ToolTipTitleItem67.ImageOptions.Image = My.Resources.Resources.btnWhite
        ToolTipTitleItem67.Text = "Weiß" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Beige"
        SuperToolTip66.Items.Add(ToolTipTitleItem67)
        btnCOL_White.SuperTip = SuperToolTip66
        btnCOL_White.Tag = "ATLATL in (select ATLATL from ATFTBL join FARTBL on ATFTBL.FIMFIM=FARTBL.FIMFIM and A" &
    "TFTBL.FARFAR=FARTBL.FARFAR where ATLATL in (@ATLATL) and (FARBEZ like '%weiss%' or" &
    " FARBEZ like '%beige%'))"
        btnCOL_Brown.Id = 15
        btnCOL_Brown.ImageOptions.Image = My.Resources.Resources.btnBrown
        btnCOL_Brown.Name = "btnCOL_Brown"
        ToolTipTitleItem68.Appearance.Image = My.Resources.Resources.btnBrown
        ToolTipTitleItem68.Appearance.Options.UseImage = True
        ToolTipTitleItem68.ImageOptions.Image = My.Resources.Resources.btnBrown
        ToolTipTitleItem68.Text = "Braun" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Natur"
        SuperToolTip67.Items.Add(ToolTipTitleItem68)
        btnCOL_Brown.SuperTip = SuperToolTip67
        btnCOL_Brown.Tag = "ATLATL in (select ATLATL from ATFTBL join FARTBL on ATFTBL.FIMFIM=FARTBL.FIMFIM and A" &
    "TFTBL.FARFAR=FARTBL.FARFAR where ATLATL in (@ATLATL) and (FARBEZ like '%braun%'  o" &
    "r FARBEZ like '%natur%'))"
        btnCOL_Turquoise.Id = 16
        btnCOL_Turquoise.ImageOptions.Image = My.Resources.Resources.btnTurquise
        btnCOL_Turquoise.Name = "btnCOL_Turquoise"
        ToolTipTitleItem69.Appearance.Image = My.Resources.Resources.btnTurquise
        ToolTipTitleItem69.Appearance.Options.UseImage = True
        ToolTipTitleItem69.ImageOptions.Image = My.Resources.Resources.btnTurquise
        ToolTipTitleItem69.Text = "Türkis"
        SuperToolTip68.Items.Add(ToolTipTitleItem69)
        btnCOL_Turquoise.SuperTip = SuperToolTip68
        btnCOL_Turquoise.Tag = "ATLATL in (select ATLATL from ATFTBL join FARTBL on ATFTBL.FIMFIM=FARTBL.FIMFIM and A" &
    "TFTBL.FARFAR=FARTBL.FARFAR where ATLATL in (@ATLATL) and FARBEZ like '%türkis%')"
        btnCOL_Blue.Id = 17
        btnCOL_Blue.ImageOptions.Image = My.Resources.Resources.btnBlue
        btnCOL_Blue.Name = "btnCOL_Blue"
        ToolTipTitleItem70.Appearance.Image = My.Resources.Resources.btnBlue
        ToolTipTitleItem70.Appearance.Options.UseImage = True
        ToolTipTitleItem70.ImageOptions.Image = My.Resources.Resources.btnBlue
        ToolTipTitleItem70.Text = "Blau" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Lila"
        SuperToolTip69.Items.Add(ToolTipTitleItem70)
        btnCOL_Blue.SuperTip = SuperToolTip69
        btnCOL_Blue.Tag = "ATLATL in (select ATLATL from ATFTBL join FARTBL on ATFTBL.FIMFIM=FARTBL.FIMFIM and A" &
    "TFTBL.FARFAR=FARTBL.FARFAR where ATLATL in (@ATLATL) and (FARBEZ like '%blau%' or" &
    " FARBEZ like '%lila%'))"
        btnCOL_Red.Id = 18
        btnCOL_Red.ImageOptions.Image = My.Resources.Resources.btnRed
        btnCOL_Red.Name = "btnCOL_Red"
        ToolTipTitleItem71.Appearance.Image = My.Resources.Resources.btnRed
        ToolTipTitleItem71.Appearance.Options.UseImage = True
        ToolTipTitleItem71.ImageOptions.Image = My.Resources.Resources.btnRed
        ToolTipTitleItem71.Text = "Rot" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Rosa" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pink"
        SuperToolTip70.Items.Add(ToolTipTitleItem71)
        btnCOL_Red.SuperTip = SuperToolTip70
        btnCOL_Red.Tag = resources.GetString("btnCOL_Red.Tag")
        btnCOL_Multi.Id = 19
        btnCOL_Multi.ImageOptions.Image = My.Resources.Resources.btnMulticolor
        btnCOL_Multi.Name = "btnCOL_Multi"
        ToolTipTitleItem72.Appearance.Image = My.Resources.Resources.btnMulticolor
        ToolTipTitleItem72.Appearance.Options.UseImage = True
        ToolTipTitleItem72.ImageOptions.Image = My.Resources.Resources.btnMulticolor
        ToolTipTitleItem72.Text = "Muticolor"
        SuperToolTip71.Items.Add(ToolTipTitleItem72)
        btnCOL_Multi.SuperTip = SuperToolTip71
        btnCOL_Multi.Tag = "ATLATL in (select ATLATL from ATFTBL join FARTBL on ATFTBL.FIMFIM=FARTBL.FIMFIM and A" &
    "TFTBL.FARFAR=FARTBL.FARFAR where ATLATL in (@ATLATL) and FARBEZ like '%multicolor" &
    "%')"
        btnOPT_Titel.Caption = "Titel"
        btnOPT_Titel.Id = 20
        btnOPT_Titel.Name = "btnOPT_Titel"
        btnOPT_Titel.Tag = "SERBEZ like '%Titel%'"
        btnOPT_Uni.Caption = "Uni"
        btnOPT_Uni.Id = 21
        btnOPT_Uni.Name = "btnOPT_Uni"
        btnOPT_Uni.Tag = "TEIUNI=1"
        btnOPT_Bunt.Caption = "Bunt"
        btnOPT_Bunt.Id = 22
        btnOPT_Bunt.Name = "btnOPT_Bunt"
        btnOPT_Bunt.Tag = "TEIBUN=1"
        btnOPT_Animal.Caption = "Animal"
        btnOPT_Animal.Id = 23
        btnOPT_Animal.Name = "btnOPT_Animal"
        btnOPT_Animal.Tag = "TEIANI=1"
        btnOPT_Maritim.Caption = "Maritim"
        btnOPT_Maritim.Id = 24
        btnOPT_Maritim.Name = "btnOPT_Maritim"
        btnOPT_Maritim.Tag = "TEIMAR=1"
        btnOPT_SWeiss.Caption = "S/Weiß"
        btnOPT_SWeiss.Id = 25
        btnOPT_SWeiss.Name = "btnOPT_SWeiss"
        btnOPT_SWeiss.Tag = "TEIBLW=1"
        btnOPT_Ethno.Caption = "Ethno"
        btnOPT_Ethno.Id = 26
        btnOPT_Ethno.Name = "btnOPT_Ethno"
        btnOPT_Ethno.Tag = "TEIETH=1"
        btnOPT_Paisley.Caption = "Paisley"
        btnOPT_Paisley.Id = 27
        btnOPT_Paisley.Name = "btnOPT_Paisley"
        btnOPT_Paisley.Tag = "TEIPAI=1"
        btnOPT_Karo.Caption = "Karo"
        btnOPT_Karo.Id = 28
        btnOPT_Karo.Name = "btnOPT_Karo"
        btnOPT_Karo.Tag = "TEIKAR=1"
        btnOPT_Streifen.Caption = "Streifen"
        btnOPT_Streifen.Id = 29
        btnOPT_Streifen.Name = "btnOPT_Streifen"
        btnOPT_Streifen.Tag = "TEISTR=1"
        btnOPT_Blumen.Caption = "Blumen"
        btnOPT_Blumen.Id = 30
        btnOPT_Blumen.Name = "btnOPT_Blumen"
        btnOPT_Blumen.Tag = "TEIBLU=1"
        btnOPT_Tupfen.Caption = "Tupfen"
        btnOPT_Tupfen.Id = 31
        btnOPT_Tupfen.Name = "btnOPT_Tupfen"
        btnOPT_Tupfen.Tag = "TEITUP=1"
        btnOPT_Struktur.Caption = "Struktur"
        btnOPT_Struktur.Id = 32
        btnOPT_Struktur.Name = "btnOPT_Struktur"
        btnOPT_Struktur.Tag = "TEISTK=1"
        btnOPT_Allover.Caption = "Allover"
        btnOPT_Allover.Id = 33
        btnOPT_Allover.Name = "btnOPT_Allover"
        btnOPT_Allover.Tag = "TEIALO=1"
        btnOPT_Platzierung.Caption = "Platzier."
        btnOPT_Platzierung.Id = 34
        btnOPT_Platzierung.Name = "btnOPT_Platzierung"
        btnOPT_Platzierung.Tag = "TEIPLA=1"
    End Sub
End Class
End Namespace

-- Stored procedures the web pages call (src/AIS/*.aspx.cs, WebService.asmx.cs), SQL Server dialect.
-- Each material procedure selects from its table in 01b_web.sql. Filter rules:
--   a text parameter '' filters nothing; with @isExact = 1 the column must equal it, otherwise
--   contain it; a usage flag parameter 'Y' keeps the rows whose flag is 'Y', '' filters nothing.
-- AIS_productionConsumables_2 gets its filters untrimmed from the page, so it trims them.
-- The two service procedures return one column of distinct values of a field of a material
-- (@objectField is a field code, @typeOfMaterial the material's page name).

CREATE PROCEDURE AIS_laminate_2
    @item nvarchar(100),
    @vdor nvarchar(100),
    @vdpn nvarchar(100),
    @dwar nvarchar(100),
    @cons nvarchar(100),
    @dctk nvarchar(100),
    @dfil nvarchar(100),
    @wlog nvarchar(100),
    @czbc nvarchar(100),
    @hal3 nvarchar(100),
    @cutk nvarchar(100),
    @cutr nvarchar(100),
    @mafr nvarchar(100),
    @loca nvarchar(100),
    @mafa nvarchar(100),
    @csig nvarchar(100),
    @iub1 nvarchar(10),
    @iub3 nvarchar(10),
    @iub4 nvarchar(10),
    @iub5 nvarchar(10),
    @iu2f nvarchar(10),
    @dsca nvarchar(100),
    @isExact bit
AS
SELECT item, dsca, vdor, vdpn, dwar, cons, dctk, dfil, wlog, czbc, hal3, cutk, cutr, mafr, loca, mafa, csig, iub1, iub3, iub4, iub5, iu2f
FROM AIS_laminate
WHERE (@item = '' OR (@isExact = 1 AND item = @item) OR (@isExact = 0 AND item LIKE '%' + @item + '%'))
  AND (@vdor = '' OR (@isExact = 1 AND vdor = @vdor) OR (@isExact = 0 AND vdor LIKE '%' + @vdor + '%'))
  AND (@vdpn = '' OR (@isExact = 1 AND vdpn = @vdpn) OR (@isExact = 0 AND vdpn LIKE '%' + @vdpn + '%'))
  AND (@dwar = '' OR (@isExact = 1 AND dwar = @dwar) OR (@isExact = 0 AND dwar LIKE '%' + @dwar + '%'))
  AND (@cons = '' OR (@isExact = 1 AND cons = @cons) OR (@isExact = 0 AND cons LIKE '%' + @cons + '%'))
  AND (@dctk = '' OR (@isExact = 1 AND dctk = @dctk) OR (@isExact = 0 AND dctk LIKE '%' + @dctk + '%'))
  AND (@dfil = '' OR (@isExact = 1 AND dfil = @dfil) OR (@isExact = 0 AND dfil LIKE '%' + @dfil + '%'))
  AND (@wlog = '' OR (@isExact = 1 AND wlog = @wlog) OR (@isExact = 0 AND wlog LIKE '%' + @wlog + '%'))
  AND (@czbc = '' OR (@isExact = 1 AND czbc = @czbc) OR (@isExact = 0 AND czbc LIKE '%' + @czbc + '%'))
  AND (@hal3 = '' OR (@isExact = 1 AND hal3 = @hal3) OR (@isExact = 0 AND hal3 LIKE '%' + @hal3 + '%'))
  AND (@cutk = '' OR (@isExact = 1 AND cutk = @cutk) OR (@isExact = 0 AND cutk LIKE '%' + @cutk + '%'))
  AND (@cutr = '' OR (@isExact = 1 AND cutr = @cutr) OR (@isExact = 0 AND cutr LIKE '%' + @cutr + '%'))
  AND (@mafr = '' OR (@isExact = 1 AND mafr = @mafr) OR (@isExact = 0 AND mafr LIKE '%' + @mafr + '%'))
  AND (@loca = '' OR (@isExact = 1 AND loca = @loca) OR (@isExact = 0 AND loca LIKE '%' + @loca + '%'))
  AND (@mafa = '' OR (@isExact = 1 AND mafa = @mafa) OR (@isExact = 0 AND mafa LIKE '%' + @mafa + '%'))
  AND (@csig = '' OR (@isExact = 1 AND csig = @csig) OR (@isExact = 0 AND csig LIKE '%' + @csig + '%'))
  AND (@iub1 <> 'Y' OR iub1 = 'Y')
  AND (@iub3 <> 'Y' OR iub3 = 'Y')
  AND (@iub4 <> 'Y' OR iub4 = 'Y')
  AND (@iub5 <> 'Y' OR iub5 = 'Y')
  AND (@iu2f <> 'Y' OR iu2f = 'Y')
  AND (@dsca = '' OR (@isExact = 1 AND dsca = @dsca) OR (@isExact = 0 AND dsca LIKE '%' + @dsca + '%'))
GO

CREATE PROCEDURE AIS_prepreg_2
    @item nvarchar(100),
    @vdor nvarchar(100),
    @vdpn nvarchar(100),
    @dwar nvarchar(100),
    @atyp nvarchar(100),
    @dfil nvarchar(100),
    @rcpc nvarchar(100),
    @lsdr nvarchar(100),
    @hal3 nvarchar(100),
    @mafr nvarchar(100),
    @loca nvarchar(100),
    @csig nvarchar(100),
    @mafa nvarchar(100),
    @iub1 nvarchar(10),
    @iub3 nvarchar(10),
    @iub4 nvarchar(10),
    @iub5 nvarchar(10),
    @iu2f nvarchar(10),
    @dsca nvarchar(100),
    @isExact bit
AS
SELECT item, dsca, vdor, vdpn, dwar, atyp, dfil, rcpc, lsdr, hal3, mafr, loca, csig, mafa, iub1, iub3, iub4, iub5, iu2f
FROM AIS_prepreg
WHERE (@item = '' OR (@isExact = 1 AND item = @item) OR (@isExact = 0 AND item LIKE '%' + @item + '%'))
  AND (@vdor = '' OR (@isExact = 1 AND vdor = @vdor) OR (@isExact = 0 AND vdor LIKE '%' + @vdor + '%'))
  AND (@vdpn = '' OR (@isExact = 1 AND vdpn = @vdpn) OR (@isExact = 0 AND vdpn LIKE '%' + @vdpn + '%'))
  AND (@dwar = '' OR (@isExact = 1 AND dwar = @dwar) OR (@isExact = 0 AND dwar LIKE '%' + @dwar + '%'))
  AND (@atyp = '' OR (@isExact = 1 AND atyp = @atyp) OR (@isExact = 0 AND atyp LIKE '%' + @atyp + '%'))
  AND (@dfil = '' OR (@isExact = 1 AND dfil = @dfil) OR (@isExact = 0 AND dfil LIKE '%' + @dfil + '%'))
  AND (@rcpc = '' OR (@isExact = 1 AND rcpc = @rcpc) OR (@isExact = 0 AND rcpc LIKE '%' + @rcpc + '%'))
  AND (@lsdr = '' OR (@isExact = 1 AND lsdr = @lsdr) OR (@isExact = 0 AND lsdr LIKE '%' + @lsdr + '%'))
  AND (@hal3 = '' OR (@isExact = 1 AND hal3 = @hal3) OR (@isExact = 0 AND hal3 LIKE '%' + @hal3 + '%'))
  AND (@mafr = '' OR (@isExact = 1 AND mafr = @mafr) OR (@isExact = 0 AND mafr LIKE '%' + @mafr + '%'))
  AND (@loca = '' OR (@isExact = 1 AND loca = @loca) OR (@isExact = 0 AND loca LIKE '%' + @loca + '%'))
  AND (@csig = '' OR (@isExact = 1 AND csig = @csig) OR (@isExact = 0 AND csig LIKE '%' + @csig + '%'))
  AND (@mafa = '' OR (@isExact = 1 AND mafa = @mafa) OR (@isExact = 0 AND mafa LIKE '%' + @mafa + '%'))
  AND (@iub1 <> 'Y' OR iub1 = 'Y')
  AND (@iub3 <> 'Y' OR iub3 = 'Y')
  AND (@iub4 <> 'Y' OR iub4 = 'Y')
  AND (@iub5 <> 'Y' OR iub5 = 'Y')
  AND (@iu2f <> 'Y' OR iu2f = 'Y')
  AND (@dsca = '' OR (@isExact = 1 AND dsca = @dsca) OR (@isExact = 0 AND dsca LIKE '%' + @dsca + '%'))
GO

CREATE PROCEDURE AIS_board_2
    @item nvarchar(100),
    @mats nvarchar(100),
    @vdor nvarchar(100),
    @dthi nvarchar(100),
    @dlen nvarchar(100),
    @dwid nvarchar(100),
    @mafr nvarchar(100),
    @loca nvarchar(100),
    @csig nvarchar(100),
    @itgp nvarchar(100),
    @mafa nvarchar(100),
    @iub1 nvarchar(10),
    @iub3 nvarchar(10),
    @iub4 nvarchar(10),
    @iub5 nvarchar(10),
    @iu2f nvarchar(10),
    @dsca nvarchar(100),
    @isExact bit
AS
SELECT item, dsca, mats, vdor, dthi, dlen, dwid, mafr, loca, csig, itgp, mafa, iub1, iub3, iub4, iub5, iu2f
FROM AIS_board
WHERE (@item = '' OR (@isExact = 1 AND item = @item) OR (@isExact = 0 AND item LIKE '%' + @item + '%'))
  AND (@mats = '' OR (@isExact = 1 AND mats = @mats) OR (@isExact = 0 AND mats LIKE '%' + @mats + '%'))
  AND (@vdor = '' OR (@isExact = 1 AND vdor = @vdor) OR (@isExact = 0 AND vdor LIKE '%' + @vdor + '%'))
  AND (@dthi = '' OR (@isExact = 1 AND dthi = @dthi) OR (@isExact = 0 AND dthi LIKE '%' + @dthi + '%'))
  AND (@dlen = '' OR (@isExact = 1 AND dlen = @dlen) OR (@isExact = 0 AND dlen LIKE '%' + @dlen + '%'))
  AND (@dwid = '' OR (@isExact = 1 AND dwid = @dwid) OR (@isExact = 0 AND dwid LIKE '%' + @dwid + '%'))
  AND (@mafr = '' OR (@isExact = 1 AND mafr = @mafr) OR (@isExact = 0 AND mafr LIKE '%' + @mafr + '%'))
  AND (@loca = '' OR (@isExact = 1 AND loca = @loca) OR (@isExact = 0 AND loca LIKE '%' + @loca + '%'))
  AND (@csig = '' OR (@isExact = 1 AND csig = @csig) OR (@isExact = 0 AND csig LIKE '%' + @csig + '%'))
  AND (@itgp = '' OR (@isExact = 1 AND itgp = @itgp) OR (@isExact = 0 AND itgp LIKE '%' + @itgp + '%'))
  AND (@mafa = '' OR (@isExact = 1 AND mafa = @mafa) OR (@isExact = 0 AND mafa LIKE '%' + @mafa + '%'))
  AND (@iub1 <> 'Y' OR iub1 = 'Y')
  AND (@iub3 <> 'Y' OR iub3 = 'Y')
  AND (@iub4 <> 'Y' OR iub4 = 'Y')
  AND (@iub5 <> 'Y' OR iub5 = 'Y')
  AND (@iu2f <> 'Y' OR iu2f = 'Y')
  AND (@dsca = '' OR (@isExact = 1 AND dsca = @dsca) OR (@isExact = 0 AND dsca LIKE '%' + @dsca + '%'))
GO

CREATE PROCEDURE AIS_copperFoil_2
    @item nvarchar(100),
    @oztk nvarchar(100),
    @vdor nvarchar(100),
    @dlen nvarchar(100),
    @dwid nvarchar(100),
    @mafr nvarchar(100),
    @loca nvarchar(100),
    @csig nvarchar(100),
    @mafa nvarchar(100),
    @iub1 nvarchar(10),
    @iub3 nvarchar(10),
    @iub4 nvarchar(10),
    @iub5 nvarchar(10),
    @iu2f nvarchar(10),
    @dsca nvarchar(100),
    @isExact bit
AS
SELECT item, dsca, oztk, vdor, dlen, dwid, mafr, loca, csig, mafa, iub1, iub3, iub4, iub5, iu2f
FROM AIS_copperFoil
WHERE (@item = '' OR (@isExact = 1 AND item = @item) OR (@isExact = 0 AND item LIKE '%' + @item + '%'))
  AND (@oztk = '' OR (@isExact = 1 AND oztk = @oztk) OR (@isExact = 0 AND oztk LIKE '%' + @oztk + '%'))
  AND (@vdor = '' OR (@isExact = 1 AND vdor = @vdor) OR (@isExact = 0 AND vdor LIKE '%' + @vdor + '%'))
  AND (@dlen = '' OR (@isExact = 1 AND dlen = @dlen) OR (@isExact = 0 AND dlen LIKE '%' + @dlen + '%'))
  AND (@dwid = '' OR (@isExact = 1 AND dwid = @dwid) OR (@isExact = 0 AND dwid LIKE '%' + @dwid + '%'))
  AND (@mafr = '' OR (@isExact = 1 AND mafr = @mafr) OR (@isExact = 0 AND mafr LIKE '%' + @mafr + '%'))
  AND (@loca = '' OR (@isExact = 1 AND loca = @loca) OR (@isExact = 0 AND loca LIKE '%' + @loca + '%'))
  AND (@csig = '' OR (@isExact = 1 AND csig = @csig) OR (@isExact = 0 AND csig LIKE '%' + @csig + '%'))
  AND (@mafa = '' OR (@isExact = 1 AND mafa = @mafa) OR (@isExact = 0 AND mafa LIKE '%' + @mafa + '%'))
  AND (@iub1 <> 'Y' OR iub1 = 'Y')
  AND (@iub3 <> 'Y' OR iub3 = 'Y')
  AND (@iub4 <> 'Y' OR iub4 = 'Y')
  AND (@iub5 <> 'Y' OR iub5 = 'Y')
  AND (@iu2f <> 'Y' OR iu2f = 'Y')
  AND (@dsca = '' OR (@isExact = 1 AND dsca = @dsca) OR (@isExact = 0 AND dsca LIKE '%' + @dsca + '%'))
GO

CREATE PROCEDURE AIS_converLay_2
    @item nvarchar(100),
    @vdor nvarchar(100),
    @mafr nvarchar(100),
    @loca nvarchar(100),
    @csig nvarchar(100),
    @dthi nvarchar(100),
    @vdpn nvarchar(100),
    @dmmd nvarchar(100),
    @dmtd nvarchar(100),
    @hal3 nvarchar(100),
    @mafa nvarchar(100),
    @iub1 nvarchar(10),
    @iub3 nvarchar(10),
    @iub4 nvarchar(10),
    @iub5 nvarchar(10),
    @iu2f nvarchar(10),
    @dsca nvarchar(100),
    @isExact bit
AS
SELECT item, dsca, vdor, mafr, loca, csig, dthi, vdpn, dmmd, dmtd, hal3, mafa, iub1, iub3, iub4, iub5, iu2f
FROM AIS_coverLay
WHERE (@item = '' OR (@isExact = 1 AND item = @item) OR (@isExact = 0 AND item LIKE '%' + @item + '%'))
  AND (@vdor = '' OR (@isExact = 1 AND vdor = @vdor) OR (@isExact = 0 AND vdor LIKE '%' + @vdor + '%'))
  AND (@mafr = '' OR (@isExact = 1 AND mafr = @mafr) OR (@isExact = 0 AND mafr LIKE '%' + @mafr + '%'))
  AND (@loca = '' OR (@isExact = 1 AND loca = @loca) OR (@isExact = 0 AND loca LIKE '%' + @loca + '%'))
  AND (@csig = '' OR (@isExact = 1 AND csig = @csig) OR (@isExact = 0 AND csig LIKE '%' + @csig + '%'))
  AND (@dthi = '' OR (@isExact = 1 AND dthi = @dthi) OR (@isExact = 0 AND dthi LIKE '%' + @dthi + '%'))
  AND (@vdpn = '' OR (@isExact = 1 AND vdpn = @vdpn) OR (@isExact = 0 AND vdpn LIKE '%' + @vdpn + '%'))
  AND (@dmmd = '' OR (@isExact = 1 AND dmmd = @dmmd) OR (@isExact = 0 AND dmmd LIKE '%' + @dmmd + '%'))
  AND (@dmtd = '' OR (@isExact = 1 AND dmtd = @dmtd) OR (@isExact = 0 AND dmtd LIKE '%' + @dmtd + '%'))
  AND (@hal3 = '' OR (@isExact = 1 AND hal3 = @hal3) OR (@isExact = 0 AND hal3 LIKE '%' + @hal3 + '%'))
  AND (@mafa = '' OR (@isExact = 1 AND mafa = @mafa) OR (@isExact = 0 AND mafa LIKE '%' + @mafa + '%'))
  AND (@iub1 <> 'Y' OR iub1 = 'Y')
  AND (@iub3 <> 'Y' OR iub3 = 'Y')
  AND (@iub4 <> 'Y' OR iub4 = 'Y')
  AND (@iub5 <> 'Y' OR iub5 = 'Y')
  AND (@iu2f <> 'Y' OR iu2f = 'Y')
  AND (@dsca = '' OR (@isExact = 1 AND dsca = @dsca) OR (@isExact = 0 AND dsca LIKE '%' + @dsca + '%'))
GO

CREATE PROCEDURE AIS_general_2
    @item nvarchar(100),
    @vdor nvarchar(100),
    @mafr nvarchar(100),
    @loca nvarchar(100),
    @csig nvarchar(100),
    @hal3 nvarchar(100),
    @itgp nvarchar(100),
    @mafa nvarchar(100),
    @iub1 nvarchar(10),
    @iub3 nvarchar(10),
    @iub4 nvarchar(10),
    @iub5 nvarchar(10),
    @iu2f nvarchar(10),
    @dsca nvarchar(100),
    @isExact bit
AS
SELECT item, dsca, vdor, mafr, loca, csig, hal3, itgp, mafa, iub1, iub3, iub4, iub5, iu2f
FROM AIS_general
WHERE (@item = '' OR (@isExact = 1 AND item = @item) OR (@isExact = 0 AND item LIKE '%' + @item + '%'))
  AND (@vdor = '' OR (@isExact = 1 AND vdor = @vdor) OR (@isExact = 0 AND vdor LIKE '%' + @vdor + '%'))
  AND (@mafr = '' OR (@isExact = 1 AND mafr = @mafr) OR (@isExact = 0 AND mafr LIKE '%' + @mafr + '%'))
  AND (@loca = '' OR (@isExact = 1 AND loca = @loca) OR (@isExact = 0 AND loca LIKE '%' + @loca + '%'))
  AND (@csig = '' OR (@isExact = 1 AND csig = @csig) OR (@isExact = 0 AND csig LIKE '%' + @csig + '%'))
  AND (@hal3 = '' OR (@isExact = 1 AND hal3 = @hal3) OR (@isExact = 0 AND hal3 LIKE '%' + @hal3 + '%'))
  AND (@itgp = '' OR (@isExact = 1 AND itgp = @itgp) OR (@isExact = 0 AND itgp LIKE '%' + @itgp + '%'))
  AND (@mafa = '' OR (@isExact = 1 AND mafa = @mafa) OR (@isExact = 0 AND mafa LIKE '%' + @mafa + '%'))
  AND (@iub1 <> 'Y' OR iub1 = 'Y')
  AND (@iub3 <> 'Y' OR iub3 = 'Y')
  AND (@iub4 <> 'Y' OR iub4 = 'Y')
  AND (@iub5 <> 'Y' OR iub5 = 'Y')
  AND (@iu2f <> 'Y' OR iu2f = 'Y')
  AND (@dsca = '' OR (@isExact = 1 AND dsca = @dsca) OR (@isExact = 0 AND dsca LIKE '%' + @dsca + '%'))
GO

CREATE PROCEDURE AIS_metal_2
    @item nvarchar(100),
    @vdor nvarchar(100),
    @mafr nvarchar(100),
    @loca nvarchar(100),
    @mafa nvarchar(100),
    @csig nvarchar(100),
    @iub1 nvarchar(10),
    @iub3 nvarchar(10),
    @iub4 nvarchar(10),
    @iub5 nvarchar(10),
    @iu2f nvarchar(10),
    @dsca nvarchar(100),
    @isExact bit
AS
SELECT item, dsca, vdor, mafr, loca, mafa, csig, iub1, iub3, iub4, iub5, iu2f
FROM AIS_metal
WHERE (@item = '' OR (@isExact = 1 AND item = @item) OR (@isExact = 0 AND item LIKE '%' + @item + '%'))
  AND (@vdor = '' OR (@isExact = 1 AND vdor = @vdor) OR (@isExact = 0 AND vdor LIKE '%' + @vdor + '%'))
  AND (@mafr = '' OR (@isExact = 1 AND mafr = @mafr) OR (@isExact = 0 AND mafr LIKE '%' + @mafr + '%'))
  AND (@loca = '' OR (@isExact = 1 AND loca = @loca) OR (@isExact = 0 AND loca LIKE '%' + @loca + '%'))
  AND (@mafa = '' OR (@isExact = 1 AND mafa = @mafa) OR (@isExact = 0 AND mafa LIKE '%' + @mafa + '%'))
  AND (@csig = '' OR (@isExact = 1 AND csig = @csig) OR (@isExact = 0 AND csig LIKE '%' + @csig + '%'))
  AND (@iub1 <> 'Y' OR iub1 = 'Y')
  AND (@iub3 <> 'Y' OR iub3 = 'Y')
  AND (@iub4 <> 'Y' OR iub4 = 'Y')
  AND (@iub5 <> 'Y' OR iub5 = 'Y')
  AND (@iu2f <> 'Y' OR iu2f = 'Y')
  AND (@dsca = '' OR (@isExact = 1 AND dsca = @dsca) OR (@isExact = 0 AND dsca LIKE '%' + @dsca + '%'))
GO

CREATE PROCEDURE AIS_inventory_2
    @item nvarchar(100),
    @vdor nvarchar(100),
    @mafr nvarchar(100),
    @mats nvarchar(100),
    @loca nvarchar(100),
    @csig nvarchar(100),
    @dsca nvarchar(100),
    @isExact bit
AS
SELECT item, dsca, vdor, mafr, mats, loca, csig
FROM AIS_nonInventory
WHERE (@item = '' OR (@isExact = 1 AND item = @item) OR (@isExact = 0 AND item LIKE '%' + @item + '%'))
  AND (@vdor = '' OR (@isExact = 1 AND vdor = @vdor) OR (@isExact = 0 AND vdor LIKE '%' + @vdor + '%'))
  AND (@mafr = '' OR (@isExact = 1 AND mafr = @mafr) OR (@isExact = 0 AND mafr LIKE '%' + @mafr + '%'))
  AND (@mats = '' OR (@isExact = 1 AND mats = @mats) OR (@isExact = 0 AND mats LIKE '%' + @mats + '%'))
  AND (@loca = '' OR (@isExact = 1 AND loca = @loca) OR (@isExact = 0 AND loca LIKE '%' + @loca + '%'))
  AND (@csig = '' OR (@isExact = 1 AND csig = @csig) OR (@isExact = 0 AND csig LIKE '%' + @csig + '%'))
  AND (@dsca = '' OR (@isExact = 1 AND dsca = @dsca) OR (@isExact = 0 AND dsca LIKE '%' + @dsca + '%'))
GO

CREATE PROCEDURE AIS_packing_2
    @item nvarchar(100),
    @vdor nvarchar(100),
    @mafr nvarchar(100),
    @loca nvarchar(100),
    @csig nvarchar(100),
    @mafa nvarchar(100),
    @iub1 nvarchar(10),
    @iub3 nvarchar(10),
    @iub4 nvarchar(10),
    @iub5 nvarchar(10),
    @iu2f nvarchar(10),
    @dsca nvarchar(100),
    @isExact bit
AS
SELECT item, dsca, vdor, mafr, loca, csig, mafa, iub1, iub3, iub4, iub5, iu2f
FROM AIS_packing
WHERE (@item = '' OR (@isExact = 1 AND item = @item) OR (@isExact = 0 AND item LIKE '%' + @item + '%'))
  AND (@vdor = '' OR (@isExact = 1 AND vdor = @vdor) OR (@isExact = 0 AND vdor LIKE '%' + @vdor + '%'))
  AND (@mafr = '' OR (@isExact = 1 AND mafr = @mafr) OR (@isExact = 0 AND mafr LIKE '%' + @mafr + '%'))
  AND (@loca = '' OR (@isExact = 1 AND loca = @loca) OR (@isExact = 0 AND loca LIKE '%' + @loca + '%'))
  AND (@csig = '' OR (@isExact = 1 AND csig = @csig) OR (@isExact = 0 AND csig LIKE '%' + @csig + '%'))
  AND (@mafa = '' OR (@isExact = 1 AND mafa = @mafa) OR (@isExact = 0 AND mafa LIKE '%' + @mafa + '%'))
  AND (@iub1 <> 'Y' OR iub1 = 'Y')
  AND (@iub3 <> 'Y' OR iub3 = 'Y')
  AND (@iub4 <> 'Y' OR iub4 = 'Y')
  AND (@iub5 <> 'Y' OR iub5 = 'Y')
  AND (@iu2f <> 'Y' OR iu2f = 'Y')
  AND (@dsca = '' OR (@isExact = 1 AND dsca = @dsca) OR (@isExact = 0 AND dsca LIKE '%' + @dsca + '%'))
GO

CREATE PROCEDURE AIS_pcba_packing_2
    @item nvarchar(100),
    @vdor nvarchar(100),
    @mafr nvarchar(100),
    @loca nvarchar(100),
    @csig nvarchar(100),
    @mafa nvarchar(100),
    @iub1 nvarchar(10),
    @iub3 nvarchar(10),
    @iub4 nvarchar(10),
    @iub5 nvarchar(10),
    @iu2f nvarchar(10),
    @dsca nvarchar(100),
    @isExact bit
AS
SELECT item, dsca, vdor, mafr, loca, csig, mafa, iub1, iub3, iub4, iub5, iu2f
FROM AIS_pcbaPacking
WHERE (@item = '' OR (@isExact = 1 AND item = @item) OR (@isExact = 0 AND item LIKE '%' + @item + '%'))
  AND (@vdor = '' OR (@isExact = 1 AND vdor = @vdor) OR (@isExact = 0 AND vdor LIKE '%' + @vdor + '%'))
  AND (@mafr = '' OR (@isExact = 1 AND mafr = @mafr) OR (@isExact = 0 AND mafr LIKE '%' + @mafr + '%'))
  AND (@loca = '' OR (@isExact = 1 AND loca = @loca) OR (@isExact = 0 AND loca LIKE '%' + @loca + '%'))
  AND (@csig = '' OR (@isExact = 1 AND csig = @csig) OR (@isExact = 0 AND csig LIKE '%' + @csig + '%'))
  AND (@mafa = '' OR (@isExact = 1 AND mafa = @mafa) OR (@isExact = 0 AND mafa LIKE '%' + @mafa + '%'))
  AND (@iub1 <> 'Y' OR iub1 = 'Y')
  AND (@iub3 <> 'Y' OR iub3 = 'Y')
  AND (@iub4 <> 'Y' OR iub4 = 'Y')
  AND (@iub5 <> 'Y' OR iub5 = 'Y')
  AND (@iu2f <> 'Y' OR iu2f = 'Y')
  AND (@dsca = '' OR (@isExact = 1 AND dsca = @dsca) OR (@isExact = 0 AND dsca LIKE '%' + @dsca + '%'))
GO

CREATE PROCEDURE AIS_sheildling_2
    @item nvarchar(100),
    @vdpn nvarchar(100),
    @adth nvarchar(100),
    @dmtd nvarchar(100),
    @dmlg nvarchar(100),
    @hal3 nvarchar(100),
    @vdor nvarchar(100),
    @loca nvarchar(100),
    @mafr nvarchar(100),
    @csig nvarchar(100),
    @mafa nvarchar(100),
    @iub1 nvarchar(10),
    @iub3 nvarchar(10),
    @iub4 nvarchar(10),
    @iub5 nvarchar(10),
    @iu2f nvarchar(10),
    @dsca nvarchar(100),
    @isExact bit
AS
SELECT item, dsca, vdpn, adth, dmtd, dmlg, hal3, vdor, loca, mafr, csig, mafa, iub1, iub3, iub4, iub5, iu2f
FROM AIS_shieldingFilm
WHERE (@item = '' OR (@isExact = 1 AND item = @item) OR (@isExact = 0 AND item LIKE '%' + @item + '%'))
  AND (@vdpn = '' OR (@isExact = 1 AND vdpn = @vdpn) OR (@isExact = 0 AND vdpn LIKE '%' + @vdpn + '%'))
  AND (@adth = '' OR (@isExact = 1 AND adth = @adth) OR (@isExact = 0 AND adth LIKE '%' + @adth + '%'))
  AND (@dmtd = '' OR (@isExact = 1 AND dmtd = @dmtd) OR (@isExact = 0 AND dmtd LIKE '%' + @dmtd + '%'))
  AND (@dmlg = '' OR (@isExact = 1 AND dmlg = @dmlg) OR (@isExact = 0 AND dmlg LIKE '%' + @dmlg + '%'))
  AND (@hal3 = '' OR (@isExact = 1 AND hal3 = @hal3) OR (@isExact = 0 AND hal3 LIKE '%' + @hal3 + '%'))
  AND (@vdor = '' OR (@isExact = 1 AND vdor = @vdor) OR (@isExact = 0 AND vdor LIKE '%' + @vdor + '%'))
  AND (@loca = '' OR (@isExact = 1 AND loca = @loca) OR (@isExact = 0 AND loca LIKE '%' + @loca + '%'))
  AND (@mafr = '' OR (@isExact = 1 AND mafr = @mafr) OR (@isExact = 0 AND mafr LIKE '%' + @mafr + '%'))
  AND (@csig = '' OR (@isExact = 1 AND csig = @csig) OR (@isExact = 0 AND csig LIKE '%' + @csig + '%'))
  AND (@mafa = '' OR (@isExact = 1 AND mafa = @mafa) OR (@isExact = 0 AND mafa LIKE '%' + @mafa + '%'))
  AND (@iub1 <> 'Y' OR iub1 = 'Y')
  AND (@iub3 <> 'Y' OR iub3 = 'Y')
  AND (@iub4 <> 'Y' OR iub4 = 'Y')
  AND (@iub5 <> 'Y' OR iub5 = 'Y')
  AND (@iu2f <> 'Y' OR iu2f = 'Y')
  AND (@dsca = '' OR (@isExact = 1 AND dsca = @dsca) OR (@isExact = 0 AND dsca LIKE '%' + @dsca + '%'))
GO

CREATE PROCEDURE AIS_adhesive_2
    @item nvarchar(100),
    @mafr nvarchar(100),
    @mafa nvarchar(100),
    @vdpn nvarchar(100),
    @dthi nvarchar(100),
    @dmtd nvarchar(100),
    @dmmd nvarchar(100),
    @hal3 nvarchar(100),
    @vdor nvarchar(100),
    @loca nvarchar(100),
    @csig nvarchar(100),
    @iub1 nvarchar(10),
    @iub3 nvarchar(10),
    @iub4 nvarchar(10),
    @iub5 nvarchar(10),
    @iu2f nvarchar(10),
    @dsca nvarchar(100),
    @isExact bit
AS
SELECT item, dsca, mafr, mafa, vdpn, dthi, dmtd, dmmd, hal3, vdor, loca, csig, iub1, iub3, iub4, iub5, iu2f
FROM AIS_adhesive
WHERE (@item = '' OR (@isExact = 1 AND item = @item) OR (@isExact = 0 AND item LIKE '%' + @item + '%'))
  AND (@mafr = '' OR (@isExact = 1 AND mafr = @mafr) OR (@isExact = 0 AND mafr LIKE '%' + @mafr + '%'))
  AND (@mafa = '' OR (@isExact = 1 AND mafa = @mafa) OR (@isExact = 0 AND mafa LIKE '%' + @mafa + '%'))
  AND (@vdpn = '' OR (@isExact = 1 AND vdpn = @vdpn) OR (@isExact = 0 AND vdpn LIKE '%' + @vdpn + '%'))
  AND (@dthi = '' OR (@isExact = 1 AND dthi = @dthi) OR (@isExact = 0 AND dthi LIKE '%' + @dthi + '%'))
  AND (@dmtd = '' OR (@isExact = 1 AND dmtd = @dmtd) OR (@isExact = 0 AND dmtd LIKE '%' + @dmtd + '%'))
  AND (@dmmd = '' OR (@isExact = 1 AND dmmd = @dmmd) OR (@isExact = 0 AND dmmd LIKE '%' + @dmmd + '%'))
  AND (@hal3 = '' OR (@isExact = 1 AND hal3 = @hal3) OR (@isExact = 0 AND hal3 LIKE '%' + @hal3 + '%'))
  AND (@vdor = '' OR (@isExact = 1 AND vdor = @vdor) OR (@isExact = 0 AND vdor LIKE '%' + @vdor + '%'))
  AND (@loca = '' OR (@isExact = 1 AND loca = @loca) OR (@isExact = 0 AND loca LIKE '%' + @loca + '%'))
  AND (@csig = '' OR (@isExact = 1 AND csig = @csig) OR (@isExact = 0 AND csig LIKE '%' + @csig + '%'))
  AND (@iub1 <> 'Y' OR iub1 = 'Y')
  AND (@iub3 <> 'Y' OR iub3 = 'Y')
  AND (@iub4 <> 'Y' OR iub4 = 'Y')
  AND (@iub5 <> 'Y' OR iub5 = 'Y')
  AND (@iu2f <> 'Y' OR iu2f = 'Y')
  AND (@dsca = '' OR (@isExact = 1 AND dsca = @dsca) OR (@isExact = 0 AND dsca LIKE '%' + @dsca + '%'))
GO

CREATE PROCEDURE AIS_chemical_2
    @item nvarchar(100),
    @vdor nvarchar(100),
    @hade nvarchar(100),
    @mafr nvarchar(100),
    @loca nvarchar(100),
    @csig nvarchar(100),
    @itgp nvarchar(100),
    @mafa nvarchar(100),
    @iub1 nvarchar(10),
    @iub3 nvarchar(10),
    @iub4 nvarchar(10),
    @iub5 nvarchar(10),
    @iu2f nvarchar(10),
    @dsca nvarchar(100),
    @isExact bit
AS
SELECT item, dsca, vdor, hade, mafr, loca, csig, itgp, mafa, iub1, iub3, iub4, iub5, iu2f
FROM AIS_chemical
WHERE (@item = '' OR (@isExact = 1 AND item = @item) OR (@isExact = 0 AND item LIKE '%' + @item + '%'))
  AND (@vdor = '' OR (@isExact = 1 AND vdor = @vdor) OR (@isExact = 0 AND vdor LIKE '%' + @vdor + '%'))
  AND (@hade = '' OR (@isExact = 1 AND hade = @hade) OR (@isExact = 0 AND hade LIKE '%' + @hade + '%'))
  AND (@mafr = '' OR (@isExact = 1 AND mafr = @mafr) OR (@isExact = 0 AND mafr LIKE '%' + @mafr + '%'))
  AND (@loca = '' OR (@isExact = 1 AND loca = @loca) OR (@isExact = 0 AND loca LIKE '%' + @loca + '%'))
  AND (@csig = '' OR (@isExact = 1 AND csig = @csig) OR (@isExact = 0 AND csig LIKE '%' + @csig + '%'))
  AND (@itgp = '' OR (@isExact = 1 AND itgp = @itgp) OR (@isExact = 0 AND itgp LIKE '%' + @itgp + '%'))
  AND (@mafa = '' OR (@isExact = 1 AND mafa = @mafa) OR (@isExact = 0 AND mafa LIKE '%' + @mafa + '%'))
  AND (@iub1 <> 'Y' OR iub1 = 'Y')
  AND (@iub3 <> 'Y' OR iub3 = 'Y')
  AND (@iub4 <> 'Y' OR iub4 = 'Y')
  AND (@iub5 <> 'Y' OR iub5 = 'Y')
  AND (@iu2f <> 'Y' OR iu2f = 'Y')
  AND (@dsca = '' OR (@isExact = 1 AND dsca = @dsca) OR (@isExact = 0 AND dsca LIKE '%' + @dsca + '%'))
GO

CREATE PROCEDURE AIS_dryfilm_2
    @item nvarchar(100),
    @vdpn nvarchar(100),
    @vdor nvarchar(100),
    @dthi nvarchar(100),
    @dlen nvarchar(100),
    @dwid nvarchar(100),
    @mafr nvarchar(100),
    @loca nvarchar(100),
    @csig nvarchar(100),
    @mafa nvarchar(100),
    @iub1 nvarchar(10),
    @iub3 nvarchar(10),
    @iub4 nvarchar(10),
    @iub5 nvarchar(10),
    @iu2f nvarchar(10),
    @dsca nvarchar(100),
    @isExact bit
AS
SELECT item, dsca, vdpn, vdor, dthi, dlen, dwid, mafr, loca, csig, mafa, iub1, iub3, iub4, iub5, iu2f
FROM AIS_dryFilm
WHERE (@item = '' OR (@isExact = 1 AND item = @item) OR (@isExact = 0 AND item LIKE '%' + @item + '%'))
  AND (@vdpn = '' OR (@isExact = 1 AND vdpn = @vdpn) OR (@isExact = 0 AND vdpn LIKE '%' + @vdpn + '%'))
  AND (@vdor = '' OR (@isExact = 1 AND vdor = @vdor) OR (@isExact = 0 AND vdor LIKE '%' + @vdor + '%'))
  AND (@dthi = '' OR (@isExact = 1 AND dthi = @dthi) OR (@isExact = 0 AND dthi LIKE '%' + @dthi + '%'))
  AND (@dlen = '' OR (@isExact = 1 AND dlen = @dlen) OR (@isExact = 0 AND dlen LIKE '%' + @dlen + '%'))
  AND (@dwid = '' OR (@isExact = 1 AND dwid = @dwid) OR (@isExact = 0 AND dwid LIKE '%' + @dwid + '%'))
  AND (@mafr = '' OR (@isExact = 1 AND mafr = @mafr) OR (@isExact = 0 AND mafr LIKE '%' + @mafr + '%'))
  AND (@loca = '' OR (@isExact = 1 AND loca = @loca) OR (@isExact = 0 AND loca LIKE '%' + @loca + '%'))
  AND (@csig = '' OR (@isExact = 1 AND csig = @csig) OR (@isExact = 0 AND csig LIKE '%' + @csig + '%'))
  AND (@mafa = '' OR (@isExact = 1 AND mafa = @mafa) OR (@isExact = 0 AND mafa LIKE '%' + @mafa + '%'))
  AND (@iub1 <> 'Y' OR iub1 = 'Y')
  AND (@iub3 <> 'Y' OR iub3 = 'Y')
  AND (@iub4 <> 'Y' OR iub4 = 'Y')
  AND (@iub5 <> 'Y' OR iub5 = 'Y')
  AND (@iu2f <> 'Y' OR iu2f = 'Y')
  AND (@dsca = '' OR (@isExact = 1 AND dsca = @dsca) OR (@isExact = 0 AND dsca LIKE '%' + @dsca + '%'))
GO

CREATE PROCEDURE AIS_productionConsumables_2
    @item nvarchar(100),
    @dsca nvarchar(100),
    @matg nvarchar(100),
    @catg nvarchar(100),
    @satg nvarchar(100),
    @satc nvarchar(100),
    @size nvarchar(100),
    @colr nvarchar(100),
    @brnd nvarchar(100),
    @mdel nvarchar(100),
    @accd nvarchar(100),
    @acde nvarchar(100),
    @csig nvarchar(100),
    @isExact bit
AS
SELECT item, dsca, matg, catg, satg, satc, size, colr, brnd, mdel, accd, acde, csig
FROM AIS_productionConsumables
WHERE (@item = '' OR (@isExact = 1 AND item = @item) OR (@isExact = 0 AND item LIKE '%' + @item + '%'))
  AND (ltrim(rtrim(@dsca)) = '' OR (@isExact = 1 AND dsca = ltrim(rtrim(@dsca))) OR (@isExact = 0 AND dsca LIKE '%' + ltrim(rtrim(@dsca)) + '%'))
  AND (ltrim(rtrim(@matg)) = '' OR (@isExact = 1 AND matg = ltrim(rtrim(@matg))) OR (@isExact = 0 AND matg LIKE '%' + ltrim(rtrim(@matg)) + '%'))
  AND (ltrim(rtrim(@catg)) = '' OR (@isExact = 1 AND catg = ltrim(rtrim(@catg))) OR (@isExact = 0 AND catg LIKE '%' + ltrim(rtrim(@catg)) + '%'))
  AND (ltrim(rtrim(@satg)) = '' OR (@isExact = 1 AND satg = ltrim(rtrim(@satg))) OR (@isExact = 0 AND satg LIKE '%' + ltrim(rtrim(@satg)) + '%'))
  AND (ltrim(rtrim(@satc)) = '' OR (@isExact = 1 AND satc = ltrim(rtrim(@satc))) OR (@isExact = 0 AND satc LIKE '%' + ltrim(rtrim(@satc)) + '%'))
  AND (ltrim(rtrim(@size)) = '' OR (@isExact = 1 AND size = ltrim(rtrim(@size))) OR (@isExact = 0 AND size LIKE '%' + ltrim(rtrim(@size)) + '%'))
  AND (ltrim(rtrim(@colr)) = '' OR (@isExact = 1 AND colr = ltrim(rtrim(@colr))) OR (@isExact = 0 AND colr LIKE '%' + ltrim(rtrim(@colr)) + '%'))
  AND (ltrim(rtrim(@brnd)) = '' OR (@isExact = 1 AND brnd = ltrim(rtrim(@brnd))) OR (@isExact = 0 AND brnd LIKE '%' + ltrim(rtrim(@brnd)) + '%'))
  AND (ltrim(rtrim(@mdel)) = '' OR (@isExact = 1 AND mdel = ltrim(rtrim(@mdel))) OR (@isExact = 0 AND mdel LIKE '%' + ltrim(rtrim(@mdel)) + '%'))
  AND (ltrim(rtrim(@accd)) = '' OR (@isExact = 1 AND accd = ltrim(rtrim(@accd))) OR (@isExact = 0 AND accd LIKE '%' + ltrim(rtrim(@accd)) + '%'))
  AND (ltrim(rtrim(@acde)) = '' OR (@isExact = 1 AND acde = ltrim(rtrim(@acde))) OR (@isExact = 0 AND acde LIKE '%' + ltrim(rtrim(@acde)) + '%'))
  AND (ltrim(rtrim(@csig)) = '' OR (@isExact = 1 AND csig = ltrim(rtrim(@csig))) OR (@isExact = 0 AND csig LIKE '%' + ltrim(rtrim(@csig)) + '%'))
GO

CREATE PROCEDURE AIS_stiffener_2
    @item nvarchar(100),
    @vdpn nvarchar(100),
    @adth nvarchar(100),
    @dmtd nvarchar(100),
    @dmlg nvarchar(100),
    @hal3 nvarchar(100),
    @vdor nvarchar(100),
    @loca nvarchar(100),
    @mafr nvarchar(100),
    @csig nvarchar(100),
    @mafa nvarchar(100),
    @iub1 nvarchar(10),
    @iub3 nvarchar(10),
    @iub4 nvarchar(10),
    @iub5 nvarchar(10),
    @iu2f nvarchar(10),
    @dsca nvarchar(100),
    @isExact bit
AS
SELECT item, dsca, vdpn, adth, dmtd, dmlg, hal3, vdor, loca, mafr, csig, mafa, iub1, iub3, iub4, iub5, iu2f
FROM AIS_stiffener
WHERE (@item = '' OR (@isExact = 1 AND item = @item) OR (@isExact = 0 AND item LIKE '%' + @item + '%'))
  AND (@vdpn = '' OR (@isExact = 1 AND vdpn = @vdpn) OR (@isExact = 0 AND vdpn LIKE '%' + @vdpn + '%'))
  AND (@adth = '' OR (@isExact = 1 AND adth = @adth) OR (@isExact = 0 AND adth LIKE '%' + @adth + '%'))
  AND (@dmtd = '' OR (@isExact = 1 AND dmtd = @dmtd) OR (@isExact = 0 AND dmtd LIKE '%' + @dmtd + '%'))
  AND (@dmlg = '' OR (@isExact = 1 AND dmlg = @dmlg) OR (@isExact = 0 AND dmlg LIKE '%' + @dmlg + '%'))
  AND (@hal3 = '' OR (@isExact = 1 AND hal3 = @hal3) OR (@isExact = 0 AND hal3 LIKE '%' + @hal3 + '%'))
  AND (@vdor = '' OR (@isExact = 1 AND vdor = @vdor) OR (@isExact = 0 AND vdor LIKE '%' + @vdor + '%'))
  AND (@loca = '' OR (@isExact = 1 AND loca = @loca) OR (@isExact = 0 AND loca LIKE '%' + @loca + '%'))
  AND (@mafr = '' OR (@isExact = 1 AND mafr = @mafr) OR (@isExact = 0 AND mafr LIKE '%' + @mafr + '%'))
  AND (@csig = '' OR (@isExact = 1 AND csig = @csig) OR (@isExact = 0 AND csig LIKE '%' + @csig + '%'))
  AND (@mafa = '' OR (@isExact = 1 AND mafa = @mafa) OR (@isExact = 0 AND mafa LIKE '%' + @mafa + '%'))
  AND (@iub1 <> 'Y' OR iub1 = 'Y')
  AND (@iub3 <> 'Y' OR iub3 = 'Y')
  AND (@iub4 <> 'Y' OR iub4 = 'Y')
  AND (@iub5 <> 'Y' OR iub5 = 'Y')
  AND (@iu2f <> 'Y' OR iu2f = 'Y')
  AND (@dsca = '' OR (@isExact = 1 AND dsca = @dsca) OR (@isExact = 0 AND dsca LIKE '%' + @dsca + '%'))
GO

CREATE PROCEDURE AIS_tools_2
    @item nvarchar(100),
    @mats nvarchar(100),
    @vdor nvarchar(100),
    @vdpn nvarchar(100),
    @dfln nvarchar(100),
    @ddia nvarchar(100),
    @mafr nvarchar(100),
    @loca nvarchar(100),
    @csig nvarchar(100),
    @mafa nvarchar(100),
    @iub1 nvarchar(10),
    @iub3 nvarchar(10),
    @iub4 nvarchar(10),
    @iub5 nvarchar(10),
    @iu2f nvarchar(10),
    @dsca nvarchar(100),
    @isExact bit
AS
SELECT item, dsca, mats, vdor, vdpn, dfln, ddia, mafr, loca, csig, mafa, iub1, iub3, iub4, iub5, iu2f
FROM AIS_tools
WHERE (@item = '' OR (@isExact = 1 AND item = @item) OR (@isExact = 0 AND item LIKE '%' + @item + '%'))
  AND (@mats = '' OR (@isExact = 1 AND mats = @mats) OR (@isExact = 0 AND mats LIKE '%' + @mats + '%'))
  AND (@vdor = '' OR (@isExact = 1 AND vdor = @vdor) OR (@isExact = 0 AND vdor LIKE '%' + @vdor + '%'))
  AND (@vdpn = '' OR (@isExact = 1 AND vdpn = @vdpn) OR (@isExact = 0 AND vdpn LIKE '%' + @vdpn + '%'))
  AND (@dfln = '' OR (@isExact = 1 AND dfln = @dfln) OR (@isExact = 0 AND dfln LIKE '%' + @dfln + '%'))
  AND (@ddia = '' OR (@isExact = 1 AND ddia = @ddia) OR (@isExact = 0 AND ddia LIKE '%' + @ddia + '%'))
  AND (@mafr = '' OR (@isExact = 1 AND mafr = @mafr) OR (@isExact = 0 AND mafr LIKE '%' + @mafr + '%'))
  AND (@loca = '' OR (@isExact = 1 AND loca = @loca) OR (@isExact = 0 AND loca LIKE '%' + @loca + '%'))
  AND (@csig = '' OR (@isExact = 1 AND csig = @csig) OR (@isExact = 0 AND csig LIKE '%' + @csig + '%'))
  AND (@mafa = '' OR (@isExact = 1 AND mafa = @mafa) OR (@isExact = 0 AND mafa LIKE '%' + @mafa + '%'))
  AND (@iub1 <> 'Y' OR iub1 = 'Y')
  AND (@iub3 <> 'Y' OR iub3 = 'Y')
  AND (@iub4 <> 'Y' OR iub4 = 'Y')
  AND (@iub5 <> 'Y' OR iub5 = 'Y')
  AND (@iu2f <> 'Y' OR iu2f = 'Y')
  AND (@dsca = '' OR (@isExact = 1 AND dsca = @dsca) OR (@isExact = 0 AND dsca LIKE '%' + @dsca + '%'))
GO

CREATE PROCEDURE sp_AIS_getSelectItems
    @typeOfMaterial nvarchar(100),
    @objectField nvarchar(100),
    @keyword nvarchar(100)
AS
SELECT DISTINCT selectItem FROM (
    SELECT CASE @objectField WHEN 'item' THEN item WHEN 'dsca' THEN dsca WHEN 'vdor' THEN vdor WHEN 'vdpn' THEN vdpn WHEN 'dwar' THEN dwar WHEN 'cons' THEN cons WHEN 'dctk' THEN dctk WHEN 'dfil' THEN dfil WHEN 'wlog' THEN wlog WHEN 'czbc' THEN czbc WHEN 'hal3' THEN hal3 WHEN 'cutk' THEN cutk WHEN 'cutr' THEN cutr WHEN 'mafr' THEN mafr WHEN 'loca' THEN loca WHEN 'mafa' THEN mafa WHEN 'csig' THEN csig WHEN 'iub1' THEN iub1 WHEN 'iub3' THEN iub3 WHEN 'iub4' THEN iub4 WHEN 'iub5' THEN iub5 WHEN 'iu2f' THEN iu2f END AS selectItem FROM AIS_laminate WHERE @typeOfMaterial IN ('laminate')
    UNION ALL
    SELECT CASE @objectField WHEN 'item' THEN item WHEN 'dsca' THEN dsca WHEN 'vdor' THEN vdor WHEN 'vdpn' THEN vdpn WHEN 'dwar' THEN dwar WHEN 'atyp' THEN atyp WHEN 'dfil' THEN dfil WHEN 'rcpc' THEN rcpc WHEN 'lsdr' THEN lsdr WHEN 'hal3' THEN hal3 WHEN 'mafr' THEN mafr WHEN 'loca' THEN loca WHEN 'csig' THEN csig WHEN 'mafa' THEN mafa WHEN 'iub1' THEN iub1 WHEN 'iub3' THEN iub3 WHEN 'iub4' THEN iub4 WHEN 'iub5' THEN iub5 WHEN 'iu2f' THEN iu2f END AS selectItem FROM AIS_prepreg WHERE @typeOfMaterial IN ('prepreg', 'Pregreg')
    UNION ALL
    SELECT CASE @objectField WHEN 'item' THEN item WHEN 'dsca' THEN dsca WHEN 'mats' THEN mats WHEN 'vdor' THEN vdor WHEN 'dthi' THEN dthi WHEN 'dlen' THEN dlen WHEN 'dwid' THEN dwid WHEN 'mafr' THEN mafr WHEN 'loca' THEN loca WHEN 'csig' THEN csig WHEN 'itgp' THEN itgp WHEN 'mafa' THEN mafa WHEN 'iub1' THEN iub1 WHEN 'iub3' THEN iub3 WHEN 'iub4' THEN iub4 WHEN 'iub5' THEN iub5 WHEN 'iu2f' THEN iu2f END AS selectItem FROM AIS_board WHERE @typeOfMaterial IN ('board')
    UNION ALL
    SELECT CASE @objectField WHEN 'item' THEN item WHEN 'dsca' THEN dsca WHEN 'oztk' THEN oztk WHEN 'vdor' THEN vdor WHEN 'dlen' THEN dlen WHEN 'dwid' THEN dwid WHEN 'mafr' THEN mafr WHEN 'loca' THEN loca WHEN 'csig' THEN csig WHEN 'mafa' THEN mafa WHEN 'iub1' THEN iub1 WHEN 'iub3' THEN iub3 WHEN 'iub4' THEN iub4 WHEN 'iub5' THEN iub5 WHEN 'iu2f' THEN iu2f END AS selectItem FROM AIS_copperFoil WHERE @typeOfMaterial IN ('copperFoil')
    UNION ALL
    SELECT CASE @objectField WHEN 'item' THEN item WHEN 'dsca' THEN dsca WHEN 'vdor' THEN vdor WHEN 'mafr' THEN mafr WHEN 'loca' THEN loca WHEN 'csig' THEN csig WHEN 'dthi' THEN dthi WHEN 'vdpn' THEN vdpn WHEN 'dmmd' THEN dmmd WHEN 'dmtd' THEN dmtd WHEN 'hal3' THEN hal3 WHEN 'mafa' THEN mafa WHEN 'iub1' THEN iub1 WHEN 'iub3' THEN iub3 WHEN 'iub4' THEN iub4 WHEN 'iub5' THEN iub5 WHEN 'iu2f' THEN iu2f END AS selectItem FROM AIS_coverLay WHERE @typeOfMaterial IN ('coverLay')
    UNION ALL
    SELECT CASE @objectField WHEN 'item' THEN item WHEN 'dsca' THEN dsca WHEN 'vdor' THEN vdor WHEN 'mafr' THEN mafr WHEN 'loca' THEN loca WHEN 'csig' THEN csig WHEN 'hal3' THEN hal3 WHEN 'itgp' THEN itgp WHEN 'mafa' THEN mafa WHEN 'iub1' THEN iub1 WHEN 'iub3' THEN iub3 WHEN 'iub4' THEN iub4 WHEN 'iub5' THEN iub5 WHEN 'iu2f' THEN iu2f END AS selectItem FROM AIS_general WHERE @typeOfMaterial IN ('general')
    UNION ALL
    SELECT CASE @objectField WHEN 'item' THEN item WHEN 'dsca' THEN dsca WHEN 'vdor' THEN vdor WHEN 'mafr' THEN mafr WHEN 'loca' THEN loca WHEN 'mafa' THEN mafa WHEN 'csig' THEN csig WHEN 'iub1' THEN iub1 WHEN 'iub3' THEN iub3 WHEN 'iub4' THEN iub4 WHEN 'iub5' THEN iub5 WHEN 'iu2f' THEN iu2f END AS selectItem FROM AIS_metal WHERE @typeOfMaterial IN ('metal')
    UNION ALL
    SELECT CASE @objectField WHEN 'item' THEN item WHEN 'dsca' THEN dsca WHEN 'vdor' THEN vdor WHEN 'mafr' THEN mafr WHEN 'mats' THEN mats WHEN 'loca' THEN loca WHEN 'csig' THEN csig END AS selectItem FROM AIS_nonInventory WHERE @typeOfMaterial IN ('nonInventory', 'inventory')
    UNION ALL
    SELECT CASE @objectField WHEN 'item' THEN item WHEN 'dsca' THEN dsca WHEN 'vdor' THEN vdor WHEN 'mafr' THEN mafr WHEN 'loca' THEN loca WHEN 'csig' THEN csig WHEN 'mafa' THEN mafa WHEN 'iub1' THEN iub1 WHEN 'iub3' THEN iub3 WHEN 'iub4' THEN iub4 WHEN 'iub5' THEN iub5 WHEN 'iu2f' THEN iu2f END AS selectItem FROM AIS_packing WHERE @typeOfMaterial IN ('packing')
    UNION ALL
    SELECT CASE @objectField WHEN 'item' THEN item WHEN 'dsca' THEN dsca WHEN 'vdor' THEN vdor WHEN 'mafr' THEN mafr WHEN 'loca' THEN loca WHEN 'csig' THEN csig WHEN 'mafa' THEN mafa WHEN 'iub1' THEN iub1 WHEN 'iub3' THEN iub3 WHEN 'iub4' THEN iub4 WHEN 'iub5' THEN iub5 WHEN 'iu2f' THEN iu2f END AS selectItem FROM AIS_pcbaPacking WHERE @typeOfMaterial IN ('pcbaPacking')
    UNION ALL
    SELECT CASE @objectField WHEN 'item' THEN item WHEN 'dsca' THEN dsca WHEN 'vdpn' THEN vdpn WHEN 'adth' THEN adth WHEN 'dmtd' THEN dmtd WHEN 'dmlg' THEN dmlg WHEN 'hal3' THEN hal3 WHEN 'vdor' THEN vdor WHEN 'loca' THEN loca WHEN 'mafr' THEN mafr WHEN 'csig' THEN csig WHEN 'mafa' THEN mafa WHEN 'iub1' THEN iub1 WHEN 'iub3' THEN iub3 WHEN 'iub4' THEN iub4 WHEN 'iub5' THEN iub5 WHEN 'iu2f' THEN iu2f END AS selectItem FROM AIS_shieldingFilm WHERE @typeOfMaterial IN ('shieldingFilm', 'shieldlingFilm')
    UNION ALL
    SELECT CASE @objectField WHEN 'item' THEN item WHEN 'dsca' THEN dsca WHEN 'mafr' THEN mafr WHEN 'mafa' THEN mafa WHEN 'vdpn' THEN vdpn WHEN 'dthi' THEN dthi WHEN 'dmtd' THEN dmtd WHEN 'dmmd' THEN dmmd WHEN 'hal3' THEN hal3 WHEN 'vdor' THEN vdor WHEN 'loca' THEN loca WHEN 'csig' THEN csig WHEN 'iub1' THEN iub1 WHEN 'iub3' THEN iub3 WHEN 'iub4' THEN iub4 WHEN 'iub5' THEN iub5 WHEN 'iu2f' THEN iu2f END AS selectItem FROM AIS_adhesive WHERE @typeOfMaterial IN ('adhesive')
    UNION ALL
    SELECT CASE @objectField WHEN 'item' THEN item WHEN 'dsca' THEN dsca WHEN 'vdor' THEN vdor WHEN 'hade' THEN hade WHEN 'mafr' THEN mafr WHEN 'loca' THEN loca WHEN 'csig' THEN csig WHEN 'itgp' THEN itgp WHEN 'mafa' THEN mafa WHEN 'iub1' THEN iub1 WHEN 'iub3' THEN iub3 WHEN 'iub4' THEN iub4 WHEN 'iub5' THEN iub5 WHEN 'iu2f' THEN iu2f END AS selectItem FROM AIS_chemical WHERE @typeOfMaterial IN ('chemical')
    UNION ALL
    SELECT CASE @objectField WHEN 'item' THEN item WHEN 'dsca' THEN dsca WHEN 'vdpn' THEN vdpn WHEN 'vdor' THEN vdor WHEN 'dthi' THEN dthi WHEN 'dlen' THEN dlen WHEN 'dwid' THEN dwid WHEN 'mafr' THEN mafr WHEN 'loca' THEN loca WHEN 'csig' THEN csig WHEN 'mafa' THEN mafa WHEN 'iub1' THEN iub1 WHEN 'iub3' THEN iub3 WHEN 'iub4' THEN iub4 WHEN 'iub5' THEN iub5 WHEN 'iu2f' THEN iu2f END AS selectItem FROM AIS_dryFilm WHERE @typeOfMaterial IN ('dryFilm')
    UNION ALL
    SELECT CASE @objectField WHEN 'item' THEN item WHEN 'dsca' THEN dsca WHEN 'matg' THEN matg WHEN 'catg' THEN catg WHEN 'satg' THEN satg WHEN 'satc' THEN satc WHEN 'size' THEN size WHEN 'colr' THEN colr WHEN 'brnd' THEN brnd WHEN 'mdel' THEN mdel WHEN 'accd' THEN accd WHEN 'acde' THEN acde WHEN 'csig' THEN csig END AS selectItem FROM AIS_productionConsumables WHERE @typeOfMaterial IN ('productionConsumables')
    UNION ALL
    SELECT CASE @objectField WHEN 'item' THEN item WHEN 'dsca' THEN dsca WHEN 'vdpn' THEN vdpn WHEN 'adth' THEN adth WHEN 'dmtd' THEN dmtd WHEN 'dmlg' THEN dmlg WHEN 'hal3' THEN hal3 WHEN 'vdor' THEN vdor WHEN 'loca' THEN loca WHEN 'mafr' THEN mafr WHEN 'csig' THEN csig WHEN 'mafa' THEN mafa WHEN 'iub1' THEN iub1 WHEN 'iub3' THEN iub3 WHEN 'iub4' THEN iub4 WHEN 'iub5' THEN iub5 WHEN 'iu2f' THEN iu2f END AS selectItem FROM AIS_stiffener WHERE @typeOfMaterial IN ('stiffener')
    UNION ALL
    SELECT CASE @objectField WHEN 'item' THEN item WHEN 'dsca' THEN dsca WHEN 'mats' THEN mats WHEN 'vdor' THEN vdor WHEN 'vdpn' THEN vdpn WHEN 'dfln' THEN dfln WHEN 'ddia' THEN ddia WHEN 'mafr' THEN mafr WHEN 'loca' THEN loca WHEN 'csig' THEN csig WHEN 'mafa' THEN mafa WHEN 'iub1' THEN iub1 WHEN 'iub3' THEN iub3 WHEN 'iub4' THEN iub4 WHEN 'iub5' THEN iub5 WHEN 'iu2f' THEN iu2f END AS selectItem FROM AIS_tools WHERE @typeOfMaterial IN ('tools')
) AS T
WHERE selectItem <> '' AND selectItem LIKE '%' + @keyword + '%'
ORDER BY selectItem
GO

CREATE PROCEDURE sp_AIS_getAllSelect
    @typeOfMaterial nvarchar(100),
    @objectField nvarchar(100)
AS
SELECT DISTINCT selectItem FROM (
    SELECT CASE @objectField WHEN 'item' THEN item WHEN 'dsca' THEN dsca WHEN 'vdor' THEN vdor WHEN 'vdpn' THEN vdpn WHEN 'dwar' THEN dwar WHEN 'cons' THEN cons WHEN 'dctk' THEN dctk WHEN 'dfil' THEN dfil WHEN 'wlog' THEN wlog WHEN 'czbc' THEN czbc WHEN 'hal3' THEN hal3 WHEN 'cutk' THEN cutk WHEN 'cutr' THEN cutr WHEN 'mafr' THEN mafr WHEN 'loca' THEN loca WHEN 'mafa' THEN mafa WHEN 'csig' THEN csig WHEN 'iub1' THEN iub1 WHEN 'iub3' THEN iub3 WHEN 'iub4' THEN iub4 WHEN 'iub5' THEN iub5 WHEN 'iu2f' THEN iu2f END AS selectItem FROM AIS_laminate WHERE @typeOfMaterial IN ('laminate')
    UNION ALL
    SELECT CASE @objectField WHEN 'item' THEN item WHEN 'dsca' THEN dsca WHEN 'vdor' THEN vdor WHEN 'vdpn' THEN vdpn WHEN 'dwar' THEN dwar WHEN 'atyp' THEN atyp WHEN 'dfil' THEN dfil WHEN 'rcpc' THEN rcpc WHEN 'lsdr' THEN lsdr WHEN 'hal3' THEN hal3 WHEN 'mafr' THEN mafr WHEN 'loca' THEN loca WHEN 'csig' THEN csig WHEN 'mafa' THEN mafa WHEN 'iub1' THEN iub1 WHEN 'iub3' THEN iub3 WHEN 'iub4' THEN iub4 WHEN 'iub5' THEN iub5 WHEN 'iu2f' THEN iu2f END AS selectItem FROM AIS_prepreg WHERE @typeOfMaterial IN ('prepreg', 'Pregreg')
    UNION ALL
    SELECT CASE @objectField WHEN 'item' THEN item WHEN 'dsca' THEN dsca WHEN 'mats' THEN mats WHEN 'vdor' THEN vdor WHEN 'dthi' THEN dthi WHEN 'dlen' THEN dlen WHEN 'dwid' THEN dwid WHEN 'mafr' THEN mafr WHEN 'loca' THEN loca WHEN 'csig' THEN csig WHEN 'itgp' THEN itgp WHEN 'mafa' THEN mafa WHEN 'iub1' THEN iub1 WHEN 'iub3' THEN iub3 WHEN 'iub4' THEN iub4 WHEN 'iub5' THEN iub5 WHEN 'iu2f' THEN iu2f END AS selectItem FROM AIS_board WHERE @typeOfMaterial IN ('board')
    UNION ALL
    SELECT CASE @objectField WHEN 'item' THEN item WHEN 'dsca' THEN dsca WHEN 'oztk' THEN oztk WHEN 'vdor' THEN vdor WHEN 'dlen' THEN dlen WHEN 'dwid' THEN dwid WHEN 'mafr' THEN mafr WHEN 'loca' THEN loca WHEN 'csig' THEN csig WHEN 'mafa' THEN mafa WHEN 'iub1' THEN iub1 WHEN 'iub3' THEN iub3 WHEN 'iub4' THEN iub4 WHEN 'iub5' THEN iub5 WHEN 'iu2f' THEN iu2f END AS selectItem FROM AIS_copperFoil WHERE @typeOfMaterial IN ('copperFoil')
    UNION ALL
    SELECT CASE @objectField WHEN 'item' THEN item WHEN 'dsca' THEN dsca WHEN 'vdor' THEN vdor WHEN 'mafr' THEN mafr WHEN 'loca' THEN loca WHEN 'csig' THEN csig WHEN 'dthi' THEN dthi WHEN 'vdpn' THEN vdpn WHEN 'dmmd' THEN dmmd WHEN 'dmtd' THEN dmtd WHEN 'hal3' THEN hal3 WHEN 'mafa' THEN mafa WHEN 'iub1' THEN iub1 WHEN 'iub3' THEN iub3 WHEN 'iub4' THEN iub4 WHEN 'iub5' THEN iub5 WHEN 'iu2f' THEN iu2f END AS selectItem FROM AIS_coverLay WHERE @typeOfMaterial IN ('coverLay')
    UNION ALL
    SELECT CASE @objectField WHEN 'item' THEN item WHEN 'dsca' THEN dsca WHEN 'vdor' THEN vdor WHEN 'mafr' THEN mafr WHEN 'loca' THEN loca WHEN 'csig' THEN csig WHEN 'hal3' THEN hal3 WHEN 'itgp' THEN itgp WHEN 'mafa' THEN mafa WHEN 'iub1' THEN iub1 WHEN 'iub3' THEN iub3 WHEN 'iub4' THEN iub4 WHEN 'iub5' THEN iub5 WHEN 'iu2f' THEN iu2f END AS selectItem FROM AIS_general WHERE @typeOfMaterial IN ('general')
    UNION ALL
    SELECT CASE @objectField WHEN 'item' THEN item WHEN 'dsca' THEN dsca WHEN 'vdor' THEN vdor WHEN 'mafr' THEN mafr WHEN 'loca' THEN loca WHEN 'mafa' THEN mafa WHEN 'csig' THEN csig WHEN 'iub1' THEN iub1 WHEN 'iub3' THEN iub3 WHEN 'iub4' THEN iub4 WHEN 'iub5' THEN iub5 WHEN 'iu2f' THEN iu2f END AS selectItem FROM AIS_metal WHERE @typeOfMaterial IN ('metal')
    UNION ALL
    SELECT CASE @objectField WHEN 'item' THEN item WHEN 'dsca' THEN dsca WHEN 'vdor' THEN vdor WHEN 'mafr' THEN mafr WHEN 'mats' THEN mats WHEN 'loca' THEN loca WHEN 'csig' THEN csig END AS selectItem FROM AIS_nonInventory WHERE @typeOfMaterial IN ('nonInventory', 'inventory')
    UNION ALL
    SELECT CASE @objectField WHEN 'item' THEN item WHEN 'dsca' THEN dsca WHEN 'vdor' THEN vdor WHEN 'mafr' THEN mafr WHEN 'loca' THEN loca WHEN 'csig' THEN csig WHEN 'mafa' THEN mafa WHEN 'iub1' THEN iub1 WHEN 'iub3' THEN iub3 WHEN 'iub4' THEN iub4 WHEN 'iub5' THEN iub5 WHEN 'iu2f' THEN iu2f END AS selectItem FROM AIS_packing WHERE @typeOfMaterial IN ('packing')
    UNION ALL
    SELECT CASE @objectField WHEN 'item' THEN item WHEN 'dsca' THEN dsca WHEN 'vdor' THEN vdor WHEN 'mafr' THEN mafr WHEN 'loca' THEN loca WHEN 'csig' THEN csig WHEN 'mafa' THEN mafa WHEN 'iub1' THEN iub1 WHEN 'iub3' THEN iub3 WHEN 'iub4' THEN iub4 WHEN 'iub5' THEN iub5 WHEN 'iu2f' THEN iu2f END AS selectItem FROM AIS_pcbaPacking WHERE @typeOfMaterial IN ('pcbaPacking')
    UNION ALL
    SELECT CASE @objectField WHEN 'item' THEN item WHEN 'dsca' THEN dsca WHEN 'vdpn' THEN vdpn WHEN 'adth' THEN adth WHEN 'dmtd' THEN dmtd WHEN 'dmlg' THEN dmlg WHEN 'hal3' THEN hal3 WHEN 'vdor' THEN vdor WHEN 'loca' THEN loca WHEN 'mafr' THEN mafr WHEN 'csig' THEN csig WHEN 'mafa' THEN mafa WHEN 'iub1' THEN iub1 WHEN 'iub3' THEN iub3 WHEN 'iub4' THEN iub4 WHEN 'iub5' THEN iub5 WHEN 'iu2f' THEN iu2f END AS selectItem FROM AIS_shieldingFilm WHERE @typeOfMaterial IN ('shieldingFilm', 'shieldlingFilm')
    UNION ALL
    SELECT CASE @objectField WHEN 'item' THEN item WHEN 'dsca' THEN dsca WHEN 'mafr' THEN mafr WHEN 'mafa' THEN mafa WHEN 'vdpn' THEN vdpn WHEN 'dthi' THEN dthi WHEN 'dmtd' THEN dmtd WHEN 'dmmd' THEN dmmd WHEN 'hal3' THEN hal3 WHEN 'vdor' THEN vdor WHEN 'loca' THEN loca WHEN 'csig' THEN csig WHEN 'iub1' THEN iub1 WHEN 'iub3' THEN iub3 WHEN 'iub4' THEN iub4 WHEN 'iub5' THEN iub5 WHEN 'iu2f' THEN iu2f END AS selectItem FROM AIS_adhesive WHERE @typeOfMaterial IN ('adhesive')
    UNION ALL
    SELECT CASE @objectField WHEN 'item' THEN item WHEN 'dsca' THEN dsca WHEN 'vdor' THEN vdor WHEN 'hade' THEN hade WHEN 'mafr' THEN mafr WHEN 'loca' THEN loca WHEN 'csig' THEN csig WHEN 'itgp' THEN itgp WHEN 'mafa' THEN mafa WHEN 'iub1' THEN iub1 WHEN 'iub3' THEN iub3 WHEN 'iub4' THEN iub4 WHEN 'iub5' THEN iub5 WHEN 'iu2f' THEN iu2f END AS selectItem FROM AIS_chemical WHERE @typeOfMaterial IN ('chemical')
    UNION ALL
    SELECT CASE @objectField WHEN 'item' THEN item WHEN 'dsca' THEN dsca WHEN 'vdpn' THEN vdpn WHEN 'vdor' THEN vdor WHEN 'dthi' THEN dthi WHEN 'dlen' THEN dlen WHEN 'dwid' THEN dwid WHEN 'mafr' THEN mafr WHEN 'loca' THEN loca WHEN 'csig' THEN csig WHEN 'mafa' THEN mafa WHEN 'iub1' THEN iub1 WHEN 'iub3' THEN iub3 WHEN 'iub4' THEN iub4 WHEN 'iub5' THEN iub5 WHEN 'iu2f' THEN iu2f END AS selectItem FROM AIS_dryFilm WHERE @typeOfMaterial IN ('dryFilm')
    UNION ALL
    SELECT CASE @objectField WHEN 'item' THEN item WHEN 'dsca' THEN dsca WHEN 'matg' THEN matg WHEN 'catg' THEN catg WHEN 'satg' THEN satg WHEN 'satc' THEN satc WHEN 'size' THEN size WHEN 'colr' THEN colr WHEN 'brnd' THEN brnd WHEN 'mdel' THEN mdel WHEN 'accd' THEN accd WHEN 'acde' THEN acde WHEN 'csig' THEN csig END AS selectItem FROM AIS_productionConsumables WHERE @typeOfMaterial IN ('productionConsumables')
    UNION ALL
    SELECT CASE @objectField WHEN 'item' THEN item WHEN 'dsca' THEN dsca WHEN 'vdpn' THEN vdpn WHEN 'adth' THEN adth WHEN 'dmtd' THEN dmtd WHEN 'dmlg' THEN dmlg WHEN 'hal3' THEN hal3 WHEN 'vdor' THEN vdor WHEN 'loca' THEN loca WHEN 'mafr' THEN mafr WHEN 'csig' THEN csig WHEN 'mafa' THEN mafa WHEN 'iub1' THEN iub1 WHEN 'iub3' THEN iub3 WHEN 'iub4' THEN iub4 WHEN 'iub5' THEN iub5 WHEN 'iu2f' THEN iu2f END AS selectItem FROM AIS_stiffener WHERE @typeOfMaterial IN ('stiffener')
    UNION ALL
    SELECT CASE @objectField WHEN 'item' THEN item WHEN 'dsca' THEN dsca WHEN 'mats' THEN mats WHEN 'vdor' THEN vdor WHEN 'vdpn' THEN vdpn WHEN 'dfln' THEN dfln WHEN 'ddia' THEN ddia WHEN 'mafr' THEN mafr WHEN 'loca' THEN loca WHEN 'csig' THEN csig WHEN 'mafa' THEN mafa WHEN 'iub1' THEN iub1 WHEN 'iub3' THEN iub3 WHEN 'iub4' THEN iub4 WHEN 'iub5' THEN iub5 WHEN 'iu2f' THEN iu2f END AS selectItem FROM AIS_tools WHERE @typeOfMaterial IN ('tools')
) AS T
WHERE selectItem <> ''
ORDER BY selectItem
GO

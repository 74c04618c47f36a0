-- Material tables of the web search pages (src/AIS/*.aspx.cs), SQL Server dialect.
-- One table per material; the columns carry the pages' field codes, which are also the
-- parameter names of the procedures in 02_procedures.sql and the column names they return
-- (item first: the grid sorts by the first column). Values are text, also the numeric-looking
-- ones (the pages send every filter as text). The usage flags iub1..iu2f hold 'Y' or ''.
-- Field codes: item = part number, dsca = description, vdor = vendor, vdpn = vendor part number,
-- mafr = manufacturer, mafa = MAF, loca = location, csig = signal code, iub1 = usage B1 (Y or
-- empty), iub3 = usage B3, iub4 = usage B4, iub5 = usage B5, iu2f = usage B2F, hal3 = halogen
-- free, dwar = warp, dfil = fill, cons = construction, dctk = core thickness, wlog = with logo,
-- czbc = ZBC, cutk = copper thickness, cutr = copper treatment, atyp = type, rcpc = resin
-- content, lsdr = laser drillable, dthi = thickness, dlen = length, dwid = width, dmmd = length,
-- dmtd = width, dmlg = length, adth = adhesive thickness, mats = material species, itgp = item
-- group, oztk = copper thickness (oz), hade = hazard designation, dfln = flute length, ddia =
-- diameter, matg = main category, catg = category, satg = sub category, satc = sub category (CN),
-- size = size, colr = colour, brnd = brand, mdel = model, accd = account code, acde = account
-- code description.

CREATE TABLE AIS_laminate (
    item nvarchar(100),
    dsca nvarchar(100),
    vdor nvarchar(100),
    vdpn nvarchar(100),
    dwar nvarchar(100),
    cons nvarchar(100),
    dctk nvarchar(100),
    dfil nvarchar(100),
    wlog nvarchar(100),
    czbc nvarchar(100),
    hal3 nvarchar(100),
    cutk nvarchar(100),
    cutr nvarchar(100),
    mafr nvarchar(100),
    loca nvarchar(100),
    mafa nvarchar(100),
    csig nvarchar(100),
    iub1 nvarchar(10),
    iub3 nvarchar(10),
    iub4 nvarchar(10),
    iub5 nvarchar(10),
    iu2f nvarchar(10),
    PRIMARY KEY (item)
)
GO

CREATE TABLE AIS_prepreg (
    item nvarchar(100),
    dsca nvarchar(100),
    vdor nvarchar(100),
    vdpn nvarchar(100),
    dwar nvarchar(100),
    atyp nvarchar(100),
    dfil nvarchar(100),
    rcpc nvarchar(100),
    lsdr nvarchar(100),
    hal3 nvarchar(100),
    mafr nvarchar(100),
    loca nvarchar(100),
    csig nvarchar(100),
    mafa nvarchar(100),
    iub1 nvarchar(10),
    iub3 nvarchar(10),
    iub4 nvarchar(10),
    iub5 nvarchar(10),
    iu2f nvarchar(10),
    PRIMARY KEY (item)
)
GO

CREATE TABLE AIS_board (
    item nvarchar(100),
    dsca nvarchar(100),
    mats nvarchar(100),
    vdor nvarchar(100),
    dthi nvarchar(100),
    dlen nvarchar(100),
    dwid nvarchar(100),
    mafr nvarchar(100),
    loca nvarchar(100),
    csig nvarchar(100),
    itgp nvarchar(100),
    mafa nvarchar(100),
    iub1 nvarchar(10),
    iub3 nvarchar(10),
    iub4 nvarchar(10),
    iub5 nvarchar(10),
    iu2f nvarchar(10),
    PRIMARY KEY (item)
)
GO

CREATE TABLE AIS_copperFoil (
    item nvarchar(100),
    dsca nvarchar(100),
    oztk nvarchar(100),
    vdor nvarchar(100),
    dlen nvarchar(100),
    dwid nvarchar(100),
    mafr nvarchar(100),
    loca nvarchar(100),
    csig nvarchar(100),
    mafa nvarchar(100),
    iub1 nvarchar(10),
    iub3 nvarchar(10),
    iub4 nvarchar(10),
    iub5 nvarchar(10),
    iu2f nvarchar(10),
    PRIMARY KEY (item)
)
GO

CREATE TABLE AIS_coverLay (
    item nvarchar(100),
    dsca nvarchar(100),
    vdor nvarchar(100),
    mafr nvarchar(100),
    loca nvarchar(100),
    csig nvarchar(100),
    dthi nvarchar(100),
    vdpn nvarchar(100),
    dmmd nvarchar(100),
    dmtd nvarchar(100),
    hal3 nvarchar(100),
    mafa nvarchar(100),
    iub1 nvarchar(10),
    iub3 nvarchar(10),
    iub4 nvarchar(10),
    iub5 nvarchar(10),
    iu2f nvarchar(10),
    PRIMARY KEY (item)
)
GO

CREATE TABLE AIS_general (
    item nvarchar(100),
    dsca nvarchar(100),
    vdor nvarchar(100),
    mafr nvarchar(100),
    loca nvarchar(100),
    csig nvarchar(100),
    hal3 nvarchar(100),
    itgp nvarchar(100),
    mafa nvarchar(100),
    iub1 nvarchar(10),
    iub3 nvarchar(10),
    iub4 nvarchar(10),
    iub5 nvarchar(10),
    iu2f nvarchar(10),
    PRIMARY KEY (item)
)
GO

CREATE TABLE AIS_metal (
    item nvarchar(100),
    dsca nvarchar(100),
    vdor nvarchar(100),
    mafr nvarchar(100),
    loca nvarchar(100),
    mafa nvarchar(100),
    csig nvarchar(100),
    iub1 nvarchar(10),
    iub3 nvarchar(10),
    iub4 nvarchar(10),
    iub5 nvarchar(10),
    iu2f nvarchar(10),
    PRIMARY KEY (item)
)
GO

CREATE TABLE AIS_nonInventory (
    item nvarchar(100),
    dsca nvarchar(100),
    vdor nvarchar(100),
    mafr nvarchar(100),
    mats nvarchar(100),
    loca nvarchar(100),
    csig nvarchar(100),
    PRIMARY KEY (item)
)
GO

CREATE TABLE AIS_packing (
    item nvarchar(100),
    dsca nvarchar(100),
    vdor nvarchar(100),
    mafr nvarchar(100),
    loca nvarchar(100),
    csig nvarchar(100),
    mafa nvarchar(100),
    iub1 nvarchar(10),
    iub3 nvarchar(10),
    iub4 nvarchar(10),
    iub5 nvarchar(10),
    iu2f nvarchar(10),
    PRIMARY KEY (item)
)
GO

CREATE TABLE AIS_pcbaPacking (
    item nvarchar(100),
    dsca nvarchar(100),
    vdor nvarchar(100),
    mafr nvarchar(100),
    loca nvarchar(100),
    csig nvarchar(100),
    mafa nvarchar(100),
    iub1 nvarchar(10),
    iub3 nvarchar(10),
    iub4 nvarchar(10),
    iub5 nvarchar(10),
    iu2f nvarchar(10),
    PRIMARY KEY (item)
)
GO

CREATE TABLE AIS_shieldingFilm (
    item nvarchar(100),
    dsca nvarchar(100),
    vdpn nvarchar(100),
    adth nvarchar(100),
    dmtd nvarchar(100),
    dmlg nvarchar(100),
    hal3 nvarchar(100),
    vdor nvarchar(100),
    loca nvarchar(100),
    mafr nvarchar(100),
    csig nvarchar(100),
    mafa nvarchar(100),
    iub1 nvarchar(10),
    iub3 nvarchar(10),
    iub4 nvarchar(10),
    iub5 nvarchar(10),
    iu2f nvarchar(10),
    PRIMARY KEY (item)
)
GO

CREATE TABLE AIS_adhesive (
    item nvarchar(100),
    dsca nvarchar(100),
    mafr nvarchar(100),
    mafa nvarchar(100),
    vdpn nvarchar(100),
    dthi nvarchar(100),
    dmtd nvarchar(100),
    dmmd nvarchar(100),
    hal3 nvarchar(100),
    vdor nvarchar(100),
    loca nvarchar(100),
    csig nvarchar(100),
    iub1 nvarchar(10),
    iub3 nvarchar(10),
    iub4 nvarchar(10),
    iub5 nvarchar(10),
    iu2f nvarchar(10),
    PRIMARY KEY (item)
)
GO

CREATE TABLE AIS_chemical (
    item nvarchar(100),
    dsca nvarchar(100),
    vdor nvarchar(100),
    hade nvarchar(100),
    mafr nvarchar(100),
    loca nvarchar(100),
    csig nvarchar(100),
    itgp nvarchar(100),
    mafa nvarchar(100),
    iub1 nvarchar(10),
    iub3 nvarchar(10),
    iub4 nvarchar(10),
    iub5 nvarchar(10),
    iu2f nvarchar(10),
    PRIMARY KEY (item)
)
GO

CREATE TABLE AIS_dryFilm (
    item nvarchar(100),
    dsca nvarchar(100),
    vdpn nvarchar(100),
    vdor nvarchar(100),
    dthi nvarchar(100),
    dlen nvarchar(100),
    dwid nvarchar(100),
    mafr nvarchar(100),
    loca nvarchar(100),
    csig nvarchar(100),
    mafa nvarchar(100),
    iub1 nvarchar(10),
    iub3 nvarchar(10),
    iub4 nvarchar(10),
    iub5 nvarchar(10),
    iu2f nvarchar(10),
    PRIMARY KEY (item)
)
GO

CREATE TABLE AIS_productionConsumables (
    item nvarchar(100),
    dsca nvarchar(100),
    matg nvarchar(100),
    catg nvarchar(100),
    satg nvarchar(100),
    satc nvarchar(100),
    size nvarchar(100),
    colr nvarchar(100),
    brnd nvarchar(100),
    mdel nvarchar(100),
    accd nvarchar(100),
    acde nvarchar(100),
    csig nvarchar(100),
    PRIMARY KEY (item)
)
GO

CREATE TABLE AIS_stiffener (
    item nvarchar(100),
    dsca nvarchar(100),
    vdpn nvarchar(100),
    adth nvarchar(100),
    dmtd nvarchar(100),
    dmlg nvarchar(100),
    hal3 nvarchar(100),
    vdor nvarchar(100),
    loca nvarchar(100),
    mafr nvarchar(100),
    csig nvarchar(100),
    mafa nvarchar(100),
    iub1 nvarchar(10),
    iub3 nvarchar(10),
    iub4 nvarchar(10),
    iub5 nvarchar(10),
    iu2f nvarchar(10),
    PRIMARY KEY (item)
)
GO

CREATE TABLE AIS_tools (
    item nvarchar(100),
    dsca nvarchar(100),
    mats nvarchar(100),
    vdor nvarchar(100),
    vdpn nvarchar(100),
    dfln nvarchar(100),
    ddia nvarchar(100),
    mafr nvarchar(100),
    loca nvarchar(100),
    csig nvarchar(100),
    mafa nvarchar(100),
    iub1 nvarchar(10),
    iub3 nvarchar(10),
    iub4 nvarchar(10),
    iub5 nvarchar(10),
    iu2f nvarchar(10),
    PRIMARY KEY (item)
)
GO

''' <summary>
''' The customer statistics (revenue over five seasons, ribbon filters) on the seeded orders of the SQL Server
''' stand-in with AIS212 from db/. A message box or other modal window that comes up is closed and fails the test.
''' </summary>
Public Class StatisticsTests
    Implements IDisposable

    Private ReadOnly Fenster As New Form With {.Width = 1200, .Height = 800}
    Private ReadOnly Dialoge As New List(Of String)
    Private WithEvents Waechter As New Timer With {.Interval = 200}
    Private ReadOnly Statistik As AIS.ctlS_Kundenstatistik

    Public Sub New()
        AIS.AISUtils.loadIni()
        AIS.AISUtils.loadSprachen()
        Dim antwort As String = AIS.AISUtils.DBConnect("Open", "AIS212")
        Assert.False(antwort.StartsWith(">"), antwort)
        Waechter.Start()
        Statistik = New AIS.ctlS_Kundenstatistik
        Fenster.Controls.Add(Statistik)
        Fenster.Show()
        Statistik.Init()
    End Sub

    Private Sub Waechter_Tick(sender As Object, e As EventArgs) Handles Waechter.Tick
        For Each frm As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).ToList()
            Dialoge.Add(frm.Text)
            frm.Close()
        Next
    End Sub

    Private Function Zeilen() As List(Of DataRow)
        Dim vw = Statistik.vwKundenliste
        Return Enumerable.Range(0, vw.RowCount).Select(Function(i) vw.GetDataRow(i)).ToList()
    End Function

    Private Function Zeile(KDN As Integer) As DataRow
        Return Zeilen().Single(Function(r) CInt(r("KDKDN")) = KDN)
    End Function

    <Fact>
    Public Sub RevenueOfTheFiveSeasonsIsSummedPerCustomer()
        ' Six seeded customers ordered in seasons 63-67, the one with the highest season-67 revenue first.
        Assert.Equal(6, Statistik.vwKundenliste.RowCount)
        Assert.Equal(1040506, CInt(Zeilen()(0)("KDKDN")))
        ' 1010203: season 67 = 947.40, seasons 66 to 63 = 767.80 each (season 62 is not among the five).
        Dim sonnenschein As DataRow = Zeile(1010203)
        Assert.Equal(947.4D, CDec(sonnenschein("SAI_1")))
        Assert.Equal(767.8D, CDec(sonnenschein("SAI_2")))
        Assert.Equal(767.8D, CDec(sonnenschein("SAI_5")))
        ' 1030405 ordered in 67, 65 and 63 only: season 66 stays empty.
        Dim huber As DataRow = Zeile(1030405)
        Assert.Equal(1316.7D, CDec(huber("SAI_1")))
        Assert.True(IsDBNull(huber("SAI_2")))
        Assert.Empty(Dialoge)
    End Sub

    <Fact>
    Public Sub FilterItemsNarrowTheRows()
        Statistik.btnLND_DE.Checked = True
        Assert.Equal(4, Statistik.vwKundenliste.RowCount)
        Assert.All(Zeilen(), Sub(r) Assert.Equal("DE", CStr(r("KDLND")).Trim))
        ' A filter of another group, run on the server (customers with a flyer order), narrows further.
        Statistik.BarCheckItem2.Checked = True
        Assert.Equal({1010203}, Zeilen().Select(Function(r) CInt(r("KDKDN"))).ToArray())
        Assert.Empty(Dialoge)
    End Sub

    <Fact>
    Public Sub FilterMatchingNothingGivesAnEmptyGrid()
        ' No seeded customer ordered in the current and the year-before-last season but not in the last one.
        Statistik.btnWiederbesteller.Checked = True
        Assert.Equal(0, Statistik.vwKundenliste.RowCount)
        Assert.Empty(Dialoge)
        Statistik.btnWiederbesteller.Checked = False
        Assert.Equal(6, Statistik.vwKundenliste.RowCount)
    End Sub

    <Fact>
    Public Sub DoubleClickOnAnEmptyCustomerListOpensNothing()
        Dim geoeffnet As Boolean
        AddHandler Statistik.show_AISModul, Sub(m, n, t) geoeffnet = True
        Statistik.btnWiederbesteller.Checked = True
        Assert.Equal(0, Statistik.vwKundenliste.RowCount)
        Statistik.vwKundenliste_DoubleClick(Statistik.vwKundenliste, EventArgs.Empty)
        Assert.False(geoeffnet)
        Assert.Empty(Dialoge)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Waechter.Stop()
        Fenster.Close()
        Fenster.Dispose()
    End Sub

End Class

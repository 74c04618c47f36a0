' Jobs that rest on the stand-in grids and tabs of stubs/Vendors under Mono, on the seeded database
' AIS212 of the SQL Server stand-in (started as in .ci/test): deleting an order while a cell of the list is being
' edited, closing the only customer tab, a column width of the stock list, a date entered in and one emptied from
' the overdue-order review, clicks on a size cell.
Imports AIS

Public Class StandInGridTests

    Private Shared Sub Verbinden()
        AISUtils.loadIni()
        AISUtils._SPR = "DE"
        Dim Ergebnis As String = AISUtils.DBConnect("Open", "AIS212")
        Assert.False(Ergebnis.StartsWith(">"), Ergebnis)
    End Sub

    Private Shared Function Finde(Of T As Control)(ByVal wurzel As Control, ByVal name As String) As T
        Dim c = wurzel.Controls.Find(name, True)
        Assert.NotEmpty(c)
        Return DirectCast(c(0), T)
    End Function

    Private Shared Function Nachfahren(ByVal wurzel As Control) As IEnumerable(Of Control)
        Return wurzel.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(Nachfahren(c)))
    End Function

    ''' <summary>Answers the message boxes that come up, in turn, with the given results.</summary>
    Private Shared Function Antworten(ByVal ParamArray Ergebnisse() As DialogResult) As Timer
        Dim offen As New Queue(Of DialogResult)(Ergebnisse)
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal).ToList()
                                   f.DialogResult = If(offen.Count > 0, offen.Dequeue(), DialogResult.Cancel)
                               Next
                           End Sub
        t.Start()
        Return t
    End Function

    <Fact>
    Public Sub Order_deleted_after_a_No_while_its_cell_is_edited()
        Verbinden()
        Using con As New SqlClient.SqlConnection(AISUtils._connect)
            con.Open()
            For Each BST As Integer In {97, 98}
                Using cmd As New SqlClient.SqlCommand("insert into BSTKopf (BKUSR, BKFIR, BKBST, BKPBR, BKKDN, BKWAE, BKERFDAT, BKKZSTATUS) values (@USR, @FIR, @BST, 1, 1010203, 'EUR', @DAT, 'E')", con)
                    cmd.Parameters.AddWithValue("@USR", 17)
                    cmd.Parameters.AddWithValue("@FIR", 1)
                    cmd.Parameters.AddWithValue("@BST", BST)
                    cmd.Parameters.AddWithValue("@DAT", New Date(2020, 1, 1).AddDays(BST))
                    cmd.ExecuteNonQuery()
                End Using
            Next
        End Using
        Using f As New Form With {.Width = 1200, .Height = 800}, vw As New ctlBestellungVW With {.Dock = DockStyle.Fill}
            Try
                f.Controls.Add(vw)
                f.Show()
                Application.DoEvents()
                Dim dg = Finde(Of C1.Win.C1TrueDBGrid.C1TrueDBGrid)(vw, "dgErfasst")
                ' The oldest order is the last row; a click on its current cell opens the cell's editor (as under Mono).
                dg.Row = dg.Splits(0).Rows.Count - 1
                Assert.Equal(97, CInt(dg(dg.Row, "BKBST")))
                dg.BeginEdit(True)
                Using Antworten(DialogResult.No, DialogResult.Yes)
                    vw.menLoeschen_Click(Nothing, EventArgs.Empty)
                    vw.menLoeschen_Click(Nothing, EventArgs.Empty)
                End Using
                Dim gezeigt = Enumerable.Range(0, dg.Splits(0).Rows.Count).Select(Function(i) CInt(dg(i, "BKBST"))).ToList()
                Assert.DoesNotContain(97, gezeigt)
                Assert.Contains(98, gezeigt)
                Using cmd As New SqlClient.SqlCommand("select count(*) from BSTKopf where BKUSR=@USR and BKFIR=@FIR and BKBST=@BST", AISUtils._sqlcon)
                    cmd.Parameters.AddWithValue("@USR", 17)
                    cmd.Parameters.AddWithValue("@FIR", 1)
                    cmd.Parameters.AddWithValue("@BST", 97)
                    Assert.Equal(0, CInt(cmd.ExecuteScalar))
                End Using
            Finally
                vw.loeschen_Bestellung(17, 1, 97)
                vw.loeschen_Bestellung(17, 1, 98)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Only_customer_tab_closes_to_the_list()
        Verbinden()
        Using f As New Form With {.Size = New Size(1280, 900)}, kd As New ctlKD
            f.Controls.Add(kd)
            f.Show()
            kd.init()
            kd.fill(1040506, "tabAllgemein")
            Dim pane = Finde(Of DevExpress.XtraBars.Navigation.TabPane)(kd, "TabPane1")
            Assert.Equal(2, pane.Pages.Count)
            ' The "Ende" button of the customer's page has the focus when it is clicked.
            Dim ende = Finde(Of Control)(pane.SelectedTab, "btnEnde")
            ende.Select()
            DirectCast(ende, Button).PerformClick()
            Application.DoEvents()
            Assert.Equal(1, pane.Pages.Count)
            Assert.Same(pane.Pages(0), pane.SelectedTab)
        End Using
    End Sub

    <Fact>
    Public Sub Stock_column_width_kept_to_the_next_start_and_restored()
        Verbinden()
        Dim designer As Integer
        ' The user lists the stock, widens "Bezeichnung", lists again and ends the program (finish keeps the layout).
        Using f As New Form With {.Size = New Size(1280, 900)}, ctl As New ctlLagerbestand
            f.Controls.Add(ctl)
            f.Show()
            ctl.init()
            ctl.Visible = True
            ctl.btnFilterReset_Click(Nothing, EventArgs.Empty)
            designer = Spalte(ctl, "ARBEZ").Width
            Spalte(ctl, "ARBEZ").Width = designer + 150
            ctl.btnFilterReset_Click(Nothing, EventArgs.Empty)
            ctl.finish()
        End Using
        ' At the next start the widened width is there; the grid menu's restore puts back the designer's width.
        Using f As New Form With {.Size = New Size(1280, 900)}, ctl As New ctlLagerbestand
            f.Controls.Add(ctl)
            f.Show()
            ctl.init()
            ctl.Visible = True
            ctl.btnFilterReset_Click(Nothing, EventArgs.Empty)
            Assert.Equal(designer + 150, Spalte(ctl, "ARBEZ").Width)
            ctl.dgBestand.Focus()
            ctl.menLayoutReset_Click(Nothing, EventArgs.Empty)
            Assert.Equal(designer, Spalte(ctl, "ARBEZ").Width)
        End Using
    End Sub

    ''' <summary>The column of the stock list showing the field, as the user sees and drags it.</summary>
    Private Shared Function Spalte(ByVal ctl As ctlLagerbestand, ByVal feld As String) As DataGridViewColumn
        Return DirectCast(ctl.dgBestand, DataGridView).Columns.Cast(Of DataGridViewColumn).First(Function(c) c.DataPropertyName = feld)
    End Function

    <Fact>
    Public Sub Date_entered_in_the_review_clears_delete()
        Verbinden()
        Using frm As New frmAuftragskontrolle
            frm.init()
            frm.Show()
            Application.DoEvents()
            Dim grid = Finde(Of DevExpress.XtraGrid.GridControl)(frm, "dgAuftragskontrolle")
            Dim view = DirectCast(grid.MainView, DevExpress.XtraGrid.Views.Grid.GridView)
            Dim zeile As DataRow = view.GetDataRow(0)
            zeile("LIFDEL") = True
            ' The user types a date into the "Liefern AB" cell of the first row and leaves it.
            Dim dgv = Nachfahren(grid).OfType(Of DataGridView).First(Function(g) g.Columns.Cast(Of DataGridViewColumn).Any(Function(c) c.DataPropertyName = "LIFAB"))
            dgv.CurrentCell = dgv(dgv.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.DataPropertyName = "LIFAB").Index, 0)
            Assert.True(dgv.BeginEdit(True))
            dgv.EditingControl.Text = New Date(2027, 2, 1).ToShortDateString
            Assert.True(dgv.EndEdit())
            Assert.Equal(New Date(2027, 2, 1), CDate(zeile("LIFAB")))
            Assert.False(CBool(zeile("LIFDEL")))
        End Using
    End Sub

    <Fact>
    Public Sub Date_emptied_in_the_review_keeps_deliver()
        Verbinden()
        Using frm As New frmAuftragskontrolle
            frm.init()
            frm.Show()
            Application.DoEvents()
            Dim grid = Finde(Of DevExpress.XtraGrid.GridControl)(frm, "dgAuftragskontrolle")
            Dim zeile As DataRow = DirectCast(grid.MainView, DevExpress.XtraGrid.Views.Grid.GridView).GetDataRow(0)
            zeile("LIFOK") = True
            ' The user empties the "Liefern AB" cell of the first row and leaves it.
            Dim dgv = Nachfahren(grid).OfType(Of DataGridView).First(Function(g) g.Columns.Cast(Of DataGridViewColumn).Any(Function(c) c.DataPropertyName = "LIFAB"))
            dgv.CurrentCell = dgv(dgv.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.DataPropertyName = "LIFAB").Index, 0)
            Assert.True(dgv.BeginEdit(True))
            dgv.EditingControl.Text = ""
            Assert.True(dgv.EndEdit())
            Assert.True(IsDBNull(zeile("LIFAB")))
            Assert.True(CBool(zeile("LIFOK")))
        End Using
    End Sub

    <Fact>
    Public Sub Two_clicks_on_a_size_cell_add_two()
        Verbinden()
        AISUtils._AISUSR = 17
        AISUtils._FIR = 1
        AISUtils._AISUmgebung = "AIS212"
        Using f As New Form With {.Size = New Size(1280, 800)}, ctl As New ctlBestellung With {.CtlNr = 1, .VWModus = "NEW", .parmUSR = 17, .parmFIR = 1}
            f.Controls.Add(ctl)
            f.Show()
            ctl.Init()
            ctl.fill_KDN(1010203)
            Finde(Of TabControl)(ctl, "tabBestellung").SelectedIndex = 1
            ctl.uebernehmen_Artikel({41020})
            Dim fg = Finde(Of C1.Win.C1FlexGrid.C1FlexGrid)(ctl, "fgAuf")
            Application.DoEvents()
            ' Two left clicks on size 38 of the first colour, as the mouse gives them to the grid.
            Dim zelle = fg.GetCellDisplayRectangle(5, 2, False)
            Dim klick As New MouseEventArgs(MouseButtons.Left, 1, zelle.X + zelle.Width \ 2, zelle.Y + zelle.Height \ 2, 0)
            Dim druecken = GetType(Control).GetMethod("OnMouseDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            Dim loslassen = GetType(Control).GetMethod("OnMouseUp", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            For i As Integer = 1 To 2
                druecken.Invoke(fg, {klick})
                loslassen.Invoke(fg, {klick})
                Application.DoEvents()
            Next
            fg.FinishEditing()
            Assert.Equal(2, CInt(fg(2, 5)))
        End Using
    End Sub

End Class

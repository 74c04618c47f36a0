Imports AIS

''' <summary>Order entry (ctlBestellung) against the SQL Server stand-in started by .ci/test (AIS212 from db/).</summary>
Public Class OrderEntryTests

    Private Shared Sub Verbinden()
        AISUtils.loadIni()
        AISUtils._SPR = "DE"
        AISUtils._AISUSR = 17
        AISUtils._FIR = 1
        AISUtils._AISUmgebung = "AIS212"
        Dim Ergebnis As String = AISUtils.DBConnect("Open", "AIS212")
        Assert.False(Ergebnis.StartsWith(">"), Ergebnis)
    End Sub

    ''' <summary>A new order control on a form, initialised on the seeded season 67 and brand 1.</summary>
    Private Shared Function neue_Bestellung(ByVal f As Form) As ctlBestellung
        Dim ctl As New ctlBestellung With {.CtlNr = 1, .VWModus = "NEW", .parmUSR = 17, .parmFIR = 1}
        f.Controls.Add(ctl)
        f.Show()
        ctl.Init()
        Return ctl
    End Function

    Private Shared Function Finde(Of T As Control)(ByVal ctl As Control, ByVal Name As String) As T
        Return CType(ctl.Controls.Find(Name, True)(0), T)
    End Function

    <Fact>
    Public Sub EnteredOrderIsSavedToBSTKopfAndBSTPos()
        Verbinden()
        Using f As New Form With {.Size = New Size(1280, 800)}
            Dim ctl As ctlBestellung = neue_Bestellung(f)
            ctl.fill_KDN(1010203)
            ' On to the positions tab, as the user goes there after the header.
            Finde(Of TabControl)(ctl, "tabBestellung").SelectedIndex = 1
            ctl.uebernehmen_Artikel({41020, 43050})

            ' The grid shows the first article: 2 pieces of the first colour in size 38.
            Dim fg = Finde(Of C1.Win.C1FlexGrid.C1FlexGrid)(ctl, "fgAuf")
            fg(2, 5) = 2
            ' The second article through the tree: 3 pieces of the first colour and cup in size 80.
            Dim tree = Finde(Of TreeView)(ctl, "tvwArtikel")
            tree.SelectedNode = tree.Nodes.Cast(Of TreeNode).SelectMany(Function(g) g.Nodes.Cast(Of TreeNode)).First(Function(n) CInt(n.Tag) = 43050)
            fg(2, 6) = 3

            Assert.Equal("", ctl.pruefen_Bestellung())
            Dim BST As Integer = ctl.speichern_Bestellung()

            Using cmd As New SqlClient.SqlCommand("select BKKDN, BKPBR, BKLND from BSTKOPF where BKUSR=17 and BKFIR=1 and BKBST=@BST", AISUtils._sqlcon)
                cmd.Parameters.AddWithValue("@BST", BST)
                Using r = cmd.ExecuteReader()
                    Assert.True(r.Read())
                    Assert.Equal(1010203, CInt(r("BKKDN")))
                    Assert.Equal(1, CInt(r("BKPBR")))
                    Assert.Equal("DE", r("BKLND").ToString.Trim)
                End Using
            End Using
            Using cmd As New SqlClient.SqlCommand("select BPART, BPMNG02, BPMNG03, BPMNG from BSTPOS where BPUSR=17 and BPFIR=1 and BPBST=@BST order by BPPOS", AISUtils._sqlcon)
                cmd.Parameters.AddWithValue("@BST", BST)
                Dim t As New DataTable
                Call New SqlClient.SqlDataAdapter(cmd).Fill(t)
                Assert.Equal(2, t.Rows.Count)
                Assert.Equal(41020, CInt(t.Rows(0)("BPART")))
                Assert.Equal(2, CInt(t.Rows(0)("BPMNG02")))
                Assert.Equal(43050, CInt(t.Rows(1)("BPART")))
                Assert.Equal(3, CInt(t.Rows(1)("BPMNG03")))
                Assert.Equal(3D, CDec(t.Rows(1)("BPMNG")))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub OrderWithoutCustomerNumberIsRefused()
        Verbinden()
        Using f As New Form
            Dim ctl As ctlBestellung = neue_Bestellung(f)
            ctl.uebernehmen_Artikel({41020})
            Assert.Equal("Kunde nicht gefunden!", ctl.pruefen_Bestellung())
        End Using
    End Sub

End Class

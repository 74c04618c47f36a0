Imports combit.ListLabel29
Imports DevExpress.Charts.Native
Imports DevExpress.XtraEditors
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Menu
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Rebar
Imports C1.Win.C1TrueDBGrid
Imports System.Security.Cryptography
Imports DevExpress.XtraEditors.Controls
Imports EO.WebBrowser


Namespace AIS
Partial Public Class ctlKD_Kunde
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Raised with EventArgs.Empty when the end button is clicked; this control does nothing else
    ''' to close itself, so closing depends on whoever handles the event.
    ''' </summary>
    Public Event CloseTab As EventHandler

    ''' <summary>
    ''' Wires the shared data objects to _sqlcon, then attaches every child control to its tab page
    ''' with the same steps: add, name, init, dock to fill, show. Language and colours are applied
    ''' after that, and the CDH tab is removed if its data file is missing.
    ''' </summary>
    Public Sub init()
        Me.Visible = False
        sqlcmd = New SqlClient.SqlCommand
        sqlcmd.Connection = _sqlcon
        ' The adapter's SelectCommand is the same object as sqlcmd, so any later change to
        ' sqlcmd's CommandText or parameters changes what datenadapter fills.
        datenadapter = New SqlClient.SqlDataAdapter
        datenadapter.SelectCommand = sqlcmd
        ' Each child's Name is set before its init runs. Some children are docked before init and
        ' others after.
        tabCDH.Controls.Add(CtlKD_CDH1)
        CtlKD_CDH1.Name = "CtlKD_CDH1"
        CtlKD_CDH1.init()
        CtlKD_CDH1.Dock = DockStyle.Fill
        CtlKD_CDH1.Visible = True
        tabKD_MyInfo.Controls.Add(CtlKD_CRM1)
        CtlKD_CRM1.Name = "CtlKD_CRM1"
        CtlKD_CRM1.init()
        CtlKD_CRM1.Dock = DockStyle.Fill
        CtlKD_CRM1.Visible = True

        tabPRL.Controls.Add(CtlKD_PRL1)
        CtlKD_PRL1.Name = "ctlKD_PRL1"
        CtlKD_PRL1.init()
        CtlKD_PRL1.Dock = DockStyle.Fill
        CtlKD_PRL1.Visible = True

        tabB2B.Controls.Add(CtlKD_B2B1)
        CtlKD_B2B1.Name = "ctlKD_B2B1"
        CtlKD_B2B1.init()
        CtlKD_B2B1.Dock = DockStyle.Fill
        CtlKD_B2B1.Visible = True
        tabWWW.Controls.Add(CtlKD_WWW1)
        CtlKD_WWW1.Name = "CtlKD_WWW1"
        CtlKD_WWW1.init()
        CtlKD_WWW1.Dock = DockStyle.Fill
        CtlKD_WWW1.Visible = True
        tabGoogle.Controls.Add(CtlKD_Google1)
        CtlKD_Google1.Name = "CtlKD_Google1"
        CtlKD_Google1.init()
        CtlKD_Google1.Dock = DockStyle.Fill
        CtlKD_Google1.Visible = True
        tabAuftrag.Controls.Add(CtlKD_Auftrag1)
        CtlKD_Auftrag1.Name = "CtlKD_Auftrag1"
        CtlKD_Auftrag1.Dock = DockStyle.Fill
        CtlKD_Auftrag1.init()
        CtlKD_Auftrag1.Visible = True
        tabLieferung.Controls.Add(CtlKD_Lieferung1)
        CtlKD_Lieferung1.Name = "CtlKD_Lieferung1"
        CtlKD_Lieferung1.init()
        CtlKD_Lieferung1.Dock = DockStyle.Fill
        CtlKD_Lieferung1.Visible = True
        tabRechnung.Controls.Add(CtlKD_Rechnung1)
        CtlKD_Rechnung1.Name = "CtlKD_Rechnungen1"
        CtlKD_Rechnung1.Dock = DockStyle.Fill
        CtlKD_Rechnung1.init()
        CtlKD_Rechnung1.Visible = True
        tabOffeneAufPos.Controls.Add(CtlKD_OffeneAufPos1)
        CtlKD_OffeneAufPos1.Name = "CtlKD_OffeneAufPos1"
        CtlKD_OffeneAufPos1.init()
        CtlKD_OffeneAufPos1.Dock = DockStyle.Fill
        CtlKD_OffeneAufPos1.Visible = True
        tabAufPosDel.Controls.Add(CtlKD_AufPosDel1)
        CtlKD_AufPosDel1.Name = "CtlKD_AufPosDel1"
        CtlKD_AufPosDel1.init()
        CtlKD_AufPosDel1.Dock = DockStyle.Fill
        CtlKD_AufPosDel1.Visible = True
        tabWerbung.Controls.Add(CtlKD_Werbung1)
        CtlKD_Werbung1.Name = "CtlKD_Werbung1"
        CtlKD_Werbung1.init()
        CtlKD_Werbung1.Dock = DockStyle.Fill
        CtlKD_Werbung1.Visible = True
        tabFibu.Controls.Add(CtlKD_Fibu1)
        CtlKD_Fibu1.Name = "CtKD_Fibu1"
        CtlKD_Fibu1.init()
        CtlKD_Fibu1.Dock = DockStyle.Fill
        CtlKD_Fibu1.Visible = True
        tabRetouren.Controls.Add(CtlKD_Retouren1)
        CtlKD_Retouren1.Name = "CtlKD_Retouren1"
        CtlKD_Retouren1.Dock = DockStyle.Fill
        CtlKD_Retouren1.init()
        CtlKD_Retouren1.Visible = True
        tabCharts.Controls.Add(CtlKD_Chart1)
        CtlKD_Chart1.Name = "CtlKD_Chart1"
        ' KDN is assigned before init so the chart's initialization already runs with this value.
        CtlKD_Chart1.KDN = "0"
        CtlKD_Chart1.init()
        CtlKD_Chart1.Dock = DockStyle.Fill
        CtlKD_Chart1.Visible = True

        ' Called only after every child tab control has been added and initialized.
        set_sprache()
        ChangeColor()

        ' The design checkbox is shown only when _LLDesigner is true.
        cbxDesign.Visible = _LLDesigner
        ' OrElse skips the file check when the path is empty. The file name is appended without a
        ' separator, so the path must end with one: "C:\data\" gives "C:\data\Kunde.dbf".
        ' CtlKD_CDH1 was already initialized above even when its tab is removed here.
        If _PfadCDHWinner = "" OrElse My.Computer.FileSystem.FileExists(_PfadCDHWinner & "Kunde.dbf") = False Then
            tabKD.TabPages.Remove(tabCDH)
        End If
    End Sub

    ''' <summary>
    ''' Public and bound to btnEnde through Handles, so it runs on each click of that button.
    ''' </summary>
    Public Sub btnEnde_Click(sender As Object, e As EventArgs) Handles btnEnde.Click
        RaiseEvent CloseTab(Me, EventArgs.Empty)
    End Sub


End Class
End Namespace

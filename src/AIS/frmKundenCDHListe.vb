' Loads every customer record from the FoxPro table Kunde into the typed dataset table CDHKunde
' and shows it in the grid dgCDHKunde. The load handler opens the OLE DB connection, fills the
' table, closes the connection, and then passes the text fields through convertFromDOS. While
' converting, it finds the row with the latest kld value. It then applies a saved layout file if
' one exists, sets German captions and filter dropdowns on the columns, and puts the latest change
' in the window title.
Imports System.Data.OleDb

Namespace AIS
Public Class frmKundenCDHListe

    Public _sqlcon As New OleDbConnection
    Public sqlcmd As New OleDbCommand
    Public reader As OleDbDataReader
    Public datenadapter As New OleDbDataAdapter
    Public Tabelle As New DataTable
    ''' <summary>
    ''' Runs once when the form loads. If the connection cannot be opened, the form closes before
    ''' any data, layout or caption work takes place.
    ''' </summary>
    Public Sub frmKundenInfoCDH_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim lastchange As Date
        Dim lastchangeName As String = ""

        Try
            ' The VFPOLEDB provider takes the folder in _PfadCDHWinner as its data source, so the
            ' table name Kunde in the query resolves to a file in that folder.
            _sqlcon.ConnectionString = "Provider=VFPOLEDB.1;Data Source=" & _PfadCDHWinner
            _sqlcon.Open()
        Catch ex As Exception
            MsgBox("Die Verbindung zu CDH Winner konnte nicht aufgebaut werden!" & vbCrLf & vbCrLf & _
                   "Prüfen Sie ob sich die Datei 'Kunde.dbf' im Verzeichnis '" & _PfadCDHWinner & "' befindet" & vbCrLf & _
                   "und ob der Foxbase OleDB Treiber 'VFPOLEDBSetup.msi' installiert ist!" & vbCrLf & ex.Message)
            Me.Close()
            Exit Sub
        End Try

        Me.WindowState = FormWindowState.Maximized
        ' A fresh dataset instance is created on every load, so rows from an earlier load are
        ' never kept.
        dsKundenstamm = New AIS.dsKundenstamm

        dsKundenstamm.CDHKunde.Rows.Clear()

        sqlcmd.Connection = _sqlcon
        sqlcmd.CommandText = "select * from Kunde"
        datenadapter.SelectCommand = sqlcmd
        ' The grid is bound before Fill, so the filled rows appear through the binding without
        ' rebinding.
        dgCDHKunde.SetDataBinding(dsKundenstamm, "CDHKunde", False)
        Try
            ' A failed Fill only shows the message. The method carries on with whatever rows were
            ' loaded, possibly none.
            datenadapter.Fill(dsKundenstamm.CDHKunde)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' The connection is closed straight after Fill; all later work uses only the in-memory
        ' table.
        _sqlcon.Close()

        ' The converted values are written back into the same rows, so the grid shows the
        ' converted text.
        For Each row As dsKundenstamm.CDHKundeRow In dsKundenstamm.CDHKunde
            row.km = convertFromDOS(row.km)     'Kurzname
            row.kn1 = convertFromDOS(row.kn1)   'Name1
            row.kn2 = convertFromDOS(row.kn2)   'Name2
            row.kn3 = convertFromDOS(row.kn3)   'Name3
            row.kst = convertFromDOS(row.kst)   'Strasse
            row.kor = convertFromDOS(row.kor)   'Ort
            row.ktext = convertFromDOS(row.ktext)   'Bemerkungen
            row.kb1 = convertFromDOS(row.kb1)   'gf.Aufsicht
            row.kb2 = convertFromDOS(row.kb2)   'stv. gf.Aufsicht
            'Datum der letzten Änderung feststellen
            If row.kld > lastchange Then
                ' lastchange starts at the Date default, so the first row with a later kld always
                ' replaces it. On a tie the earlier row is kept. If the table is empty, the title
                ' shows the default date and an empty name.
                lastchange = row.kld
                lastchangeName = row.kn1.TrimEnd & ", " & row.kor.TrimEnd
            End If
        Next

        'Layouteinstellungen laden
        If My.Computer.FileSystem.FileExists(_PfadResourcen & "CDHKunde.layout") Then
            ' The layout is loaded before the caption loop, so captions set below override any
            ' captions stored in the layout file.
            dgCDHKunde.LoadLayout(_PfadResourcen & "CDHKunde.layout")
        End If

        For i As Integer = 0 To dgCDHKunde.Columns.Count - 1
            ' A field not listed here keeps the caption it already has, either from the layout or
            ' from the binding.
            Select Case dgCDHKunde.Columns(i).DataField
                Case "kn" : dgCDHKunde.Columns(i).Caption = "Kd-Nr"
                Case "km" : dgCDHKunde.Columns(i).Caption = "Kurzname"
                Case "kn1" : dgCDHKunde.Columns(i).Caption = "Name-1"
                Case "kn2" : dgCDHKunde.Columns(i).Caption = "Name-2"
                Case "kn3" : dgCDHKunde.Columns(i).Caption = "Name-3"
                Case "kst" : dgCDHKunde.Columns(i).Caption = "Straße"
                Case "kco" : dgCDHKunde.Columns(i).Caption = "Land"
                Case "kpl" : dgCDHKunde.Columns(i).Caption = "PLZ"
                Case "kor" : dgCDHKunde.Columns(i).Caption = "Ort"
                Case "ktf" : dgCDHKunde.Columns(i).Caption = "Telefon-1"
                Case "ktf2" : dgCDHKunde.Columns(i).Caption = "Telefon-2"
                Case "kta" : dgCDHKunde.Columns(i).Caption = "Fax"
                Case "ktext" : dgCDHKunde.Columns(i).Caption = "Text"
                Case "kbx" : dgCDHKunde.Columns(i).Caption = "WWW"
                Case "ktt" : dgCDHKunde.Columns(i).Caption = "E-Mail"
                Case "ked" : dgCDHKunde.Columns(i).Caption = "Eröffnung"
                Case "kld" : dgCDHKunde.Columns(i).Caption = "L.Änderung"
                Case "kbd" : dgCDHKunde.Columns(i).Caption = "L.Besuch"
                Case "kud" : dgCDHKunde.Columns(i).Caption = "L.Auftrag"
                Case "kgm" : dgCDHKunde.Columns(i).Caption = "KGS"
                Case "kin" : dgCDHKunde.Columns(i).Caption = "ID"
                Case "kui" : dgCDHKunde.Columns(i).Caption = "UID"
                Case "kmt" : dgCDHKunde.Columns(i).Caption = "Mobiltelef."
                Case "kb1" : dgCDHKunde.Columns(i).Caption = "Bem-1"
                Case "kb2" : dgCDHKunde.Columns(i).Caption = "Bem-2"
                Case "kv1" : dgCDHKunde.Columns(i).Caption = "V-1"
                Case "kv2" : dgCDHKunde.Columns(i).Caption = "V-2"
                Case "kv3" : dgCDHKunde.Columns(i).Caption = "V-3"
                Case "kkg" : dgCDHKunde.Columns(i).Caption = "KD.Gruppe"
                Case "kag" : dgCDHKunde.Columns(i).Caption = "Abnehmergruppe"
                Case "kpf" : dgCDHKunde.Columns(i).Caption = "Postfach"
                Case "kplp" : dgCDHKunde.Columns(i).Caption = "PF-PLZ"
            End Select
            ' These filter settings apply to every column, whether or not it got a caption above.
            dgCDHKunde.Columns(i).FilterDropdown = True 'Alle Spalten können gefiltert werden
            dgCDHKunde.Columns(i).FilterDropdownText = "(Alle)"
            dgCDHKunde.Columns(i).FilterEscape = ""     'verhindert, dass die Fenster beim Editieren geschlossen werden 
        Next
        dgCDHKunde.RecordSelectorWidth = 8
        Me.Text = "CDH Winner - Letze Änderung am " & lastchange.ToShortDateString & " " & lastchangeName
    End Sub
End Class
End Namespace

' Lets the user give an order a separate delivery address, optionally prefilled from the
' customer's stored shipping addresses. Checking cbxNeulif shows the address text boxes and calls
' fill_cbxLieferadresse, which queries KundenVersand through the shared sqlcmd and reader and adds
' one Adresse per row to cbxLieferadresse. Picking an entry copies its fields into the text boxes,
' which stay editable. Unchecking empties and hides everything.
Imports System.Data.SqlClient


Namespace AIS
Partial Public Class ctlBestellung
    Inherits System.Windows.Forms.UserControl

    Public Sub cbxNeulif_CheckedChanged(sender As Object, e As EventArgs) Handles cbxNeulif.CheckedChanged
        If cbxNeulif.CheckState = CheckState.Checked Then

            cbxLieferadresse.Visible = True
            K_lifnam.Visible = True
            K_lifnam2.Visible = True
            K_lifstr.Visible = True
            K_liflnd.Visible = True
            K_lifplz.Visible = True
            K_lifort.Visible = True
            ' K_KDN.Text is converted to Integer during this call, before the query's Try, so a
            ' non-numeric customer number raises here instead of showing a message box.
            fill_cbxLieferadresse(K_KDN.Text)

            ' With no stored addresses only the combo box is hidden; the text boxes stay visible
            ' so an address can be typed by hand.
            If cbxLieferadresse.Items.Count = 0 Then
                cbxLieferadresse.Visible = False
            End If
        Else
            cbxLieferadresse.Items.Clear()
            K_lifnam.Text = ""
            K_lifnam2.Text = ""
            K_lifstr.Text = ""
            K_liflnd.Text = ""
            K_lifplz.Text = ""
            K_lifort.Text = ""
            cbxLieferadresse.Visible = False
            K_lifnam.Visible = False
            K_lifnam2.Visible = False
            K_lifstr.Visible = False
            K_liflnd.Visible = False
            K_lifplz.Visible = False
            K_lifort.Visible = False
        End If
    End Sub
    Sub fill_cbxLieferadresse(ByVal KVKDN As Integer)

        ' Clearing first keeps repeated checking from stacking duplicate entries.
        cbxLieferadresse.Items.Clear()

        ' rtrim strips trailing padding so the text boxes get trimmed values; rows come sorted by
        ' name, then city.
        sqlcmd.CommandText = "
select KVKDN,rtrim(KVNAM) as KVNAM,rtrim(KVNAM2) as KVNAM2, rtrim(KVSTR) as KVSTR,KVLND,rtrim(KVPLZ) as KVPLZ,rtrim(KVORT) as KVORT 
from KundenVersand 
where KVFIR=1 and KVPBR=0 and KVKDN=@KVKDN 
order by KVNAM,KVORT
"

        ' sqlcmd is shared with other queries, so earlier parameters are removed before this one
        ' is added.
        sqlcmd.Parameters.Clear()
        sqlcmd.Parameters.Add(New SqlParameter("@KVKDN", SqlDbType.Int)).Value = KVKDN
        cbxLieferadresse.DisplayMember = "KVADR"


        ' A failed query or a NULL column ends loading and shows the error. Rows read before it stay
        ' in the list.
        Try
            reader = sqlcmd.ExecuteReader
            While reader.Read
                Dim Adresse As New Adresse
                Adresse.KDN = reader.GetValue(reader.GetOrdinal("KVKDN"))
                Adresse.NAM = reader.GetString(reader.GetOrdinal("KVNAM"))
                Adresse.NAM2 = reader.GetString(reader.GetOrdinal("KVNAM2"))
                Adresse.STR = reader.GetString(reader.GetOrdinal("KVSTR"))
                Adresse.LND = reader.GetString(reader.GetOrdinal("KVLND"))
                Adresse.PLZ = reader.GetString(reader.GetOrdinal("KVPLZ"))
                Adresse.ORT = reader.GetString(reader.GetOrdinal("KVORT"))
                cbxLieferadresse.Items.Add(Adresse)
            End While
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        Finally
            reader.Close()
        End Try


    End Sub
    Public Sub cbxLieferadresse_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxLieferadresse.SelectedIndexChanged

        ' SelectedItem is an Adresse added by fill_cbxLieferadresse; its members are read
        ' late-bound.
        Dim CONTENTS = cbxLieferadresse.SelectedItem
        K_lifnam.Text = CONTENTS.NAM
        K_lifnam2.Text = CONTENTS.NAM2
        K_lifstr.Text = CONTENTS.STR
        K_liflnd.Text = CONTENTS.LND
        K_lifplz.Text = CONTENTS.PLZ
        K_lifort.Text = CONTENTS.ORT

    End Sub


End Class
End Namespace

Option Strict Off

Imports DevExpress.XtraEditors
Imports c1.Win.C1FlexGrid

Namespace AIS
Partial Public Class ctlBestellung
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer

    Dim cbxFIR As Integer = 1 ' nur für protal oder Admin gedacht zum Filtern der FilialenNr - kann halt dann schon vorbelegt werden
    Dim SAAKTRAB As Integer = 0 ' Bestellungen	
    Public K_NeukundeKZ As Boolean = False
    Dim Kunde_STORNO As Boolean = False

    Public BSTPos As Integer = 0
    Public PicResize As Boolean = False
    Public Schalter_LB_Sofort As Boolean = False
    Dim Menge As Integer = 1

    ''' <summary>
    ''' Each continuation piece except the last ends with a comma, so the joined string stays one
    ''' comma-separated list; keep that when adding columns.
    ''' </summary>
    Dim strSQL_ArtikelMerkmale As String = "ARFLY,ARFL2,AREZT,ARCAB,ARCUL,ARMAC,ARUNI,ARNOS,ARMAS,ARMAT,ARBEA,ARALO,ARANI,ARBLU,ARBLW," _
                & "ARBUN,ARETH,ARFOT,ARGRA,ARKAR,ARMARI,ARPAI,ARPLA,ARSTK,ARSTR,ARTUP,ARBAN,ARBLA,ARTRI,ARPUP,ARBUS,ARBUE,ARIBU,ARHUE," _
                & "ARTSL,ARVSH,ARTRV,ARTAU,ARTAB,ARTWA,ARSCL,ARHSC,ARSPC,ARSUC,ARSTU,ARHST,ARHRU,ARTRU,ARKRU,ARSRU,ARKMV,ARHBUKZ"

    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are released only on an explicit Dispose, never from the
            ' finalizer.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In Finally so the base control is disposed even if releasing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
End Namespace

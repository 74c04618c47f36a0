' Keeps one record of integer and string fields; Init resets them all to zero or empty text, and
' KVADR joins several of them into one line.
Namespace AIS
Public Class Adresse

    Property FIR As Integer
    Property KDN As Integer
    Property NAM As String
    Property NAM2 As String
    Property NAM3 As String
    Property STR As String
    Property LND As String
    Property PLZ As String
    Property ORT As String
    Property TEL As String
    Property FAX As String
    Property GLN As String
    Property UID As String
    Property StNr As String
    Property MAIL As String

    ReadOnly Property KVADR As String
        Get
            ' Calls TrimEnd on NAM, STR, PLZ and ORT, so each must be set first, for instance by
            ' Init; LND stays untrimmed. Example: "A ", "B", "X", "1 ", "C" gives "A, B X-1 C".
            Return NAM.TrimEnd + ", " + STR.TrimEnd + " " + LND + "-" + PLZ.TrimEnd + " " + ORT.TrimEnd
        End Get
    End Property

    Public Overrides Function ToString() As String
        Return NAM
    End Function

    Public Function Init()
        FIR = 0
        KDN = 0
        NAM = ""
        NAM2 = ""
        NAM3 = ""
        STR = ""
        LND = ""
        PLZ = ""
        ORT = ""
        TEL = ""
        FAX = ""
        GLN = ""
        UID = ""
        StNr = ""
        MAIL = ""
        Init = True
    End Function

End Class
End Namespace

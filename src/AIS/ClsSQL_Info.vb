Namespace AIS
Public Class ClsSQL_Info
    Public Property Version As String
    Public Property VersionNr As Integer
    Public Property ProductLevel As String
    Public Property Edition As String
    Public Property ProductVersion As String
    Public Property InstanceName As String
    Public Property LocalDB As Boolean
    Public Property MachineName As String
    Public Property Collation As String

    ''' <summary>
    ''' Clears every field to "", 0 or False so that no string stays Nothing. With no declared
    ''' return type, True is returned as Object.
    ''' </summary>
    Function Init()
        Version = "" 'As String
        VersionNr = 0 'As Integer
        ProductLevel = "" 'As String
        Edition = "" 'As String
        ProductVersion = "" 'As String
        InstanceName = "" 'As String
        LocalDB = False 'As Boolean
        MachineName = "" 'As String
        Collation = "" 'As String
        Return True
    End Function
End Class
End Namespace

Option Strict Off
Option Explicit On

Namespace AIS
Partial Public Class dsKundenstamm
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub KundeRowChangeEventHandler(ByVal sender As Object, ByVal e As KundeRowChangeEvent)
    
    Public Delegate Sub KundenListeRowChangeEventHandler(ByVal sender As Object, ByVal e As KundenListeRowChangeEvent)
    
    Public Delegate Sub KundentextRowChangeEventHandler(ByVal sender As Object, ByVal e As KundentextRowChangeEvent)
    
    Public Delegate Sub RechkopfRowChangeEventHandler(ByVal sender As Object, ByVal e As RechkopfRowChangeEvent)
    
    Public Delegate Sub RechposRowChangeEventHandler(ByVal sender As Object, ByVal e As RechposRowChangeEvent)
    
    Public Delegate Sub KD_UebersichtRowChangeEventHandler(ByVal sender As Object, ByVal e As KD_UebersichtRowChangeEvent)
    
    Public Delegate Sub OffeneAufposRowChangeEventHandler(ByVal sender As Object, ByVal e As OffeneAufposRowChangeEvent)
    
    Public Delegate Sub KD_AufPosDelRowChangeEventHandler(ByVal sender As Object, ByVal e As KD_AufPosDelRowChangeEvent)
    
    Public Delegate Sub Kunden_PBRRowChangeEventHandler(ByVal sender As Object, ByVal e As Kunden_PBRRowChangeEvent)
    
    Public Delegate Sub Kunden_PRLRowChangeEventHandler(ByVal sender As Object, ByVal e As Kunden_PRLRowChangeEvent)
    
    Public Delegate Sub BildPosRowChangeEventHandler(ByVal sender As Object, ByVal e As BildPosRowChangeEvent)
    
    Public Delegate Sub HV_KundenRowChangeEventHandler(ByVal sender As Object, ByVal e As HV_KundenRowChangeEvent)
    
    Public Delegate Sub Kunden_WKZRowChangeEventHandler(ByVal sender As Object, ByVal e As Kunden_WKZRowChangeEvent)
    
    Public Delegate Sub WerbungRowChangeEventHandler(ByVal sender As Object, ByVal e As WerbungRowChangeEvent)
    
    Public Delegate Sub Kunden_ComboRowChangeEventHandler(ByVal sender As Object, ByVal e As Kunden_ComboRowChangeEvent)
    
    Public Delegate Sub BSTPosKDNRowChangeEventHandler(ByVal sender As Object, ByVal e As BSTPosKDNRowChangeEvent)
    
    Public Delegate Sub RetourenRowChangeEventHandler(ByVal sender As Object, ByVal e As RetourenRowChangeEvent)
    
    Public Delegate Sub KDSTAT_VO_NORowChangeEventHandler(ByVal sender As Object, ByVal e As KDSTAT_VO_NORowChangeEvent)
    
    Public Delegate Sub Kunden_SOPORowChangeEventHandler(ByVal sender As Object, ByVal e As Kunden_SOPORowChangeEvent)
    
    Public Delegate Sub Kunden_FibuRowChangeEventHandler(ByVal sender As Object, ByVal e As Kunden_FibuRowChangeEvent)
    
    Public Delegate Sub PaketRowChangeEventHandler(ByVal sender As Object, ByVal e As PaketRowChangeEvent)
    
    Public Delegate Sub CDHKundeRowChangeEventHandler(ByVal sender As Object, ByVal e As CDHKundeRowChangeEvent)
    
End Class
End Namespace

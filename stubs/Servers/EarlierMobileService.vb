' Stand-in for the mobile service, which can't be had here: the older ValneLixMobilServis contract. Its
' data contracts are the same on the wire as ValnelixMobil1015's, so each call is handed to MobileService
' (the same store) and its values are carried across through the data contract serializer.
Imports System.IO
Imports System.Runtime.Serialization

''' <summary>The mobile service under the ValneLixMobilServis.IServerService contract.</summary>
<ServiceBehavior(InstanceContextMode:=InstanceContextMode.Single)>
Public Class EarlierMobileService
    Implements Mobil.IServerService

    Private ReadOnly s As MobileService

    Public Sub New(service As MobileService)
        s = service
    End Sub

    ''' <summary>The value as the same data contract in the other contract's type T.</summary>
    Private Shared Function C(Of T)(value As Object) As T
        Using m As New MemoryStream()
            Call New DataContractSerializer(value.GetType()).WriteObject(m, value)
            m.Position = 0
            Return CType(New DataContractSerializer(GetType(T)).ReadObject(m), T)
        End Using
    End Function

    Public Function FirmaDogrula(u As String, p As String) As Mobil.Sonuc Implements Mobil.IServerService.FirmaDogrula
        Return C(Of Mobil.Sonuc)(s.FirmaDogrula(u, p))
    End Function

    Public Function FirmaSifreDegistir(u As String, p As String, newPassword As String) As Mobil.Sonuc Implements Mobil.IServerService.FirmaSifreDegistir
        Return C(Of Mobil.Sonuc)(s.FirmaSifreDegistir(u, p, newPassword))
    End Function

    Public Function FirmaKullaniciKaydet(u As String, p As String, name As String) As Mobil.SonucOflong Implements Mobil.IServerService.FirmaKullaniciKaydet
        Return C(Of Mobil.SonucOflong)(s.FirmaKullaniciKaydet(u, p, name, Nothing))
    End Function

    Public Function FirmaKullaniciSil(u As String, p As String, id As Long) As Mobil.Sonuc Implements Mobil.IServerService.FirmaKullaniciSil
        Return C(Of Mobil.Sonuc)(s.FirmaKullaniciSil(u, p, id))
    End Function

    Public Function FirmaKullaniciList(u As String, p As String) As Mobil.SonucOfArrayOfFirmaKullaniciOF0CRfDP Implements Mobil.IServerService.FirmaKullaniciList
        Return C(Of Mobil.SonucOfArrayOfFirmaKullaniciOF0CRfDP)(s.FirmaKullaniciList(u, p))
    End Function

    Public Function SantiyeKaydet(e As Mobil.Santiye) As Mobil.SonucOflong Implements Mobil.IServerService.SantiyeKaydet
        Return C(Of Mobil.SonucOflong)(s.SantiyeKaydet(C(Of Santiye)(e)))
    End Function

    Public Function SantiyeGuncelle(e As Mobil.Santiye) As Mobil.Sonuc Implements Mobil.IServerService.SantiyeGuncelle
        Return C(Of Mobil.Sonuc)(s.SantiyeGuncelle(C(Of Santiye)(e)))
    End Function

    Public Function SantiyeSil(u As String, p As String, id As Long) As Mobil.Sonuc Implements Mobil.IServerService.SantiyeSil
        Return C(Of Mobil.Sonuc)(s.SantiyeSil(u, p, id))
    End Function

    Public Function SantiyeKonumuGetir(u As String, p As String, id As Long) As Mobil.SonucOfstring Implements Mobil.IServerService.SantiyeKonumuGetir
        Return C(Of Mobil.SonucOfstring)(s.SantiyeKonumuGetir(u, p, id))
    End Function

    Public Function ImalatKaydet(e As Mobil.Imalat) As Mobil.SonucOflong Implements Mobil.IServerService.ImalatKaydet
        Return C(Of Mobil.SonucOflong)(s.ImalatKaydet(C(Of Imalat)(e)))
    End Function

    Public Function ImalatGuncelle(e As Mobil.Imalat) As Mobil.Sonuc Implements Mobil.IServerService.ImalatGuncelle
        Return C(Of Mobil.Sonuc)(s.ImalatGuncelle(C(Of Imalat)(e)))
    End Function

    Public Function ImalatSil(u As String, p As String, id As Long) As Mobil.Sonuc Implements Mobil.IServerService.ImalatSil
        Return C(Of Mobil.Sonuc)(s.ImalatSil(u, p, id))
    End Function

    Public Function EslenmemisImalatList(u As String, p As String, siteId As Long?) As Mobil.SonucOfArrayOfImalatOF0CRfDP Implements Mobil.IServerService.EslenmemisImalatList
        Return C(Of Mobil.SonucOfArrayOfImalatOF0CRfDP)(s.EslenmemisImalatList(u, p, siteId))
    End Function

    Public Function ImalatlariEsle(u As String, p As String, ids As Long()) As Mobil.Sonuc Implements Mobil.IServerService.ImalatlariEsle
        Return C(Of Mobil.Sonuc)(s.ImalatlariEsle(u, p, ids))
    End Function

    Public Function ImalatFotoKaydet(e As Mobil.ImalatFoto) As Mobil.SonucOflong Implements Mobil.IServerService.ImalatFotoKaydet
        Return C(Of Mobil.SonucOflong)(s.ImalatFotoKaydet(C(Of ImalatFoto)(e)))
    End Function

    Public Function EslenmemisImalatFotoList(u As String, p As String, siteId As Long?) As Mobil.SonucOfArrayOfImalatFotoOF0CRfDP Implements Mobil.IServerService.EslenmemisImalatFotoList
        Return C(Of Mobil.SonucOfArrayOfImalatFotoOF0CRfDP)(s.EslenmemisImalatFotoList(u, p, siteId))
    End Function

    Public Function ImalatFotolariEsle(u As String, p As String, ids As Long()) As Mobil.Sonuc Implements Mobil.IServerService.ImalatFotolariEsle
        Return C(Of Mobil.Sonuc)(s.ImalatFotolariEsle(u, p, ids))
    End Function

    Public Function SilinenKayitList(u As String, p As String) As Mobil.SonucOfArrayOfSilinenKayitOF0CRfDP Implements Mobil.IServerService.SilinenKayitList
        Return C(Of Mobil.SonucOfArrayOfSilinenKayitOF0CRfDP)(s.SilinenKayitList(u, p))
    End Function

    Public Sub SilinenKayitListSil(u As String, p As String, ids As Long()) Implements Mobil.IServerService.SilinenKayitListSil
        s.SilinenKayitListSil(u, p, ids)
    End Sub

    Public Function BetonFirmaList(u As String, p As String, cityId As Long) As Mobil.SonucOfArrayOfBetonFirmaOF0CRfDP Implements Mobil.IServerService.BetonFirmaList
        Return s.BetonFirmaList(u, p, cityId)
    End Function

    Public Function LaboratuvarList(u As String, p As String, cityId As Long) As Mobil.SonucOfArrayOfLaboratuvarOF0CRfDP Implements Mobil.IServerService.LaboratuvarList
        Return s.LaboratuvarList(u, p, cityId)
    End Function
End Class

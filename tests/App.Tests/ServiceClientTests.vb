Imports System.ServiceModel
Imports App.Ui
Imports Servers
Imports TalviNix.ValnelixMobil1015
Imports Mobil = TalviNix.ValneLixMobilServis
Imports TalviNix.WebSayfasi

''' <summary>003's service clients against the stand-in servers, started on a free loopback port per test.</summary>
Public Class ServiceClientTests
    Implements IDisposable

    Private Const User As String = "firma", Pass As String = "gizli"
    Private ReadOnly servers As New StandInServers(FreePort())

    Public Sub New()
        servers.Store.AddFirm(User, Pass)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        servers.Dispose()
    End Sub

    Private Shared Function FreePort() As Integer
        Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        listener.Start()
        Dim port = CType(listener.LocalEndpoint, Net.IPEndPoint).Port
        listener.Stop()
        Return port
    End Function

    Private Function Client() As ServerServiceClient
        Return New ServerServiceClient(New BasicHttpBinding(), servers.Address(StandInServers.ServerService))
    End Function

    Private Function Proxy() As ServerServiceProxy
        Return New ServerServiceProxy(New BasicHttpBinding(), servers.Address(StandInServers.ServerService1015))
    End Function

    <Fact>
    Public Sub FirmCheckAcceptsOnlyTheStoredPasswordAndChangesIt()
        Dim c = Client()
        Assert.True(c.FirmaDogrula(User, Pass).Basarili)
        Dim wrong = c.FirmaDogrula(User, "yanlis")
        Assert.False(wrong.Basarili)
        Assert.Equal(MobileService.WrongLogin, wrong.Mesaj)
        Assert.False(c.FirmaSifreDegistir(User, "yanlis", "yeni").Basarili)
        Assert.True(c.FirmaSifreDegistir(User, Pass, "yeni").Basarili)
        Assert.False(Proxy().FirmaDogrula(User, Pass).Basarili)
        Assert.True(Proxy().FirmaDogrula(User, "yeni").Basarili)
    End Sub

    <Fact>
    Public Sub SitesTheirDatesAndNotesAreKeptUpdatedAndMatched()
        Dim p = Proxy()
        Dim id = p.SantiyeKaydet(New Santiye With {.KullaniciAdi = User, .Sifre = Pass, .Adi = "A", .Koordinat = "39.9,32.8"}).Deger
        Assert.Equal("39.9,32.8", Client().SantiyeKonumuGetir(User, Pass, id).Deger)
        Assert.True(p.SantiyeGuncelle(New Santiye With {.KullaniciAdi = User, .Sifre = Pass, .Id = id, .Koordinat = "41.0,29.0"}).Basarili)
        Assert.Equal("41.0,29.0", p.SantiyeKonumuGetir(User, Pass, id).Deger)
        Assert.True(p.SantiyeTarihKaydet(New SantiyeTarih With {.KullaniciAdi = User, .Sifre = Pass, .Id = id, .Ruhsat = #2024-05-01#}).Basarili)
        Assert.False(p.SantiyeTarihKaydet(New SantiyeTarih With {.KullaniciAdi = User, .Sifre = Pass, .Id = id + 100}).Basarili)
        Dim noteId = p.SantiyeNotKaydet(New SantiyeNot With {.KullaniciAdi = User, .Sifre = Pass, .SantiyeId = id, .Aciklama = "beton"}).Deger
        Assert.Equal("beton", Assert.Single(p.EslenmemisSantiyeNotList(User, Pass, id).Deger).Aciklama)
        Assert.True(p.SantiyeNotlariEsle(User, Pass, {noteId}).Basarili)
        Assert.Empty(p.EslenmemisSantiyeNotList(User, Pass, Nothing).Deger)
        Assert.True(p.FirmaSantiyeleriSil(User, Pass).Basarili)
        Assert.False(p.SantiyeKonumuGetir(User, Pass, id).Basarili)
    End Sub

    <Fact>
    Public Sub WorkRecordsAndPhotosAreListedUntilMatched()
        Dim c = Client()
        Dim work = c.ImalatKaydet(New Mobil.Imalat With {.KullaniciAdi = User, .Sifre = Pass, .SantiyeId = 7, .Aciklama = "kolon"}).Deger
        Dim photo = c.ImalatFotoKaydet(New Mobil.ImalatFoto With {.KullaniciAdi = User, .Sifre = Pass, .ImalatId = work, .Foto = {1, 2, 3}}).Deger
        Assert.Equal("kolon", Assert.Single(c.EslenmemisImalatList(User, Pass, 7).Deger).Aciklama)
        Assert.Equal(New Byte() {1, 2, 3}, Assert.Single(c.EslenmemisImalatFotoList(User, Pass, 7).Deger).Foto)
        Assert.Empty(c.EslenmemisImalatList(User, Pass, 8).Deger)
        Assert.False(c.EslenmemisImalatList(User, "yanlis", 7).Basarili)
        Assert.True(c.ImalatlariEsle(User, Pass, {work}).Basarili)
        Assert.True(c.ImalatFotolariEsle(User, Pass, {photo}).Basarili)
        Assert.False(c.ImalatlariEsle(User, Pass, {work + 100}).Basarili)
        Assert.Empty(c.EslenmemisImalatList(User, Pass, Nothing).Deger)
        Assert.Empty(Proxy().EslenmemisImalatFotoList(User, Pass, Nothing).Deger)
    End Sub

    <Fact>
    Public Sub MobileUsersAreAddedOnceListedAndDeleted()
        Dim c = Client()
        Dim first = c.FirmaKullaniciKaydet(User, Pass, "mobil1").Deger
        Assert.True(Proxy().FirmaKullaniciKaydet(User, Pass, "mobil2", "yonetici").Basarili)
        Assert.True(Proxy().FirmaKullaniciKaydet(User, Pass, "mobil3").Basarili)
        Assert.False(c.FirmaKullaniciKaydet(User, Pass, "mobil1").Basarili)
        Assert.Equal({"mobil1", "mobil2", "mobil3"}, c.FirmaKullaniciList(User, Pass).Deger.Select(Function(u) u.KullaniciAdi))
        Assert.Equal("yonetici", Proxy().FirmaKullaniciList(User, Pass).Deger(1).Yetki)
        Assert.True(c.FirmaKullaniciSil(User, Pass, first).Basarili)
        Assert.Equal(2, c.FirmaKullaniciList(User, Pass).Deger.Length)
    End Sub

    <Fact>
    Public Sub DeletionsAreListedUntilTheClientClearsThem()
        Dim p = Proxy()
        Dim claim = p.HakedisKaydet(New Hakedis With {.KullaniciAdi = User, .Sifre = Pass}).Deger
        Assert.True(p.HakedisGuncelle(New Hakedis With {.KullaniciAdi = User, .Sifre = Pass, .Id = claim}).Basarili)
        Dim contact = p.SantiyeRehberKaydet(New SantiyeRehber With {.KullaniciAdi = User, .Sifre = Pass}).Deger
        Assert.True(p.HakedisSil(User, Pass, claim).Basarili)
        Assert.False(p.HakedisSil(User, Pass, claim).Basarili)
        Assert.True(p.SantiyeRehberSil(User, Pass, contact).Basarili)
        Dim deleted = Client().SilinenKayitList(User, Pass).Deger
        Assert.Equal({"Hakedis", "SantiyeRehber"}, deleted.Select(Function(d) d.EntityName))
        Assert.Equal({claim, contact}, deleted.Select(Function(d) d.EntityId))
        Client().SilinenKayitListSil(User, Pass, deleted.Select(Function(d) d.Id).ToArray())
        Assert.Empty(p.SilinenKayitList(User, Pass).Deger)
    End Sub

    <Fact>
    Public Sub LookupsGiveTheStoredFirmsAndLaboratoriesOfTheCity()
        servers.Store.AddConcreteFirm("Beton A", 6)
        servers.Store.AddConcreteFirm("Beton B", 34)
        servers.Store.AddLaboratory("Lab A", 6)
        Dim firm = Assert.Single(Client().BetonFirmaList(User, Pass, 6).Deger)
        Assert.Equal("Beton A", firm.Name)
        Assert.Equal("Lab A", Assert.Single(Proxy().LaboratuvarList(User, Pass, 6).Deger).Name)
        Assert.Empty(Client().LaboratuvarList(User, Pass, 34).Deger)
        Assert.False(Proxy().BetonFirmaList(User, "yanlis", 6).Basarili)
        ' A firm's change events name the properties that a bound control reads.
        Dim changed As New List(Of String)
        AddHandler firm.PropertyChanged, Sub(sender, e) changed.Add(e.PropertyName)
        firm.Name = "Beton C"
        firm.CityId = 34
        Assert.Equal({"Name", "CityId"}, changed)
    End Sub

    <Fact>
    Public Sub ServerTimeIsTheServersClock()
        Dim time = New CommonServicesClient(New BasicHttpBinding(), servers.Address(StandInServers.CommonServices)).ServerTime()
        Assert.True(time.Basarili)
        Assert.InRange(time.Deger, Date.Now.AddMinutes(-1), Date.Now.AddMinutes(1))
    End Sub

    <Fact>
    Public Sub TheWebSiteRegistersASiteOnce()
        Dim web = New ValneLixServiceClient(New BasicHttpBinding(), servers.Address(StandInServers.WebSite))
        Dim result = web.SantiyeKaydet(New SantiyeBilgileri With {.YibfNo = "123", .Firma = "F"})
        Assert.True(result.Basarili)
        Assert.Equal(1, result.Kod)
        Assert.Equal("F", Assert.Single(servers.Store.WebSites).Firma)
        Assert.False(web.SantiyeKaydet(New SantiyeBilgileri With {.YibfNo = "123"}).Basarili)
    End Sub
End Class

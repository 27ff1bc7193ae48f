' Stand-in for the mobile service, which can't be had here: the ValnelixMobil1015 contract served from the
' in-memory Store. Every call checks the firm's user name and password against the store.

''' <summary>The mobile service (ValnelixMobil1015.IServerService) on the in-memory store.</summary>
<ServiceBehavior(InstanceContextMode:=InstanceContextMode.Single)>
Public Class MobileService
    Implements IServerService

    Public Const WrongLogin As String = "Wrong user name or password."
    Public Const NotFound As String = "No such record:"
    Private ReadOnly db As Store

    Public Sub New(store As Store)
        db = store
    End Sub

    ''' <summary>A failed result of type T carrying the message.</summary>
    Friend Shared Function Fail(Of T As New)(message As String) As T
        Dim r As Object = New T
        r.Basarili = False
        r.Mesaj = message
        Return r
    End Function

    ''' <summary>A successful result of type T, with its Deger when a value is given.</summary>
    Friend Shared Function Ok(Of T As New)(Optional value As Object = Nothing) As T
        Dim r As Object = New T
        r.Basarili = True
        If value IsNot Nothing Then r.Deger = value
        Return r
    End Function

    ''' <summary>Runs the work for the firm with these credentials, or fails with WrongLogin.</summary>
    Private Function Run(Of T As New)(user As String, password As String, work As Func(Of Firm, T)) As T
        SyncLock db
            Dim firm = db.FindFirm(user, password)
            If firm Is Nothing Then Return Fail(Of T)(WrongLogin)
            Return work(firm)
        End SyncLock
    End Function

    Private Function Save(e As BaseSecurityEntity) As SonucOflong
        Return Run(e.KullaniciAdi, e.Sifre, Function(f)
                                               e.Id = db.NewId()
                                               e.Sifre = Nothing
                                               db.Records.Add(New Record With {.FirmId = f.Id, .Entity = e})
                                               Return Ok(Of SonucOflong)(e.Id)
                                           End Function)
    End Function

    Private Function Update(e As BaseSecurityEntity) As Sonuc
        Return Run(e.KullaniciAdi, e.Sifre, Function(f)
                                               Dim r = db.Find(f.Id, e.GetType(), e.Id)
                                               If r Is Nothing Then Return Fail(Of Sonuc)(NotFound & " " & e.Id)
                                               e.Sifre = Nothing
                                               r.Entity = e
                                               Return Ok(Of Sonuc)()
                                           End Function)
    End Function

    Private Function Delete(user As String, password As String, type As Type, id As Long) As Sonuc
        Return Run(user, password, Function(f) Remove(f, type, id))
    End Function

    ''' <summary>Removes the record and notes the deletion for SilinenKayitList.</summary>
    Private Function Remove(f As Firm, type As Type, id As Long) As Sonuc
        Dim r = db.Find(f.Id, type, id)
        If r Is Nothing Then Return Fail(Of Sonuc)(NotFound & " " & id)
        db.Records.Remove(r)
        Dim deleted As New SilinenKayit With {.Id = db.NewId(), .EntityId = id, .EntityName = type.Name, .FirmaId = f.Id}
        db.Records.Add(New Record With {.FirmId = f.Id, .Entity = deleted})
        Return Ok(Of Sonuc)()
    End Function

    ''' <summary>The site a record belongs to; a photo belongs to its work record's site.</summary>
    Private Function SiteOf(f As Firm, e As Object) As Long
        If TypeOf e Is ImalatFoto Then
            Dim work = db.Find(f.Id, GetType(Imalat), e.ImalatId)
            Return If(work Is Nothing, -1, CType(work.Entity, Imalat).SantiyeId)
        End If
        Return e.SantiyeId
    End Function

    ''' <summary>The firm's records of type T not yet matched, on the given site or on all.</summary>
    Private Function Unmatched(Of T As BaseEntity, R As New)(user As String, password As String, siteId As Long?) As R
        Return Run(user, password, Function(f) Ok(Of R)(db.All(Of T)(f.Id).Where(Function(e) CObj(e).EslemeDurumu = 0 AndAlso (Not siteId.HasValue OrElse SiteOf(f, e) = siteId.Value)).ToArray()))
    End Function

    ''' <summary>Marks the firm's records of this type as matched; fails naming the ids it lacks.</summary>
    Private Function Match(user As String, password As String, type As Type, ids As Long()) As Sonuc
        Return Run(user, password, Function(f)
                                       Dim missing As New List(Of Long)
                                       For Each id In If(ids, New Long() {})
                                           Dim r = db.Find(f.Id, type, id)
                                           If r Is Nothing Then missing.Add(id) Else CObj(r.Entity).EslemeDurumu = 1
                                       Next
                                       If missing.Count > 0 Then Return Fail(Of Sonuc)(NotFound & " " & String.Join(", ", missing))
                                       Return Ok(Of Sonuc)()
                                   End Function)
    End Function

    Public Function FirmaDogrula(u As String, p As String) As Sonuc Implements IServerService.FirmaDogrula
        Return Run(u, p, Function(f) Ok(Of Sonuc)())
    End Function

    Public Function FirmaSifreDegistir(u As String, p As String, newPassword As String) As Sonuc Implements IServerService.FirmaSifreDegistir
        Return Run(u, p, Function(f)
                             f.Password = newPassword
                             Return Ok(Of Sonuc)()
                         End Function)
    End Function

    Public Function FirmaSantiyeleriSil(u As String, p As String) As Sonuc Implements IServerService.FirmaSantiyeleriSil
        Return Run(u, p, Function(f)
                             For Each site In db.All(Of Santiye)(f.Id)
                                 Remove(f, GetType(Santiye), site.Id)
                             Next
                             Return Ok(Of Sonuc)()
                         End Function)
    End Function

    Public Function FirmaKullaniciKaydet(u As String, p As String, name As String, rights As String) As SonucOflong Implements IServerService.FirmaKullaniciKaydet
        Return Run(u, p, Function(f)
                             If db.Records.Any(Function(r) TypeOf r.Entity Is FirmaKullanici AndAlso CType(r.Entity, FirmaKullanici).KullaniciAdi = name) Then
                                 Return Fail(Of SonucOflong)("User name already taken: " & name)
                             End If
                             Dim id = db.NewId()
                             Dim user As New FirmaKullanici With {.Id = id, .KullaniciId = id, .FirmaId = f.Id, .KullaniciAdi = name, .Yetki = rights}
                             db.Records.Add(New Record With {.FirmId = f.Id, .Entity = user})
                             Return Ok(Of SonucOflong)(id)
                         End Function)
    End Function

    Public Function FirmaKullaniciSil(u As String, p As String, id As Long) As Sonuc Implements IServerService.FirmaKullaniciSil
        Return Delete(u, p, GetType(FirmaKullanici), id)
    End Function

    Public Function FirmaKullaniciList(u As String, p As String) As SonucOfArrayOfFirmaKullaniciOF0CRfDP Implements IServerService.FirmaKullaniciList
        Return Run(u, p, Function(f) Ok(Of SonucOfArrayOfFirmaKullaniciOF0CRfDP)(db.All(Of FirmaKullanici)(f.Id).ToArray()))
    End Function

    Public Function SantiyeKaydet(e As Santiye) As SonucOflong Implements IServerService.SantiyeKaydet
        Return Save(e)
    End Function

    Public Function SantiyeGuncelle(e As Santiye) As Sonuc Implements IServerService.SantiyeGuncelle
        Return Update(e)
    End Function

    Public Function SantiyeSil(u As String, p As String, id As Long) As Sonuc Implements IServerService.SantiyeSil
        Return Delete(u, p, GetType(Santiye), id)
    End Function

    Public Function SantiyeKonumuGetir(u As String, p As String, id As Long) As SonucOfstring Implements IServerService.SantiyeKonumuGetir
        Return Run(u, p, Function(f)
                             Dim r = db.Find(f.Id, GetType(Santiye), id)
                             If r Is Nothing Then Return Fail(Of SonucOfstring)(NotFound & " " & id)
                             Return Ok(Of SonucOfstring)(CType(r.Entity, Santiye).Koordinat)
                         End Function)
    End Function

    ''' <summary>The dates of the site whose id they carry; a second save replaces the first.</summary>
    Public Function SantiyeTarihKaydet(e As SantiyeTarih) As Sonuc Implements IServerService.SantiyeTarihKaydet
        Return Run(e.KullaniciAdi, e.Sifre, Function(f)
                                               If db.Find(f.Id, GetType(Santiye), e.Id) Is Nothing Then Return Fail(Of Sonuc)(NotFound & " " & e.Id)
                                               Dim old = db.Find(f.Id, GetType(SantiyeTarih), e.Id)
                                               If old IsNot Nothing Then db.Records.Remove(old)
                                               e.Sifre = Nothing
                                               db.Records.Add(New Record With {.FirmId = f.Id, .Entity = e})
                                               Return Ok(Of Sonuc)()
                                           End Function)
    End Function

    Public Function SantiyeNotKaydet(e As SantiyeNot) As SonucOflong Implements IServerService.SantiyeNotKaydet
        Return Save(e)
    End Function

    Public Function SantiyeNotGuncelle(e As SantiyeNot) As Sonuc Implements IServerService.SantiyeNotGuncelle
        Return Update(e)
    End Function

    Public Function SantiyeNotSil(u As String, p As String, id As Long) As Sonuc Implements IServerService.SantiyeNotSil
        Return Delete(u, p, GetType(SantiyeNot), id)
    End Function

    Public Function EslenmemisSantiyeNotList(u As String, p As String, siteId As Long?) As SonucOfArrayOfSantiyeNotOF0CRfDP Implements IServerService.EslenmemisSantiyeNotList
        Return Unmatched(Of SantiyeNot, SonucOfArrayOfSantiyeNotOF0CRfDP)(u, p, siteId)
    End Function

    Public Function SantiyeNotlariEsle(u As String, p As String, ids As Long()) As Sonuc Implements IServerService.SantiyeNotlariEsle
        Return Match(u, p, GetType(SantiyeNot), ids)
    End Function

    Public Function ImalatKaydet(e As Imalat) As SonucOflong Implements IServerService.ImalatKaydet
        Return Save(e)
    End Function

    Public Function ImalatGuncelle(e As Imalat) As Sonuc Implements IServerService.ImalatGuncelle
        Return Update(e)
    End Function

    Public Function ImalatSil(u As String, p As String, id As Long) As Sonuc Implements IServerService.ImalatSil
        Return Delete(u, p, GetType(Imalat), id)
    End Function

    Public Function EslenmemisImalatList(u As String, p As String, siteId As Long?) As SonucOfArrayOfImalatOF0CRfDP Implements IServerService.EslenmemisImalatList
        Return Unmatched(Of Imalat, SonucOfArrayOfImalatOF0CRfDP)(u, p, siteId)
    End Function

    Public Function ImalatlariEsle(u As String, p As String, ids As Long()) As Sonuc Implements IServerService.ImalatlariEsle
        Return Match(u, p, GetType(Imalat), ids)
    End Function

    Public Function ImalatFotoKaydet(e As ImalatFoto) As SonucOflong Implements IServerService.ImalatFotoKaydet
        Return Save(e)
    End Function

    Public Function ImalatFotoSil(u As String, p As String, id As Long) As Sonuc Implements IServerService.ImalatFotoSil
        Return Delete(u, p, GetType(ImalatFoto), id)
    End Function

    Public Function EslenmemisImalatFotoList(u As String, p As String, siteId As Long?) As SonucOfArrayOfImalatFotoOF0CRfDP Implements IServerService.EslenmemisImalatFotoList
        Return Unmatched(Of ImalatFoto, SonucOfArrayOfImalatFotoOF0CRfDP)(u, p, siteId)
    End Function

    Public Function ImalatFotolariEsle(u As String, p As String, ids As Long()) As Sonuc Implements IServerService.ImalatFotolariEsle
        Return Match(u, p, GetType(ImalatFoto), ids)
    End Function

    Public Function HakedisKaydet(e As Hakedis) As SonucOflong Implements IServerService.HakedisKaydet
        Return Save(e)
    End Function

    Public Function HakedisGuncelle(e As Hakedis) As Sonuc Implements IServerService.HakedisGuncelle
        Return Update(e)
    End Function

    Public Function HakedisSil(u As String, p As String, id As Long) As Sonuc Implements IServerService.HakedisSil
        Return Delete(u, p, GetType(Hakedis), id)
    End Function

    Public Function SantiyeRehberKaydet(e As SantiyeRehber) As SonucOflong Implements IServerService.SantiyeRehberKaydet
        Return Save(e)
    End Function

    Public Function SantiyeRehberGuncelle(e As SantiyeRehber) As Sonuc Implements IServerService.SantiyeRehberGuncelle
        Return Update(e)
    End Function

    Public Function SantiyeRehberSil(u As String, p As String, id As Long) As Sonuc Implements IServerService.SantiyeRehberSil
        Return Delete(u, p, GetType(SantiyeRehber), id)
    End Function

    Public Function SilinenKayitList(u As String, p As String) As SonucOfArrayOfSilinenKayitOF0CRfDP Implements IServerService.SilinenKayitList
        Return Run(u, p, Function(f) Ok(Of SonucOfArrayOfSilinenKayitOF0CRfDP)(db.All(Of SilinenKayit)(f.Id).ToArray()))
    End Function

    ''' <summary>Forgets the deletion notes with these ids, once the caller has applied them.</summary>
    Public Sub SilinenKayitListSil(u As String, p As String, ids As Long()) Implements IServerService.SilinenKayitListSil
        Run(u, p, Function(f)
                      db.Records.RemoveAll(Function(r) r.FirmId = f.Id AndAlso TypeOf r.Entity Is SilinenKayit AndAlso ids.Contains(r.Entity.Id))
                      Return Ok(Of Sonuc)()
                  End Function)
    End Sub

    Public Function BetonFirmaList(u As String, p As String, cityId As Long) As Mobil.SonucOfArrayOfBetonFirmaOF0CRfDP Implements IServerService.BetonFirmaList
        Return Run(u, p, Function(f) Ok(Of Mobil.SonucOfArrayOfBetonFirmaOF0CRfDP)(db.ConcreteFirms.Where(Function(c) c.CityId = cityId).ToArray()))
    End Function

    Public Function LaboratuvarList(u As String, p As String, cityId As Long) As Mobil.SonucOfArrayOfLaboratuvarOF0CRfDP Implements IServerService.LaboratuvarList
        Return Run(u, p, Function(f) Ok(Of Mobil.SonucOfArrayOfLaboratuvarOF0CRfDP)(db.Laboratories.Where(Function(c) c.CityId = cityId).ToArray()))
    End Function
End Class

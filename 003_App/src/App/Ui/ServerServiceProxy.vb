Namespace App.Ui

    ''' <summary>
    ''' Every call forwards to MyBase.Channel, which ClientBase opens on first use. Once a call
    ''' faults, this instance cannot be reused: Abort it and create a new proxy. Close only works on
    ''' a channel that has not faulted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public NotInheritable Class ServerServiceProxy
        Inherits System.ServiceModel.ClientBase(Of TalviNix.ValnelixMobil1015.IServerService)
        Implements TalviNix.ValnelixMobil1015.IServerService

        ''' <summary>
        ''' Takes the single endpoint for this contract from the application config. It throws if
        ''' the config has no endpoint for the contract, or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' endpointConfigurationName must match the name of an endpoint element in the client
        ''' config. The binding and address come from that element.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' The remoteAddress string replaces the address in the named config endpoint. The binding
        ''' and behaviours still come from config.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Needs no config entry at all. The caller supplies both the binding and the address, so
        ''' any settings kept in config are ignored here.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' There is no login session. Every operation sends kullaniciAdi and sifre again, so each
        ''' call is checked on its own. Changing the password with FirmaSifreDegistir means later
        ''' calls must pass the new value.
        ''' </summary>
        Public Function FirmaDogrula(ByVal kullaniciAdi As String, ByVal sifre As String) As TalviNix.ValnelixMobil1015.Sonuc Implements TalviNix.ValnelixMobil1015.IServerService.FirmaDogrula
            ' The first access to Channel opens the channel factory. After that, changes to
            ' Endpoint or ClientCredentials on this instance have no effect.
            Return MyBase.Channel.FirmaDogrula(kullaniciAdi, sifre)
        End Function

        Public Function FirmaSifreDegistir(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal yeniSifre As String) As TalviNix.ValnelixMobil1015.Sonuc Implements TalviNix.ValnelixMobil1015.IServerService.FirmaSifreDegistir
            Return MyBase.Channel.FirmaSifreDegistir(kullaniciAdi, sifre, yeniSifre)
        End Function

        ''' <summary>
        ''' Takes only the firm's credentials and no site id, so it is not scoped to a single
        ''' santiye.
        ''' </summary>
        Public Function FirmaSantiyeleriSil(ByVal kullaniciAdi As String, ByVal sifre As String) As TalviNix.ValnelixMobil1015.Sonuc Implements TalviNix.ValnelixMobil1015.IServerService.FirmaSantiyeleriSil
            Return MyBase.Channel.FirmaSantiyeleriSil(kullaniciAdi, sifre)
        End Function

        Public Function FirmaKullaniciKaydet(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal mobilKullaniciAdi As String, ByVal yetki As String) As TalviNix.ValnelixMobil1015.SonucOflong Implements TalviNix.ValnelixMobil1015.IServerService.FirmaKullaniciKaydet
            Return MyBase.Channel.FirmaKullaniciKaydet(kullaniciAdi, sifre, mobilKullaniciAdi, yetki)
        End Function

        Public Function FirmaKullaniciSil(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal mobilKullaniciId As Long) As TalviNix.ValnelixMobil1015.Sonuc Implements TalviNix.ValnelixMobil1015.IServerService.FirmaKullaniciSil
            Return MyBase.Channel.FirmaKullaniciSil(kullaniciAdi, sifre, mobilKullaniciId)
        End Function

        Public Function FirmaKullaniciList(ByVal kullaniciAdi As String, ByVal sifre As String) As TalviNix.ValnelixMobil1015.SonucOfArrayOfFirmaKullaniciOF0CRfDP Implements TalviNix.ValnelixMobil1015.IServerService.FirmaKullaniciList
            Return MyBase.Channel.FirmaKullaniciList(kullaniciAdi, sifre)
        End Function

        Public Function SantiyeKaydet(ByVal santiye As TalviNix.ValnelixMobil1015.Santiye) As TalviNix.ValnelixMobil1015.SonucOflong Implements TalviNix.ValnelixMobil1015.IServerService.SantiyeKaydet
            Return MyBase.Channel.SantiyeKaydet(santiye)
        End Function

        Public Function SantiyeGuncelle(ByVal santiye As TalviNix.ValnelixMobil1015.Santiye) As TalviNix.ValnelixMobil1015.Sonuc Implements TalviNix.ValnelixMobil1015.IServerService.SantiyeGuncelle
            Return MyBase.Channel.SantiyeGuncelle(santiye)
        End Function

        Public Function SantiyeSil(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal id As Long) As TalviNix.ValnelixMobil1015.Sonuc Implements TalviNix.ValnelixMobil1015.IServerService.SantiyeSil
            Return MyBase.Channel.SantiyeSil(kullaniciAdi, sifre, id)
        End Function

        Public Function SantiyeKonumuGetir(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal id As Long) As TalviNix.ValnelixMobil1015.SonucOfstring Implements TalviNix.ValnelixMobil1015.IServerService.SantiyeKonumuGetir
            Return MyBase.Channel.SantiyeKonumuGetir(kullaniciAdi, sifre, id)
        End Function

        Public Function SantiyeTarihKaydet(ByVal santiyeTarih As TalviNix.ValnelixMobil1015.SantiyeTarih) As TalviNix.ValnelixMobil1015.Sonuc Implements TalviNix.ValnelixMobil1015.IServerService.SantiyeTarihKaydet
            Return MyBase.Channel.SantiyeTarihKaydet(santiyeTarih)
        End Function

        Public Function SantiyeNotKaydet(ByVal santiyeNot As TalviNix.ValnelixMobil1015.SantiyeNot) As TalviNix.ValnelixMobil1015.SonucOflong Implements TalviNix.ValnelixMobil1015.IServerService.SantiyeNotKaydet
            Return MyBase.Channel.SantiyeNotKaydet(santiyeNot)
        End Function

        Public Function SantiyeNotGuncelle(ByVal santiyeNot As TalviNix.ValnelixMobil1015.SantiyeNot) As TalviNix.ValnelixMobil1015.Sonuc Implements TalviNix.ValnelixMobil1015.IServerService.SantiyeNotGuncelle
            Return MyBase.Channel.SantiyeNotGuncelle(santiyeNot)
        End Function

        Public Function SantiyeNotSil(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal id As Long) As TalviNix.ValnelixMobil1015.Sonuc Implements TalviNix.ValnelixMobil1015.IServerService.SantiyeNotSil
            Return MyBase.Channel.SantiyeNotSil(kullaniciAdi, sifre, id)
        End Function

        ''' <summary>
        ''' santiyeId is nullable, so Nothing can be passed here. The calls that take a plain Long
        ''' id always send a value.
        ''' </summary>
        Public Function EslenmemisSantiyeNotList(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal santiyeId As System.Nullable(Of Long)) As TalviNix.ValnelixMobil1015.SonucOfArrayOfSantiyeNotOF0CRfDP Implements TalviNix.ValnelixMobil1015.IServerService.EslenmemisSantiyeNotList
            Return MyBase.Channel.EslenmemisSantiyeNotList(kullaniciAdi, sifre, santiyeId)
        End Function

        ''' <summary>
        ''' The whole idler array goes in one call, and the single Sonuc returned covers the batch,
        ''' not each id.
        ''' </summary>
        Public Function SantiyeNotlariEsle(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal idler() As Long) As TalviNix.ValnelixMobil1015.Sonuc Implements TalviNix.ValnelixMobil1015.IServerService.SantiyeNotlariEsle
            Return MyBase.Channel.SantiyeNotlariEsle(kullaniciAdi, sifre, idler)
        End Function

        Public Function ImalatKaydet(ByVal imalat As TalviNix.ValnelixMobil1015.Imalat) As TalviNix.ValnelixMobil1015.SonucOflong Implements TalviNix.ValnelixMobil1015.IServerService.ImalatKaydet
            Return MyBase.Channel.ImalatKaydet(imalat)
        End Function

        Public Function ImalatGuncelle(ByVal imalat As TalviNix.ValnelixMobil1015.Imalat) As TalviNix.ValnelixMobil1015.Sonuc Implements TalviNix.ValnelixMobil1015.IServerService.ImalatGuncelle
            Return MyBase.Channel.ImalatGuncelle(imalat)
        End Function

        Public Function ImalatSil(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal id As Long) As TalviNix.ValnelixMobil1015.Sonuc Implements TalviNix.ValnelixMobil1015.IServerService.ImalatSil
            Return MyBase.Channel.ImalatSil(kullaniciAdi, sifre, id)
        End Function

        Public Function EslenmemisImalatList(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal santiyeId As System.Nullable(Of Long)) As TalviNix.ValnelixMobil1015.SonucOfArrayOfImalatOF0CRfDP Implements TalviNix.ValnelixMobil1015.IServerService.EslenmemisImalatList
            Return MyBase.Channel.EslenmemisImalatList(kullaniciAdi, sifre, santiyeId)
        End Function

        Public Function ImalatlariEsle(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal idler() As Long) As TalviNix.ValnelixMobil1015.Sonuc Implements TalviNix.ValnelixMobil1015.IServerService.ImalatlariEsle
            Return MyBase.Channel.ImalatlariEsle(kullaniciAdi, sifre, idler)
        End Function

        Public Function ImalatFotoKaydet(ByVal imalatFoto As TalviNix.ValnelixMobil1015.ImalatFoto) As TalviNix.ValnelixMobil1015.SonucOflong Implements TalviNix.ValnelixMobil1015.IServerService.ImalatFotoKaydet
            Return MyBase.Channel.ImalatFotoKaydet(imalatFoto)
        End Function

        Public Function ImalatFotoSil(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal id As Long) As TalviNix.ValnelixMobil1015.Sonuc Implements TalviNix.ValnelixMobil1015.IServerService.ImalatFotoSil
            Return MyBase.Channel.ImalatFotoSil(kullaniciAdi, sifre, id)
        End Function

        Public Function EslenmemisImalatFotoList(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal santiyeId As System.Nullable(Of Long)) As TalviNix.ValnelixMobil1015.SonucOfArrayOfImalatFotoOF0CRfDP Implements TalviNix.ValnelixMobil1015.IServerService.EslenmemisImalatFotoList
            Return MyBase.Channel.EslenmemisImalatFotoList(kullaniciAdi, sifre, santiyeId)
        End Function

        Public Function ImalatFotolariEsle(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal idler() As Long) As TalviNix.ValnelixMobil1015.Sonuc Implements TalviNix.ValnelixMobil1015.IServerService.ImalatFotolariEsle
            Return MyBase.Channel.ImalatFotolariEsle(kullaniciAdi, sifre, idler)
        End Function

        Public Function HakedisKaydet(ByVal hakedis As TalviNix.ValnelixMobil1015.Hakedis) As TalviNix.ValnelixMobil1015.SonucOflong Implements TalviNix.ValnelixMobil1015.IServerService.HakedisKaydet
            Return MyBase.Channel.HakedisKaydet(hakedis)
        End Function

        Public Function HakedisGuncelle(ByVal hakedis As TalviNix.ValnelixMobil1015.Hakedis) As TalviNix.ValnelixMobil1015.Sonuc Implements TalviNix.ValnelixMobil1015.IServerService.HakedisGuncelle
            Return MyBase.Channel.HakedisGuncelle(hakedis)
        End Function

        Public Function HakedisSil(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal id As Long) As TalviNix.ValnelixMobil1015.Sonuc Implements TalviNix.ValnelixMobil1015.IServerService.HakedisSil
            Return MyBase.Channel.HakedisSil(kullaniciAdi, sifre, id)
        End Function

        Public Function SantiyeRehberKaydet(ByVal rehber As TalviNix.ValnelixMobil1015.SantiyeRehber) As TalviNix.ValnelixMobil1015.SonucOflong Implements TalviNix.ValnelixMobil1015.IServerService.SantiyeRehberKaydet
            Return MyBase.Channel.SantiyeRehberKaydet(rehber)
        End Function

        Public Function SantiyeRehberGuncelle(ByVal rehber As TalviNix.ValnelixMobil1015.SantiyeRehber) As TalviNix.ValnelixMobil1015.Sonuc Implements TalviNix.ValnelixMobil1015.IServerService.SantiyeRehberGuncelle
            Return MyBase.Channel.SantiyeRehberGuncelle(rehber)
        End Function

        Public Function SantiyeRehberSil(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal id As Long) As TalviNix.ValnelixMobil1015.Sonuc Implements TalviNix.ValnelixMobil1015.IServerService.SantiyeRehberSil
            Return MyBase.Channel.SantiyeRehberSil(kullaniciAdi, sifre, id)
        End Function

        Public Function SilinenKayitList(ByVal kullaniciAdi As String, ByVal sifre As String) As TalviNix.ValnelixMobil1015.SonucOfArrayOfSilinenKayitOF0CRfDP Implements TalviNix.ValnelixMobil1015.IServerService.SilinenKayitList
            Return MyBase.Channel.SilinenKayitList(kullaniciAdi, sifre)
        End Function

        ''' <summary>
        ''' This is the only operation declared as a Sub. It returns no Sonuc, so callers have no
        ''' result object to check.
        ''' </summary>
        Public Sub SilinenKayitListSil(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal silinenKayitList() As Long) Implements TalviNix.ValnelixMobil1015.IServerService.SilinenKayitListSil
            MyBase.Channel.SilinenKayitListSil(kullaniciAdi, sifre, silinenKayitList)
        End Sub

        ''' <summary>
        ''' ilId selects the province. Any rule for an unknown id or an empty list is applied by the
        ''' server, not here.
        ''' </summary>
        Public Function BetonFirmaList(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal ilId As Long) As TalviNix.ValneLixMobilServis.SonucOfArrayOfBetonFirmaOF0CRfDP Implements TalviNix.ValnelixMobil1015.IServerService.BetonFirmaList
            Return MyBase.Channel.BetonFirmaList(kullaniciAdi, sifre, ilId)
        End Function

        Public Function LaboratuvarList(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal ilId As Long) As TalviNix.ValneLixMobilServis.SonucOfArrayOfLaboratuvarOF0CRfDP Implements TalviNix.ValnelixMobil1015.IServerService.LaboratuvarList
            Return MyBase.Channel.LaboratuvarList(kullaniciAdi, sifre, ilId)
        End Function

        ''' <summary>
        ''' Overload without yetki: it implements no operation of IServerService and calls the
        ''' four-argument FirmaKullaniciKaydet with no yetki.
        ''' </summary>
        Public Function FirmaKullaniciKaydet(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal mobilKullaniciAdi As String) As TalviNix.ValnelixMobil1015.SonucOflong
            Return Me.FirmaKullaniciKaydet(kullaniciAdi, sifre, mobilKullaniciAdi, Nothing)
        End Function
    End Class

End Namespace

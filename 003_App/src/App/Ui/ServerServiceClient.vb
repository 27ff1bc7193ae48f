Namespace App.Ui
<System.Diagnostics.DebuggerStepThrough()> _
<System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "4.0.0.0")> _
Partial Public NotInheritable Class ServerServiceClient
    Inherits System.ServiceModel.ClientBase(Of TalviNix.ValneLixMobilServis.IServerService)
    Implements TalviNix.ValneLixMobilServis.IServerService

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub

    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub

    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub

    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub

    Public Function FirmaDogrula(ByVal kullaniciAdi As String, ByVal sifre As String) As TalviNix.ValneLixMobilServis.Sonuc Implements TalviNix.ValneLixMobilServis.IServerService.FirmaDogrula
        Try
            Return MyBase.Channel.FirmaDogrula(kullaniciAdi, sifre)
        Catch exception As System.Exception
            ExceptionLogger.LogException3(exception, Me, kullaniciAdi, sifre, Nothing)
            Throw
        End Try
    End Function

    Public Function FirmaSifreDegistir(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal yeniSifre As String) As TalviNix.ValneLixMobilServis.Sonuc Implements TalviNix.ValneLixMobilServis.IServerService.FirmaSifreDegistir
        Try
            Return MyBase.Channel.FirmaSifreDegistir(kullaniciAdi, sifre, yeniSifre)
        Catch exception As System.Exception
            ExceptionLogger.LogException4(exception, Me, kullaniciAdi, sifre, yeniSifre, Nothing)
            Throw
        End Try
    End Function

    Public Function FirmaKullaniciKaydet(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal mobilKullaniciAdi As String) As TalviNix.ValneLixMobilServis.SonucOflong Implements TalviNix.ValneLixMobilServis.IServerService.FirmaKullaniciKaydet
        Try
            Return MyBase.Channel.FirmaKullaniciKaydet(kullaniciAdi, sifre, mobilKullaniciAdi)
        Catch exception As System.Exception
            ExceptionLogger.LogException4(exception, Me, kullaniciAdi, sifre, mobilKullaniciAdi, Nothing)
            Throw
        End Try
    End Function

    Public Function FirmaKullaniciSil(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal mobilKullaniciId As Long) As TalviNix.ValneLixMobilServis.Sonuc Implements TalviNix.ValneLixMobilServis.IServerService.FirmaKullaniciSil
        Try
            Return MyBase.Channel.FirmaKullaniciSil(kullaniciAdi, sifre, mobilKullaniciId)
        Catch exception As System.Exception
            ExceptionLogger.LogException4(exception, Me, kullaniciAdi, sifre, mobilKullaniciId, Nothing)
            Throw
        End Try
    End Function

    Public Function FirmaKullaniciList(ByVal kullaniciAdi As String, ByVal sifre As String) As TalviNix.ValneLixMobilServis.SonucOfArrayOfFirmaKullaniciOF0CRfDP Implements TalviNix.ValneLixMobilServis.IServerService.FirmaKullaniciList
        Try
            Return MyBase.Channel.FirmaKullaniciList(kullaniciAdi, sifre)
        Catch exception As System.Exception
            ExceptionLogger.LogException3(exception, Me, kullaniciAdi, sifre, Nothing)
            Throw
        End Try
    End Function

    Public Function SantiyeKaydet(ByVal santiye As TalviNix.ValneLixMobilServis.Santiye) As TalviNix.ValneLixMobilServis.SonucOflong Implements TalviNix.ValneLixMobilServis.IServerService.SantiyeKaydet
        Try
            Return MyBase.Channel.SantiyeKaydet(santiye)
        Catch exception As System.Exception
            ExceptionLogger.LogException2(exception, Me, santiye, Nothing)
            Throw
        End Try
    End Function

    Public Function SantiyeGuncelle(ByVal santiye As TalviNix.ValneLixMobilServis.Santiye) As TalviNix.ValneLixMobilServis.Sonuc Implements TalviNix.ValneLixMobilServis.IServerService.SantiyeGuncelle
        Try
            Return MyBase.Channel.SantiyeGuncelle(santiye)
        Catch exception As System.Exception
            ExceptionLogger.LogException2(exception, Me, santiye, Nothing)
            Throw
        End Try
    End Function

    Public Function SantiyeSil(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal id As Long) As TalviNix.ValneLixMobilServis.Sonuc Implements TalviNix.ValneLixMobilServis.IServerService.SantiyeSil
        Try
            Return MyBase.Channel.SantiyeSil(kullaniciAdi, sifre, id)
        Catch exception As System.Exception
            ExceptionLogger.LogException4(exception, Me, kullaniciAdi, sifre, id, Nothing)
            Throw
        End Try
    End Function

    Public Function SantiyeKonumuGetir(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal id As Long) As TalviNix.ValneLixMobilServis.SonucOfstring Implements TalviNix.ValneLixMobilServis.IServerService.SantiyeKonumuGetir
        Try
            Return MyBase.Channel.SantiyeKonumuGetir(kullaniciAdi, sifre, id)
        Catch exception As System.Exception
            ExceptionLogger.LogException4(exception, Me, kullaniciAdi, sifre, id, Nothing)
            Throw
        End Try
    End Function

    Public Function ImalatKaydet(ByVal imalat As TalviNix.ValneLixMobilServis.Imalat) As TalviNix.ValneLixMobilServis.SonucOflong Implements TalviNix.ValneLixMobilServis.IServerService.ImalatKaydet
        Try
            Return MyBase.Channel.ImalatKaydet(imalat)
        Catch exception As System.Exception
            ExceptionLogger.LogException2(exception, Me, imalat, Nothing)
            Throw
        End Try
    End Function

    Public Function ImalatGuncelle(ByVal imalat As TalviNix.ValneLixMobilServis.Imalat) As TalviNix.ValneLixMobilServis.Sonuc Implements TalviNix.ValneLixMobilServis.IServerService.ImalatGuncelle
        Try
            Return MyBase.Channel.ImalatGuncelle(imalat)
        Catch exception As System.Exception
            ExceptionLogger.LogException2(exception, Me, imalat, Nothing)
            Throw
        End Try
    End Function

    Public Function ImalatSil(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal id As Long) As TalviNix.ValneLixMobilServis.Sonuc Implements TalviNix.ValneLixMobilServis.IServerService.ImalatSil
        Try
            Return MyBase.Channel.ImalatSil(kullaniciAdi, sifre, id)
        Catch exception As System.Exception
            ExceptionLogger.LogException4(exception, Me, kullaniciAdi, sifre, id, Nothing)
            Throw
        End Try
    End Function

    Public Function EslenmemisImalatList(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal santiyeId As System.Nullable(Of Long)) As TalviNix.ValneLixMobilServis.SonucOfArrayOfImalatOF0CRfDP Implements TalviNix.ValneLixMobilServis.IServerService.EslenmemisImalatList
        Try
            Return MyBase.Channel.EslenmemisImalatList(kullaniciAdi, sifre, santiyeId)
        Catch exception As System.Exception
            ExceptionLogger.LogException4(exception, Me, kullaniciAdi, sifre, santiyeId, Nothing)
            Throw
        End Try
    End Function

    Public Function ImalatlariEsle(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal idler() As Long) As TalviNix.ValneLixMobilServis.Sonuc Implements TalviNix.ValneLixMobilServis.IServerService.ImalatlariEsle
        Try
            Return MyBase.Channel.ImalatlariEsle(kullaniciAdi, sifre, idler)
        Catch exception As System.Exception
            ExceptionLogger.LogException4(exception, Me, kullaniciAdi, sifre, idler, Nothing)
            Throw
        End Try
    End Function

    Public Function ImalatFotoKaydet(ByVal imalatFoto As TalviNix.ValneLixMobilServis.ImalatFoto) As TalviNix.ValneLixMobilServis.SonucOflong Implements TalviNix.ValneLixMobilServis.IServerService.ImalatFotoKaydet
        Try
            Return MyBase.Channel.ImalatFotoKaydet(imalatFoto)
        Catch exception As System.Exception
            ExceptionLogger.LogException2(exception, Me, imalatFoto, Nothing)
            Throw
        End Try
    End Function

    Public Function EslenmemisImalatFotoList(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal santiyeId As System.Nullable(Of Long)) As TalviNix.ValneLixMobilServis.SonucOfArrayOfImalatFotoOF0CRfDP Implements TalviNix.ValneLixMobilServis.IServerService.EslenmemisImalatFotoList
        Try
            Return MyBase.Channel.EslenmemisImalatFotoList(kullaniciAdi, sifre, santiyeId)
        Catch exception As System.Exception
            ExceptionLogger.LogException4(exception, Me, kullaniciAdi, sifre, santiyeId, Nothing)
            Throw
        End Try
    End Function

    Public Function ImalatFotolariEsle(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal idler() As Long) As TalviNix.ValneLixMobilServis.Sonuc Implements TalviNix.ValneLixMobilServis.IServerService.ImalatFotolariEsle
        Try
            Return MyBase.Channel.ImalatFotolariEsle(kullaniciAdi, sifre, idler)
        Catch exception As System.Exception
            ExceptionLogger.LogException4(exception, Me, kullaniciAdi, sifre, idler, Nothing)
            Throw
        End Try
    End Function

    Public Function SilinenKayitList(ByVal kullaniciAdi As String, ByVal sifre As String) As TalviNix.ValneLixMobilServis.SonucOfArrayOfSilinenKayitOF0CRfDP Implements TalviNix.ValneLixMobilServis.IServerService.SilinenKayitList
        Try
            Return MyBase.Channel.SilinenKayitList(kullaniciAdi, sifre)
        Catch exception As System.Exception
            ExceptionLogger.LogException3(exception, Me, kullaniciAdi, sifre, Nothing)
            Throw
        End Try
    End Function

    Public Sub SilinenKayitListSil(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal silinenKayitList() As Long) Implements TalviNix.ValneLixMobilServis.IServerService.SilinenKayitListSil
        Try
            MyBase.Channel.SilinenKayitListSil(kullaniciAdi, sifre, silinenKayitList)
        Catch exception As System.Exception
            ExceptionLogger.LogException3(exception, Me, kullaniciAdi, sifre, silinenKayitList)
            Throw
        End Try
    End Sub

    Public Function BetonFirmaList(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal ilId As Long) As TalviNix.ValneLixMobilServis.SonucOfArrayOfBetonFirmaOF0CRfDP Implements TalviNix.ValneLixMobilServis.IServerService.BetonFirmaList
        Try
            Return MyBase.Channel.BetonFirmaList(kullaniciAdi, sifre, ilId)
        Catch exception As System.Exception
            ExceptionLogger.LogException4(exception, Me, kullaniciAdi, sifre, ilId, Nothing)
            Throw
        End Try
    End Function

    Public Function LaboratuvarList(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal ilId As Long) As TalviNix.ValneLixMobilServis.SonucOfArrayOfLaboratuvarOF0CRfDP Implements TalviNix.ValneLixMobilServis.IServerService.LaboratuvarList
        Try
            Return MyBase.Channel.LaboratuvarList(kullaniciAdi, sifre, ilId)
        Catch exception As System.Exception
            ExceptionLogger.LogException4(exception, Me, kullaniciAdi, sifre, ilId, Nothing)
            Throw
        End Try
    End Function
End Class
End Namespace

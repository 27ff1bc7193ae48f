' Declares a further pair of client-side WCF contracts with the same call path as
' ValneLixMobilServis: a channel opened through an endpoint matching the ConfigurationName sends
' each call's arguments under its Action and waits for the ReplyAction message. Record and reply
' types come from this namespace, except that ServerTime, BetonFirmaList and LaboratuvarList
' return ValneLixMobilServis types, so this contract depends on both namespaces. The Santiye,
' Imalat, SantiyeNot, Hakedis and SantiyeRehber records share one shape. Kaydet takes the object
' and returns SonucOflong, Guncelle takes the object and returns Sonuc, and Sil takes
' kullaniciAdi, sifre and a Long id.
Namespace TalviNix.ValnelixMobil1015
    
    ''' <summary>
    ''' Only the prefix separates this ConfigurationName from the ValneLixMobilServis one, so each
    ''' contract needs its own endpoint entry. The Action strings are identical, so the configured
    ''' address alone decides which server answers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="ValnelixMobil1015.ICommonServices")>  _
    Public Interface ICommonServices
        
        ''' <summary>
        ''' Its reply is read into the ValneLixMobilServis SonucOfdateTime class, so both
        ''' ICommonServices contracts hand callers the same result type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonServices/ServerTime", ReplyAction:="http://tempuri.org/ICommonServices/ServerTimeResponse")>  _
        Function ServerTime() As TalviNix.ValneLixMobilServis.SonucOfdateTime
    End Interface
    
    ''' <summary>
    ''' This contract repeats the ValneLixMobilServis operations and adds site dates, notes, payment
    ''' claims, contacts, photo deletion and deletion of all the firm's sites. Operations common to
    ''' both contracts use identical Action strings, even where their parameters differ.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="ValnelixMobil1015.IServerService")>  _
    Public Interface IServerService
        
        ''' <summary>
        ''' Matches the ValneLixMobilServis operation in name, parameters and Action, but the reply
        ''' is this namespace's Sonuc, a different class. Results from the two contracts therefore
        ''' cannot be passed to each other's code without conversion.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/FirmaDogrula", ReplyAction:="http://tempuri.org/IServerService/FirmaDogrulaResponse")>  _
        Function FirmaDogrula(ByVal kullaniciAdi As String, ByVal sifre As String) As TalviNix.ValnelixMobil1015.Sonuc
        
        ''' <summary>
        ''' As in the other contract, sifre comes before yeniSifre and both are Strings, so their
        ''' order in the declaration must stay in step with every positional call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/FirmaSifreDegistir", ReplyAction:="http://tempuri.org/IServerService/FirmaSifreDegistirResponse")>  _
        Function FirmaSifreDegistir(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal yeniSifre As String) As TalviNix.ValnelixMobil1015.Sonuc
        
        ''' <summary>
        ''' Unlike SantiyeSil, it carries no id, so the request cannot name which sites it affects,
        ''' and the returned Sonuc is the only report of the result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/FirmaSantiyeleriSil", ReplyAction:="http://tempuri.org/IServerService/FirmaSantiyeleriSilResponse")>  _
        Function FirmaSantiyeleriSil(ByVal kullaniciAdi As String, ByVal sifre As String) As TalviNix.ValnelixMobil1015.Sonuc
        
        ''' <summary>
        ''' yetki is a free String; the contract restricts nothing about its value, so any check of
        ''' it happens outside this interface.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/FirmaKullaniciKaydet", ReplyAction:="http://tempuri.org/IServerService/FirmaKullaniciKaydetResponse")>  _
        Function FirmaKullaniciKaydet(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal mobilKullaniciAdi As String, ByVal yetki As String) As TalviNix.ValnelixMobil1015.SonucOflong
        
        ''' <summary>
        ''' Takes a Long mobilKullaniciId, while FirmaKullaniciKaydet takes a name and yetki and
        ''' returns SonucOflong; the contract itself does not state how the two relate.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/FirmaKullaniciSil", ReplyAction:="http://tempuri.org/IServerService/FirmaKullaniciSilResponse")>  _
        Function FirmaKullaniciSil(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal mobilKullaniciId As Long) As TalviNix.ValnelixMobil1015.Sonuc
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/FirmaKullaniciList", ReplyAction:="http://tempuri.org/IServerService/FirmaKullaniciListResponse")>  _
        Function FirmaKullaniciList(ByVal kullaniciAdi As String, ByVal sifre As String) As TalviNix.ValnelixMobil1015.SonucOfArrayOfFirmaKullaniciOF0CRfDP
        
        ''' <summary>
        ''' Takes this namespace's Santiye, so a Santiye built for the ValneLixMobilServis contract
        ''' has to be copied into this type before it can be sent here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/SantiyeKaydet", ReplyAction:="http://tempuri.org/IServerService/SantiyeKaydetResponse")>  _
        Function SantiyeKaydet(ByVal santiye As TalviNix.ValnelixMobil1015.Santiye) As TalviNix.ValnelixMobil1015.SonucOflong
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/SantiyeGuncelle", ReplyAction:="http://tempuri.org/IServerService/SantiyeGuncelleResponse")>  _
        Function SantiyeGuncelle(ByVal santiye As TalviNix.ValnelixMobil1015.Santiye) As TalviNix.ValnelixMobil1015.Sonuc
        
        ''' <summary>
        ''' The Sil operations take kullaniciAdi and sifre as separate arguments, while the matching
        ''' Kaydet and Guncelle calls take only the record object. Code working with one record
        ''' family therefore supplies those values in two different ways.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/SantiyeSil", ReplyAction:="http://tempuri.org/IServerService/SantiyeSilResponse")>  _
        Function SantiyeSil(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal id As Long) As TalviNix.ValnelixMobil1015.Sonuc
        
        ''' <summary>
        ''' Returns this namespace's SonucOfstring, so its result type differs from the
        ''' ValneLixMobilServis SantiyeKonumuGetir even though name, parameters and Action match.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/SantiyeKonumuGetir", ReplyAction:="http://tempuri.org/IServerService/SantiyeKonumuGetirResponse")>  _
        Function SantiyeKonumuGetir(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal id As Long) As TalviNix.ValnelixMobil1015.SonucOfstring
        
        ''' <summary>
        ''' This is the only save here that returns plain Sonuc rather than SonucOflong, and
        ''' SantiyeTarih has no Guncelle or Sil operation in this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/SantiyeTarihKaydet", ReplyAction:="http://tempuri.org/IServerService/SantiyeTarihKaydetResponse")>  _
        Function SantiyeTarihKaydet(ByVal santiyeTarih As TalviNix.ValnelixMobil1015.SantiyeTarih) As TalviNix.ValnelixMobil1015.Sonuc
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/SantiyeNotKaydet", ReplyAction:="http://tempuri.org/IServerService/SantiyeNotKaydetResponse")>  _
        Function SantiyeNotKaydet(ByVal santiyeNot As TalviNix.ValnelixMobil1015.SantiyeNot) As TalviNix.ValnelixMobil1015.SonucOflong
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/SantiyeNotGuncelle", ReplyAction:="http://tempuri.org/IServerService/SantiyeNotGuncelleResponse")>  _
        Function SantiyeNotGuncelle(ByVal santiyeNot As TalviNix.ValnelixMobil1015.SantiyeNot) As TalviNix.ValnelixMobil1015.Sonuc
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/SantiyeNotSil", ReplyAction:="http://tempuri.org/IServerService/SantiyeNotSilResponse")>  _
        Function SantiyeNotSil(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal id As Long) As TalviNix.ValnelixMobil1015.Sonuc
        
        ''' <summary>
        ''' santiyeId is Nullable(Of Long), so Nothing may be sent. This list and SantiyeNotlariEsle
        ''' follow the same list-then-Esle pairing of signatures as the Imalat and ImalatFoto
        ''' operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/EslenmemisSantiyeNotList", ReplyAction:="http://tempuri.org/IServerService/EslenmemisSantiyeNotListResponse")>  _
        Function EslenmemisSantiyeNotList(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal santiyeId As System.Nullable(Of Long)) As TalviNix.ValnelixMobil1015.SonucOfArrayOfSantiyeNotOF0CRfDP
        
        ''' <summary>
        ''' One Sonuc covers the whole idler array, so no per-id outcome is reported; an empty or
        ''' Nothing array still produces a request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/SantiyeNotlariEsle", ReplyAction:="http://tempuri.org/IServerService/SantiyeNotlariEsleResponse")>  _
        Function SantiyeNotlariEsle(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal idler() As Long) As TalviNix.ValnelixMobil1015.Sonuc
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/ImalatKaydet", ReplyAction:="http://tempuri.org/IServerService/ImalatKaydetResponse")>  _
        Function ImalatKaydet(ByVal imalat As TalviNix.ValnelixMobil1015.Imalat) As TalviNix.ValnelixMobil1015.SonucOflong
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/ImalatGuncelle", ReplyAction:="http://tempuri.org/IServerService/ImalatGuncelleResponse")>  _
        Function ImalatGuncelle(ByVal imalat As TalviNix.ValnelixMobil1015.Imalat) As TalviNix.ValnelixMobil1015.Sonuc
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/ImalatSil", ReplyAction:="http://tempuri.org/IServerService/ImalatSilResponse")>  _
        Function ImalatSil(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal id As Long) As TalviNix.ValnelixMobil1015.Sonuc
        
        ''' <summary>
        ''' EslenmemisImalatList and EslenmemisImalatFotoList return this namespace's Imalat and
        ''' ImalatFoto array wrappers, not the ValneLixMobilServis ones, so lists from the two
        ''' contracts are separate types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/EslenmemisImalatList", ReplyAction:="http://tempuri.org/IServerService/EslenmemisImalatListResponse")>  _
        Function EslenmemisImalatList(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal santiyeId As System.Nullable(Of Long)) As TalviNix.ValnelixMobil1015.SonucOfArrayOfImalatOF0CRfDP
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/ImalatlariEsle", ReplyAction:="http://tempuri.org/IServerService/ImalatlariEsleResponse")>  _
        Function ImalatlariEsle(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal idler() As Long) As TalviNix.ValnelixMobil1015.Sonuc
        
        ''' <summary>
        ''' ImalatFoto has Kaydet and ImalatFotoSil in this contract but no Guncelle, so a saved
        ''' ImalatFoto object cannot be updated through this interface.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/ImalatFotoKaydet", ReplyAction:="http://tempuri.org/IServerService/ImalatFotoKaydetResponse")>  _
        Function ImalatFotoKaydet(ByVal imalatFoto As TalviNix.ValnelixMobil1015.ImalatFoto) As TalviNix.ValnelixMobil1015.SonucOflong
        
        ''' <summary>
        ''' The ValneLixMobilServis contract has no photo deletion. Code bound to that older endpoint
        ''' cannot reach this operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/ImalatFotoSil", ReplyAction:="http://tempuri.org/IServerService/ImalatFotoSilResponse")>  _
        Function ImalatFotoSil(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal id As Long) As TalviNix.ValnelixMobil1015.Sonuc
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/EslenmemisImalatFotoList", ReplyAction:="http://tempuri.org/IServerService/EslenmemisImalatFotoListResponse")>  _
        Function EslenmemisImalatFotoList(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal santiyeId As System.Nullable(Of Long)) As TalviNix.ValnelixMobil1015.SonucOfArrayOfImalatFotoOF0CRfDP
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/ImalatFotolariEsle", ReplyAction:="http://tempuri.org/IServerService/ImalatFotolariEsleResponse")>  _
        Function ImalatFotolariEsle(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal idler() As Long) As TalviNix.ValnelixMobil1015.Sonuc
        
        ''' <summary>
        ''' The argument is named hakedis, and that name is the request element the server reads, so
        ''' renaming it changes the message even if the type stays the same.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/HakedisKaydet", ReplyAction:="http://tempuri.org/IServerService/HakedisKaydetResponse")>  _
        Function HakedisKaydet(ByVal hakedis As TalviNix.ValnelixMobil1015.Hakedis) As TalviNix.ValnelixMobil1015.SonucOflong
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/HakedisGuncelle", ReplyAction:="http://tempuri.org/IServerService/HakedisGuncelleResponse")>  _
        Function HakedisGuncelle(ByVal hakedis As TalviNix.ValnelixMobil1015.Hakedis) As TalviNix.ValnelixMobil1015.Sonuc
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/HakedisSil", ReplyAction:="http://tempuri.org/IServerService/HakedisSilResponse")>  _
        Function HakedisSil(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal id As Long) As TalviNix.ValnelixMobil1015.Sonuc
        
        ''' <summary>
        ''' The argument is named rehber rather than after its type. Since parameter names become
        ''' element names, this spelling has to match the server's as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/SantiyeRehberKaydet", ReplyAction:="http://tempuri.org/IServerService/SantiyeRehberKaydetResponse")>  _
        Function SantiyeRehberKaydet(ByVal rehber As TalviNix.ValnelixMobil1015.SantiyeRehber) As TalviNix.ValnelixMobil1015.SonucOflong
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/SantiyeRehberGuncelle", ReplyAction:="http://tempuri.org/IServerService/SantiyeRehberGuncelleResponse")>  _
        Function SantiyeRehberGuncelle(ByVal rehber As TalviNix.ValnelixMobil1015.SantiyeRehber) As TalviNix.ValnelixMobil1015.Sonuc
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/SantiyeRehberSil", ReplyAction:="http://tempuri.org/IServerService/SantiyeRehberSilResponse")>  _
        Function SantiyeRehberSil(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal id As Long) As TalviNix.ValnelixMobil1015.Sonuc
        
        ''' <summary>
        ''' The contract does not link this reply to the Long array that SilinenKayitListSil takes;
        ''' any pairing of the two calls is made by calling code.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/SilinenKayitList", ReplyAction:="http://tempuri.org/IServerService/SilinenKayitListResponse")>  _
        Function SilinenKayitList(ByVal kullaniciAdi As String, ByVal sifre As String) As TalviNix.ValnelixMobil1015.SonucOfArrayOfSilinenKayitOF0CRfDP
        
        ''' <summary>
        ''' A Sub with no IsOneWay setting, so the client still waits for the reply message. Since
        ''' no Sonuc comes back, failure shows only as an exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/SilinenKayitListSil", ReplyAction:="http://tempuri.org/IServerService/SilinenKayitListSilResponse")>  _
        Sub SilinenKayitListSil(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal silinenKayitList() As Long)
        
        ''' <summary>
        ''' The reply type belongs to ValneLixMobilServis even though the call goes through this
        ''' contract's endpoint. Changing or regenerating those ValneLixMobilServis types changes
        ''' what this method reads its reply into.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/BetonFirmaList", ReplyAction:="http://tempuri.org/IServerService/BetonFirmaListResponse")>  _
        Function BetonFirmaList(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal ilId As Long) As TalviNix.ValneLixMobilServis.SonucOfArrayOfBetonFirmaOF0CRfDP
        
        ''' <summary>
        ''' Same cross-namespace reply as BetonFirmaList; ilId is a plain Long, so unlike the
        ''' santiyeId filters it cannot be sent as Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/LaboratuvarList", ReplyAction:="http://tempuri.org/IServerService/LaboratuvarListResponse")>  _
        Function LaboratuvarList(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal ilId As Long) As TalviNix.ValneLixMobilServis.SonucOfArrayOfLaboratuvarOF0CRfDP
    End Interface
    
End Namespace

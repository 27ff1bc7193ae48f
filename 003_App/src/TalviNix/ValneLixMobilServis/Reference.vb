' Declares two client-side WCF service contracts: one interface with a single server time
' operation, and a larger one whose operations each map to one request-reply SOAP action. A caller
' opens a channel over an interface through an endpoint whose contract entry matches its
' ConfigurationName. Each method call then serializes its arguments into a request sent under the
' Action string, and blocks until the ReplyAction message returns and is read into the declared
' reply type. Most operations take a kullaniciAdi and sifre pair, while those taking a Santiye,
' Imalat or ImalatFoto object pass that object alone.
Namespace TalviNix.ValneLixMobilServis
    
    ''' <summary>
    ''' This ConfigurationName carries this reference's folder prefix. Its endpoint entries in
    ''' config are therefore separate from the ValnelixMobil1015 contract, even though both interfaces
    ''' share a name. The file is tool generated, so updating the reference rewrites it and drops
    ''' hand edits.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="ValneLixMobilServis.ICommonServices")>  _
    Public Interface ICommonServices
        
        ''' <summary>
        ''' ServerTime sends no arguments. Its reply type, SonucOfdateTime from this namespace, is
        ''' also what the ValnelixMobil1015 ServerTime returns, so changing that class changes both
        ''' contracts.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonServices/ServerTime", ReplyAction:="http://tempuri.org/ICommonServices/ServerTimeResponse")>  _
        Function ServerTime() As TalviNix.ValneLixMobilServis.SonucOfdateTime
    End Interface
    
    ''' <summary>
    ''' WCF writes each parameter name as an element name in the request body. Renaming a parameter
    ''' such as kullaniciAdi or santiyeId therefore changes the message the server receives, while
    ''' callers passing arguments by position still compile.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="ValneLixMobilServis.IServerService")>  _
    Public Interface IServerService
        
        ''' <summary>
        ''' Nothing in the contract requires calling this before the other operations, since each of
        ''' them sends its own kullaniciAdi and sifre. The outcome comes back only as a plain Sonuc
        ''' with no typed payload.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/FirmaDogrula", ReplyAction:="http://tempuri.org/IServerService/FirmaDogrulaResponse")>  _
        Function FirmaDogrula(ByVal kullaniciAdi As String, ByVal sifre As String) As TalviNix.ValneLixMobilServis.Sonuc
        
        ''' <summary>
        ''' Callers pass sifre before yeniSifre by position. Swapping these two String parameters in
        ''' the declaration would still compile at every call site, while each value would travel
        ''' under the other's name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/FirmaSifreDegistir", ReplyAction:="http://tempuri.org/IServerService/FirmaSifreDegistirResponse")>  _
        Function FirmaSifreDegistir(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal yeniSifre As String) As TalviNix.ValneLixMobilServis.Sonuc
        
        ''' <summary>
        ''' The ValnelixMobil1015 contract uses this same Action but sends a fourth parameter, yetki.
        ''' The action alone does not tell the two message shapes apart, so the configured address
        ''' must reach a server expecting three parameters.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/FirmaKullaniciKaydet", ReplyAction:="http://tempuri.org/IServerService/FirmaKullaniciKaydetResponse")>  _
        Function FirmaKullaniciKaydet(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal mobilKullaniciAdi As String) As TalviNix.ValneLixMobilServis.SonucOflong
        
        ''' <summary>
        ''' Targets the user by a Long id, whereas FirmaKullaniciKaydet takes mobilKullaniciAdi and
        ''' answers with a SonucOflong.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/FirmaKullaniciSil", ReplyAction:="http://tempuri.org/IServerService/FirmaKullaniciSilResponse")>  _
        Function FirmaKullaniciSil(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal mobilKullaniciId As Long) As TalviNix.ValneLixMobilServis.Sonuc
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/FirmaKullaniciList", ReplyAction:="http://tempuri.org/IServerService/FirmaKullaniciListResponse")>  _
        Function FirmaKullaniciList(ByVal kullaniciAdi As String, ByVal sifre As String) As TalviNix.ValneLixMobilServis.SonucOfArrayOfFirmaKullaniciOF0CRfDP
        
        ''' <summary>
        ''' Takes no kullaniciAdi or sifre parameter, so the Santiye object is the whole request
        ''' body. SantiyeGuncelle takes the same type but returns plain Sonuc instead of
        ''' SonucOflong.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/SantiyeKaydet", ReplyAction:="http://tempuri.org/IServerService/SantiyeKaydetResponse")>  _
        Function SantiyeKaydet(ByVal santiye As TalviNix.ValneLixMobilServis.Santiye) As TalviNix.ValneLixMobilServis.SonucOflong
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/SantiyeGuncelle", ReplyAction:="http://tempuri.org/IServerService/SantiyeGuncelleResponse")>  _
        Function SantiyeGuncelle(ByVal santiye As TalviNix.ValneLixMobilServis.Santiye) As TalviNix.ValneLixMobilServis.Sonuc
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/SantiyeSil", ReplyAction:="http://tempuri.org/IServerService/SantiyeSilResponse")>  _
        Function SantiyeSil(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal id As Long) As TalviNix.ValneLixMobilServis.Sonuc
        
        ''' <summary>
        ''' The value comes back as a string inside SonucOfstring, and the contract fixes no format
        ''' for it, so any parsing is left to the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/SantiyeKonumuGetir", ReplyAction:="http://tempuri.org/IServerService/SantiyeKonumuGetirResponse")>  _
        Function SantiyeKonumuGetir(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal id As Long) As TalviNix.ValneLixMobilServis.SonucOfstring
        
        ''' <summary>
        ''' As with SantiyeKaydet, the Imalat object is the whole request body and the save answers
        ''' with SonucOflong, while ImalatGuncelle answers with Sonuc.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/ImalatKaydet", ReplyAction:="http://tempuri.org/IServerService/ImalatKaydetResponse")>  _
        Function ImalatKaydet(ByVal imalat As TalviNix.ValneLixMobilServis.Imalat) As TalviNix.ValneLixMobilServis.SonucOflong
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/ImalatGuncelle", ReplyAction:="http://tempuri.org/IServerService/ImalatGuncelleResponse")>  _
        Function ImalatGuncelle(ByVal imalat As TalviNix.ValneLixMobilServis.Imalat) As TalviNix.ValneLixMobilServis.Sonuc
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/ImalatSil", ReplyAction:="http://tempuri.org/IServerService/ImalatSilResponse")>  _
        Function ImalatSil(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal id As Long) As TalviNix.ValneLixMobilServis.Sonuc
        
        ''' <summary>
        ''' santiyeId is Nullable(Of Long), so callers may pass Nothing here, whereas the id and
        ''' ilId parameters elsewhere are plain Long and are always sent with a value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/EslenmemisImalatList", ReplyAction:="http://tempuri.org/IServerService/EslenmemisImalatListResponse")>  _
        Function EslenmemisImalatList(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal santiyeId As System.Nullable(Of Long)) As TalviNix.ValneLixMobilServis.SonucOfArrayOfImalatOF0CRfDP
        
        ''' <summary>
        ''' One Sonuc answers for the whole idler array, so the contract reports no per-id outcome;
        ''' an empty array still forms a valid request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/ImalatlariEsle", ReplyAction:="http://tempuri.org/IServerService/ImalatlariEsleResponse")>  _
        Function ImalatlariEsle(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal idler() As Long) As TalviNix.ValneLixMobilServis.Sonuc
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/ImalatFotoKaydet", ReplyAction:="http://tempuri.org/IServerService/ImalatFotoKaydetResponse")>  _
        Function ImalatFotoKaydet(ByVal imalatFoto As TalviNix.ValneLixMobilServis.ImalatFoto) As TalviNix.ValneLixMobilServis.SonucOflong
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/EslenmemisImalatFotoList", ReplyAction:="http://tempuri.org/IServerService/EslenmemisImalatFotoListResponse")>  _
        Function EslenmemisImalatFotoList(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal santiyeId As System.Nullable(Of Long)) As TalviNix.ValneLixMobilServis.SonucOfArrayOfImalatFotoOF0CRfDP
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/ImalatFotolariEsle", ReplyAction:="http://tempuri.org/IServerService/ImalatFotolariEsleResponse")>  _
        Function ImalatFotolariEsle(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal idler() As Long) As TalviNix.ValneLixMobilServis.Sonuc
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/SilinenKayitList", ReplyAction:="http://tempuri.org/IServerService/SilinenKayitListResponse")>  _
        Function SilinenKayitList(ByVal kullaniciAdi As String, ByVal sifre As String) As TalviNix.ValneLixMobilServis.SonucOfArrayOfSilinenKayitOF0CRfDP
        
        ''' <summary>
        ''' Declared as a Sub without IsOneWay, so the call is still request-reply and waits for the
        ''' SilinenKayitListSilResponse message. With no Sonuc returned, a failure reaches the
        ''' caller only as an exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/SilinenKayitListSil", ReplyAction:="http://tempuri.org/IServerService/SilinenKayitListSilResponse")>  _
        Sub SilinenKayitListSil(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal silinenKayitList() As Long)
        
        ''' <summary>
        ''' BetonFirmaList and LaboratuvarList return array wrappers from this namespace that the
        ''' ValnelixMobil1015 contract also returns, which ties both contracts to these two
        ''' definitions.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/BetonFirmaList", ReplyAction:="http://tempuri.org/IServerService/BetonFirmaListResponse")>  _
        Function BetonFirmaList(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal ilId As Long) As TalviNix.ValneLixMobilServis.SonucOfArrayOfBetonFirmaOF0CRfDP
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/LaboratuvarList", ReplyAction:="http://tempuri.org/IServerService/LaboratuvarListResponse")>  _
        Function LaboratuvarList(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal ilId As Long) As TalviNix.ValneLixMobilServis.SonucOfArrayOfLaboratuvarOF0CRfDP
    End Interface
    
End Namespace

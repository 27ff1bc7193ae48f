' Declares a one-operation WCF client contract whose SantiyeKaydet has its own Action path,
' SantiyeBilgileri argument and SantiyeSonuc reply.
Namespace TalviNix.WebSayfasi
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="WebSayfasi.ValneLix_servis")>  _
    Public Interface ValneLix_servis
        
        ''' <summary>
        ''' The capitalized parameter name Santiye is sent as the request element name exactly as
        ''' written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ValneLix_servis/SantiyeKaydet", ReplyAction:="http://tempuri.org/ValneLix_servis/SantiyeKaydetResponse")>  _
        Function SantiyeKaydet(ByVal Santiye As TalviNix.WebSayfasi.SantiyeBilgileri) As TalviNix.WebSayfasi.SantiyeSonuc
    End Interface
    
End Namespace

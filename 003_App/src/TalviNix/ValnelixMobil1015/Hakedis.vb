Namespace TalviNix.ValnelixMobil1015

''' <summary>
''' A payment claim as exchanged with the service. Only the inherited members (Id and the firm's
''' credentials) are used.
''' </summary>
<System.Serializable(), _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://schemas.datacontract.org/2004/07/Entity", Name:="Hakedis")> _
Public Class Hakedis
    Inherits BaseSecurityEntity
End Class

''' <summary>
''' A site contact as exchanged with the service. Only the inherited members (Id and the firm's
''' credentials) are used.
''' </summary>
<System.Serializable(), _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://schemas.datacontract.org/2004/07/Entity", Name:="SantiyeRehber")> _
Public Class SantiyeRehber
    Inherits BaseSecurityEntity
End Class
End Namespace

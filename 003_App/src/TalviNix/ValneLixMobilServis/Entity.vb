' Defines data contracts that carry entity records to and from a service through
' DataContractSerializer, and that tell bound UI when a property changes. BaseEntity holds Id, the
' extension data and the PropertyChanged event. SilinenKayit and BaseSecurityEntity derive from
' it, and Santiye derives from BaseSecurityEntity, so a Santiye carries Id, KullaniciAdi and Sifre
' along with its own members. Every setter follows one path: it compares the new value with the
' backing field, stores it only when it differs, then calls RaisePropertyChanged with the
' property's name. The KnownType lists let a value declared as a base class be deserialized as any
' listed subclass.
Imports System.Runtime.Serialization
Imports System.ComponentModel

Namespace TalviNix.ValneLixMobilServis
''' <summary>
''' The contract Name and Namespace, not the VB class name, set the names on the wire, so they must
''' keep matching the other side even if the class is renamed. DataContractSerializer throws when a
''' derived type arrives where BaseEntity is declared unless that type is listed in KnownType, so
''' any new subclass must be added here. DebuggerStepThrough makes the debugger step over these
''' members.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="BaseEntity", [Namespace]:="http://schemas.datacontract.org/2004/07/Entity"),  _
 System.SerializableAttribute(),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(SilinenKayit)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(BaseSecurityEntity)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(FirmaKullanici)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(BetonFirma)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(Laboratuvar)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(Santiye)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(ImalatFoto)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(Imalat))>  _
Public Class BaseEntity
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Holds members that arrived in a message but have no matching DataMember here, so they are
    ''' written back out on the next serialization instead of being dropped. NonSerialized keeps it
    ''' out of formatters that honor SerializableAttribute, such as BinaryFormatter.
    ''' </summary>
    <System.NonSerializedAttribute()>  _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
    
    ''' <summary>
    ''' OptionalField lets those formatters read a stream that lacks this field without throwing,
    ''' and the field then keeps its default of 0.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private IdField As Long
    
    ''' <summary>
    ''' Browsable(false) hides this property from property grids and designers, and the serializer
    ''' reaches it through the interface.
    ''' </summary>
    <Global.System.ComponentModel.BrowsableAttribute(false)>  _
    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set
            Me.extensionDataField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Id is 0 until it is set or deserialized. Assigning the same number twice raises the event
    ''' only once.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Id() As Long
        Get
            Return Me.IdField
        End Get
        Set
            If (Me.IdField.Equals(value) <> true) Then
                Me.IdField = value
                Me.RaisePropertyChanged("Id")
            End If
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' It is protected so every subclass setter can raise the event by name. The string must match
    ''' the property name exactly, or bound controls will not refresh. RaiseEvent does nothing when
    ''' no handler is attached, so no null check is needed.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
    
End Class

''' <summary>
''' Its serialized form carries Id ahead of EntityId, EntityName and FirmaId, because
''' DataContractSerializer writes base-class members first and then each class's own members in
''' alphabetical order.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="SilinenKayit", [Namespace]:="http://schemas.datacontract.org/2004/07/Entity"),  _
 System.SerializableAttribute()>  _
Public Class SilinenKayit
    Inherits BaseEntity
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private EntityIdField As Long
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private EntityNameField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private FirmaIdField As Long
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property EntityId() As Long
        Get
            Return Me.EntityIdField
        End Get
        Set
            If (Me.EntityIdField.Equals(value) <> true) Then
                Me.EntityIdField = value
                Me.RaisePropertyChanged("EntityId")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property EntityName() As String
        Get
            Return Me.EntityNameField
        End Get
        Set
            ' Strings are compared by reference, not by content. Assigning the same instance is
            ' ignored, but a different string instance with equal text, such as one freshly read
            ' from input, still stores the value and raises EntityName.
            If (Object.ReferenceEquals(Me.EntityNameField, value) <> true) Then
                Me.EntityNameField = value
                Me.RaisePropertyChanged("EntityName")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property FirmaId() As Long
        Get
            Return Me.FirmaIdField
        End Get
        Set
            ' Long compares by value, so setting FirmaId from 5 to 5 raises nothing, while 5 to 6
            ' stores 6 and raises FirmaId.
            If (Me.FirmaIdField.Equals(value) <> true) Then
                Me.FirmaIdField = value
                Me.RaisePropertyChanged("FirmaId")
            End If
        End Set
    End Property
    
End Class

''' <summary>
''' This KnownType list names the subclasses so that a value declared as BaseSecurityEntity can be
''' deserialized as any of them.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="BaseSecurityEntity", [Namespace]:="http://schemas.datacontract.org/2004/07/Entity"),  _
 System.SerializableAttribute(),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(FirmaKullanici)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(BetonFirma)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(Santiye)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(Imalat)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(Laboratuvar)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(ImalatFoto))>  _
Public Class BaseSecurityEntity
    Inherits BaseEntity
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private KullaniciAdiField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private SifreField As String
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property KullaniciAdi() As String
        Get
            Return Me.KullaniciAdiField
        End Get
        Set
            If (Object.ReferenceEquals(Me.KullaniciAdiField, value) <> true) Then
                Me.KullaniciAdiField = value
                Me.RaisePropertyChanged("KullaniciAdi")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Sifre() As String
        Get
            Return Me.SifreField
        End Get
        Set
            ' Same reference test as the other string setters: Nothing to Nothing is ignored,
            ' while Nothing to an empty string stores the value and raises Sifre.
            If (Object.ReferenceEquals(Me.SifreField, value) <> true) Then
                Me.SifreField = value
                Me.RaisePropertyChanged("Sifre")
            End If
        End Set
    End Property
    
End Class

''' <summary>
''' Its contract holds Id, then KullaniciAdi and Sifre, then the eleven members below. All of them
''' use their property names as member names.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="Santiye", [Namespace]:="http://schemas.datacontract.org/2004/07/Entity"),  _
 System.SerializableAttribute()>  _
Public Class Santiye
    Inherits BaseSecurityEntity
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private AdaParselField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private AdiField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private AdresField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private BelediyeField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private EkBilgiField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private IlIdField As Long
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private KoordinatField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private MuteahhitField As String
    
    ''' <summary>
    ''' Nullable, so an absent value stays Nothing instead of becoming 0. YibfNo, by contrast, reads
    ''' back 0 when unset.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private SeviyeField As System.Nullable(Of Integer)
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private YapiSahibiField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private YibfNoField As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property AdaParsel() As String
        Get
            Return Me.AdaParselField
        End Get
        Set
            If (Object.ReferenceEquals(Me.AdaParselField, value) <> true) Then
                Me.AdaParselField = value
                Me.RaisePropertyChanged("AdaParsel")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Adi() As String
        Get
            Return Me.AdiField
        End Get
        Set
            If (Object.ReferenceEquals(Me.AdiField, value) <> true) Then
                Me.AdiField = value
                Me.RaisePropertyChanged("Adi")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Adres() As String
        Get
            Return Me.AdresField
        End Get
        Set
            If (Object.ReferenceEquals(Me.AdresField, value) <> true) Then
                Me.AdresField = value
                Me.RaisePropertyChanged("Adres")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Belediye() As String
        Get
            Return Me.BelediyeField
        End Get
        Set
            If (Object.ReferenceEquals(Me.BelediyeField, value) <> true) Then
                Me.BelediyeField = value
                Me.RaisePropertyChanged("Belediye")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property EkBilgi() As String
        Get
            Return Me.EkBilgiField
        End Get
        Set
            If (Object.ReferenceEquals(Me.EkBilgiField, value) <> true) Then
                Me.EkBilgiField = value
                Me.RaisePropertyChanged("EkBilgi")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IlId() As Long
        Get
            Return Me.IlIdField
        End Get
        Set
            If (Me.IlIdField.Equals(value) <> true) Then
                Me.IlIdField = value
                Me.RaisePropertyChanged("IlId")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Koordinat() As String
        Get
            Return Me.KoordinatField
        End Get
        Set
            If (Object.ReferenceEquals(Me.KoordinatField, value) <> true) Then
                Me.KoordinatField = value
                Me.RaisePropertyChanged("Koordinat")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Muteahhit() As String
        Get
            Return Me.MuteahhitField
        End Get
        Set
            If (Object.ReferenceEquals(Me.MuteahhitField, value) <> true) Then
                Me.MuteahhitField = value
                Me.RaisePropertyChanged("Muteahhit")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Seviye() As System.Nullable(Of Integer)
        Get
            Return Me.SeviyeField
        End Get
        Set
            ' Nullable.Equals treats two Nothing values as equal and Nothing versus a value as
            ' different. So Nothing to Nothing raises nothing, Nothing to 3 stores 3 and raises
            ' Seviye, and 3 to 3 raises nothing.
            If (Me.SeviyeField.Equals(value) <> true) Then
                Me.SeviyeField = value
                Me.RaisePropertyChanged("Seviye")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property YapiSahibi() As String
        Get
            Return Me.YapiSahibiField
        End Get
        Set
            If (Object.ReferenceEquals(Me.YapiSahibiField, value) <> true) Then
                Me.YapiSahibiField = value
                Me.RaisePropertyChanged("YapiSahibi")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property YibfNo() As Integer
        Get
            Return Me.YibfNoField
        End Get
        Set
            ' Integer compares by value, and an unset YibfNo is 0, so assigning 0 to a fresh
            ' instance raises no event.
            If (Me.YibfNoField.Equals(value) <> true) Then
                Me.YibfNoField = value
                Me.RaisePropertyChanged("YibfNo")
            End If
        End Set
    End Property
    
End Class
End Namespace

' Defines serializable data-contract entities: BaseEntity supplies Id, round-trip extension data
' and property-change notification, BaseSecurityEntity adds KullaniciAdi and Sifre, FirmaKullanici
' builds on that, and SilinenKayit builds directly on BaseEntity. Every setter stores a value only
' when it differs from the current one, then calls the base OnPropertyChanged with the property's
' name, so listeners hear only real changes. String properties are compared by reference and Long
' properties by value. The KnownType lists on the two base classes let the data-contract
' serializer accept derived instances wherever a base type is declared.
Namespace TalviNix.ValnelixMobil1015
''' <summary>
''' The contract Name and Namespace, not the VB class or namespace, decide how this type is matched
''' during data-contract serialization, so changing either string stops it matching payloads that
''' use the current names.
''' </summary>
<System.Serializable, _
 System.Diagnostics.DebuggerStepThrough, _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://schemas.datacontract.org/2004/07/Entity", Name:="FirmaKullanici"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")> _
Public Class FirmaKullanici
    Inherits BaseSecurityEntity

    ''' <summary>
    ''' OptionalField lets the Serializable formatter read streams that lack this field, leaving it
    ''' Nothing or zero instead of failing; every backing field below carries the same marker for
    ''' the same reason.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private AdiSoyadiField As String

    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private CepTelField As String

    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private EpostaField As String

    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private FirmaIdField As Long

    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private KullaniciIdField As Long

    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private YetkiField As String

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property AdiSoyadi() As String
        Get
            Return Me.AdiSoyadiField
        End Get
        Set(ByVal value As String)
            ' Reference comparison: assigning a different String instance with the same text still
            ' stores it and raises AdiSoyadi, while assigning the same instance, or Nothing over
            ' Nothing, changes nothing and raises no event.
            If (Object.ReferenceEquals(Me.AdiSoyadiField, value) <> True) Then
                Me.AdiSoyadiField = value
                ' The name passed must match the property name exactly, since bound listeners look
                ' the property up by this string.
                Me.OnPropertyChanged("AdiSoyadi")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property CepTel() As String
        Get
            Return Me.CepTelField
        End Get
        Set(ByVal value As String)
            If (Object.ReferenceEquals(Me.CepTelField, value) <> True) Then
                Me.CepTelField = value
                Me.OnPropertyChanged("CepTel")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Eposta() As String
        Get
            Return Me.EpostaField
        End Get
        Set(ByVal value As String)
            If (Object.ReferenceEquals(Me.EpostaField, value) <> True) Then
                Me.EpostaField = value
                Me.OnPropertyChanged("Eposta")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property FirmaId() As Long
        Get
            Return Me.FirmaIdField
        End Get
        Set(ByVal value As Long)
            ' Value comparison: setting FirmaId to 7 when it already holds 7 raises no event;
            ' changing it to 8 stores 8 and raises FirmaId.
            If (Me.FirmaIdField.Equals(value) <> True) Then
                Me.FirmaIdField = value
                Me.OnPropertyChanged("FirmaId")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property KullaniciId() As Long
        Get
            Return Me.KullaniciIdField
        End Get
        Set(ByVal value As Long)
            If (Me.KullaniciIdField.Equals(value) <> True) Then
                Me.KullaniciIdField = value
                Me.OnPropertyChanged("KullaniciId")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Yetki() As String
        Get
            Return Me.YetkiField
        End Get
        Set(ByVal value As String)
            If (Object.ReferenceEquals(Me.YetkiField, value) <> True) Then
                Me.YetkiField = value
                Me.OnPropertyChanged("Yetki")
            End If
        End Set
    End Property
End Class

''' <summary>
''' Each KnownType entry lets the serializer accept that subclass where BaseEntity is the declared
''' type; a subclass sent in that place without an entry here fails to serialize or deserialize.
''' </summary>
<System.Serializable(), _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://schemas.datacontract.org/2004/07/Entity", Name:="BaseEntity"), _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(SilinenKayit)), _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(SantiyeNot)), _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(Imalat)), _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(ImalatFoto)), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(FirmaKullanici)), _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(SantiyeTarih)), _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(Santiye)), _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(Hakedis)), _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(SantiyeRehber)), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(BaseSecurityEntity))> _
Public Class BaseEntity
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' NonSerialized keeps extension data out of the Serializable formatter's output, so it is
    ''' carried only through data-contract serialization.
    ''' </summary>
    <System.NonSerialized()> _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private IdField As Long

    ''' <summary>
    ''' On read, the data-contract serializer places members it does not recognise here and writes
    ''' them back on write, so extra fields survive a read-modify-write cycle through this type; the
    ''' setter raises no change event.
    ''' </summary>
    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set(ByVal value As System.Runtime.Serialization.ExtensionDataObject)
            Me.extensionDataField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Id() As Long
        Get
            Return Me.IdField
        End Get
        Set(ByVal value As Long)
            ' Same value comparison as the other Long setters: reassigning the current Id is a
            ' no-op.
            If (Me.IdField.Equals(value) <> True) Then
                Me.IdField = value
                Me.OnPropertyChanged("Id")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Raised by OnPropertyChanged from every setter in this class and its subclasses, never for
    ''' ExtensionData.
    ''' </summary>
    Public Event PropertyChanged(ByVal sender As Object, ByVal e As System.ComponentModel.PropertyChangedEventArgs) Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Protected so subclass setters can raise the event, which VB allows only from the declaring
    ''' class.
    ''' </summary>
    Protected Sub OnPropertyChanged(ByVal propertyName As String)
        ' PropertyChangedEvent is the backing delegate VB creates for the event; copying it to a
        ' local first means a handler removed on another thread between the check and the call
        ' cannot turn the call into a null reference.
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            ' The sender is Me, so listeners receive the concrete subclass instance, such as a
            ' FirmaKullanici, not a BaseEntity.
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' SilinenKayit inherits BaseEntity directly, so it carries Id but none of BaseSecurityEntity's
''' KullaniciAdi or Sifre members.
''' </summary>
<System.Serializable(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://schemas.datacontract.org/2004/07/Entity", Name:="SilinenKayit")> _
Public Class SilinenKayit
    Inherits BaseEntity

    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private EntityIdField As Long

    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private EntityNameField As String

    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private FirmaIdField As Long

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property EntityId() As Long
        Get
            Return Me.EntityIdField
        End Get
        Set(ByVal value As Long)
            If (Me.EntityIdField.Equals(value) <> True) Then
                Me.EntityIdField = value
                Me.OnPropertyChanged("EntityId")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property EntityName() As String
        Get
            Return Me.EntityNameField
        End Get
        Set(ByVal value As String)
            ' Reference comparison as elsewhere: an equal-text but distinct String still raises
            ' EntityName.
            If (Object.ReferenceEquals(Me.EntityNameField, value) <> True) Then
                Me.EntityNameField = value
                Me.OnPropertyChanged("EntityName")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property FirmaId() As Long
        Get
            Return Me.FirmaIdField
        End Get
        Set(ByVal value As Long)
            If (Me.FirmaIdField.Equals(value) <> True) Then
                Me.FirmaIdField = value
                Me.OnPropertyChanged("FirmaId")
            End If
        End Set
    End Property
End Class

''' <summary>
''' This KnownType list repeats the subclasses for the case where BaseSecurityEntity itself is the
''' declared type, so an entry missing here fails for that declaration even when BaseEntity lists
''' the type.
''' </summary>
<System.Serializable(), _
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://schemas.datacontract.org/2004/07/Entity", Name:="BaseSecurityEntity"), _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(FirmaKullanici)), _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(ImalatFoto)), _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(SantiyeRehber)), _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(Hakedis)), _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(Imalat)), _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(Santiye)), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(SantiyeTarih)), _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(SantiyeNot))> _
Public Class BaseSecurityEntity
    Inherits BaseEntity

    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private KullaniciAdiField As String

    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private SifreField As String

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property KullaniciAdi() As String
        Get
            Return Me.KullaniciAdiField
        End Get
        Set(ByVal value As String)
            ' A distinct String instance with equal text still counts as a change here and raises
            ' KullaniciAdi.
            If (Object.ReferenceEquals(Me.KullaniciAdiField, value) <> True) Then
                Me.KullaniciAdiField = value
                Me.OnPropertyChanged("KullaniciAdi")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Sifre() As String
        Get
            Return Me.SifreField
        End Get
        Set(ByVal value As String)
            ' Sifre follows the same reference rule; setting it raises a change event carrying the
            ' name Sifre.
            If (Object.ReferenceEquals(Me.SifreField, value) <> True) Then
                Me.SifreField = value
                Me.OnPropertyChanged("Sifre")
            End If
        End Set
    End Property
End Class
End Namespace

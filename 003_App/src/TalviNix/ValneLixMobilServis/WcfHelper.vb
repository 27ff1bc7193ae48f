' Defines the data contracts a WCF client uses to read results from a service: Sonuc carries the
' status fields of a reply, and each Sonuc subclass adds one typed Deger member holding the
' reply's payload. A scalar, string, date or array of entity objects can fill that payload. The
' serializer matches each class to its wire form through the Name and Namespace given in its
' DataContract attribute, so the class name can change but those strings must keep matching the
' service. Every property setter stores the value only when it differs from the current one and
' then raises PropertyChanged, so bound UI refreshes only on a real change. Members the contract
' does not declare are kept in ExtensionData, so they survive a read-modify-send round trip.
Imports System.ComponentModel
Imports System.Runtime.Serialization

Namespace TalviNix.ValneLixMobilServis

    ''' <summary>
    ''' The KnownType list lets the serializer accept an instance of any listed subclass where a
    ''' member or reply is declared as Sonuc. A new Sonuc subclass has to be added here as well, or
    ''' a reply carrying it fails to deserialize. The wire namespace is WcfHelper, while
    ''' FirmaKullanici below uses the Entity namespace, so the two namespaces must not be swapped.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Sonuc", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfHelper"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SonucOfArrayOfSilinenKayitOF0CRfDP)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SonucOfArrayOfFirmaKullaniciOF0CRfDP)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SonucOfArrayOfImalatOF0CRfDP)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SonucOfstring)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SonucOfdateTime)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SonucOfArrayOfBetonFirmaOF0CRfDP)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SonucOflong)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SonucOfArrayOfLaboratuvarOF0CRfDP)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SonucOfArrayOfImalatFotoOF0CRfDP))>  _
    Public Class Sonuc
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds any XML members the contract does not declare, filled in by the
        ''' DataContractSerializer through IExtensibleDataObject. NonSerialized keeps it out of
        ''' formatter serialization, which the Serializable attribute enables, so only the data
        ''' contract path carries those extra members.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' OptionalField lets formatter deserialization accept a stream with no value for this
        ''' field, leaving it Nothing. With the data contract serializer, a missing Aciklama element
        ''' likewise leaves Nothing, because the DataMember is not marked required.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AciklamaField As String

        ''' <summary>
        ''' A reply with no Basarili element leaves this at False, so a missing flag reads the same
        ''' as an explicit False.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BasariliField As Boolean

        ''' <summary>
        ''' Kod stays 0 when absent, so callers cannot tell an omitted code from a sent 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KodField As Integer

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LogMailGonderField As Boolean

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MesajField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ProgramiKapatField As Boolean

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ShowMesajField As Boolean

        ''' <summary>
        ''' Browsable(False) hides this from property grids. The serializer reads and writes it
        ''' directly, so code normally only passes it along unchanged.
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

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Aciklama() As String
            Get
                Return Me.AciklamaField
            End Get
            Set
                ' Strings are compared by reference, not by content. Assigning "a" and then a
                ' different String instance that also holds "a" still stores the new instance and
                ' raises PropertyChanged a second time. Assigning the same instance or Nothing
                ' over Nothing raises nothing.
                If (Object.ReferenceEquals(Me.AciklamaField, value) <> true) Then
                    Me.AciklamaField = value
                    Me.OnPropertyChanged("Aciklama")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Basarili() As Boolean
            Get
                Return Me.BasariliField
            End Get
            Set
                ' Value types compare with Equals. Setting Basarili to True twice raises
                ' PropertyChanged once, and the second assignment changes nothing.
                If (Me.BasariliField.Equals(value) <> true) Then
                    Me.BasariliField = value
                    Me.OnPropertyChanged("Basarili")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Kod() As Integer
            Get
                Return Me.KodField
            End Get
            Set
                ' Example: with Kod at 0, setting 5 raises "Kod". Setting 5 again is skipped, and
                ' setting 0 raises again.
                If (Me.KodField.Equals(value) <> true) Then
                    Me.KodField = value
                    Me.OnPropertyChanged("Kod")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LogMailGonder() As Boolean
            Get
                Return Me.LogMailGonderField
            End Get
            Set
                If (Me.LogMailGonderField.Equals(value) <> true) Then
                    Me.LogMailGonderField = value
                    Me.OnPropertyChanged("LogMailGonder")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Mesaj() As String
            Get
                Return Me.MesajField
            End Get
            Set
                ' Same reference rule as Aciklama: only a different String instance, or a change
                ' to or from Nothing, raises "Mesaj".
                If (Object.ReferenceEquals(Me.MesajField, value) <> true) Then
                    Me.MesajField = value
                    Me.OnPropertyChanged("Mesaj")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ProgramiKapat() As Boolean
            Get
                Return Me.ProgramiKapatField
            End Get
            Set
                If (Me.ProgramiKapatField.Equals(value) <> true) Then
                    Me.ProgramiKapatField = value
                    Me.OnPropertyChanged("ProgramiKapat")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ShowMesaj() As Boolean
            Get
                Return Me.ShowMesajField
            End Get
            Set
                If (Me.ShowMesajField.Equals(value) <> true) Then
                    Me.ShowMesajField = value
                    Me.OnPropertyChanged("ShowMesaj")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Handlers attach here. The passed property name always matches the public property's
        ''' name, so handlers can switch on it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' All setters in Sonuc and its subclasses funnel through here. RaiseEvent with no handler
        ''' attached does nothing, so setters are harmless when nothing is bound. Protected scope
        ''' lets the subclasses' Deger setters use it.
        ''' </summary>
        Protected Sub OnPropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Payload variant whose Deger is a Long. It inherits every status field and the change
    ''' notification from Sonuc, and its wire name is SonucOflong.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SonucOflong", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfHelper")>  _
    Public Class SonucOflong
        Inherits Sonuc

        ''' <summary>
        ''' A reply without Deger leaves 0 here, indistinguishable from a sent 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DegerField As Long

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Deger() As Long
            Get
                Return Me.DegerField
            End Get
            Set
                If (Me.DegerField.Equals(value) <> true) Then
                    Me.DegerField = value
                    Me.OnPropertyChanged("Deger")
                End If
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Array payload variant. The wire name with its suffix must match the service's contract
    ''' exactly, and this type must stay in Sonuc's KnownType list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SonucOfArrayOfFirmaKullaniciOF0CRfDP", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfHelper")>  _
    Public Class SonucOfArrayOfFirmaKullaniciOF0CRfDP
        Inherits Sonuc

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DegerField() As FirmaKullanici

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Deger() As FirmaKullanici()
            Get
                Return Me.DegerField
            End Get
            Set
                ' The array is compared by reference. Replacing or changing elements inside the
                ' same array raises no PropertyChanged; only assigning a different array, or
                ' Nothing, does.
                If (Object.ReferenceEquals(Me.DegerField, value) <> true) Then
                    Me.DegerField = value
                    Me.OnPropertyChanged("Deger")
                End If
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SonucOfstring", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfHelper")>  _
    Public Class SonucOfstring
        Inherits Sonuc

        ''' <summary>
        ''' Nothing when the reply carries no Deger element.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DegerField As String

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Deger() As String
            Get
                Return Me.DegerField
            End Get
            Set
                ' Reference comparison as in Sonuc's string properties: an equal-content but
                ' different String instance still counts as a change.
                If (Object.ReferenceEquals(Me.DegerField, value) <> true) Then
                    Me.DegerField = value
                    Me.OnPropertyChanged("Deger")
                End If
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SonucOfArrayOfImalatOF0CRfDP", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfHelper")>  _
    Public Class SonucOfArrayOfImalatOF0CRfDP
        Inherits Sonuc

        ''' <summary>
        ''' Nothing, not an empty array, when the element is absent. Callers that loop over Deger
        ''' need to handle Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DegerField() As Imalat

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Deger() As Imalat()
            Get
                Return Me.DegerField
            End Get
            Set
                ' Reassigning the same array after editing its items raises nothing, so bound
                ' views will not refresh for in-place edits.
                If (Object.ReferenceEquals(Me.DegerField, value) <> true) Then
                    Me.DegerField = value
                    Me.OnPropertyChanged("Deger")
                End If
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SonucOfArrayOfImalatFotoOF0CRfDP", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfHelper")>  _
    Public Class SonucOfArrayOfImalatFotoOF0CRfDP
        Inherits Sonuc

        ''' <summary>
        ''' Same array payload pattern, holding ImalatFoto items.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DegerField() As ImalatFoto

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Deger() As ImalatFoto()
            Get
                Return Me.DegerField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DegerField, value) <> true) Then
                    Me.DegerField = value
                    Me.OnPropertyChanged("Deger")
                End If
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SonucOfArrayOfSilinenKayitOF0CRfDP", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfHelper")>  _
    Public Class SonucOfArrayOfSilinenKayitOF0CRfDP
        Inherits Sonuc

        ''' <summary>
        ''' Same array payload pattern. Nothing when the reply omits Deger.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DegerField() As SilinenKayit

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Deger() As SilinenKayit()
            Get
                Return Me.DegerField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DegerField, value) <> true) Then
                    Me.DegerField = value
                    Me.OnPropertyChanged("Deger")
                End If
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SonucOfArrayOfBetonFirmaOF0CRfDP", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfHelper")>  _
    Public Class SonucOfArrayOfBetonFirmaOF0CRfDP
        Inherits Sonuc

        ''' <summary>
        ''' Same array payload pattern, holding BetonFirma items.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DegerField() As BetonFirma

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Deger() As BetonFirma()
            Get
                Return Me.DegerField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DegerField, value) <> true) Then
                    Me.DegerField = value
                    Me.OnPropertyChanged("Deger")
                End If
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SonucOfArrayOfLaboratuvarOF0CRfDP", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfHelper")>  _
    Public Class SonucOfArrayOfLaboratuvarOF0CRfDP
        Inherits Sonuc

        ''' <summary>
        ''' Same array payload pattern, holding Laboratuvar items.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DegerField() As Laboratuvar

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Deger() As Laboratuvar()
            Get
                Return Me.DegerField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DegerField, value) <> true) Then
                    Me.DegerField = value
                    Me.OnPropertyChanged("Deger")
                End If
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SonucOfdateTime", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfHelper")>  _
    Public Class SonucOfdateTime
        Inherits Sonuc

        ''' <summary>
        ''' A reply with no Deger leaves Date's default value, 1 January of year 1 at midnight.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DegerField As Date

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Deger() As Date
            Get
                Return Me.DegerField
            End Get
            Set
                ' Date.Equals compares only ticks and ignores Kind. Setting a value with the same
                ' ticks but a different Kind (for example Utc instead of Local) is skipped, so the
                ' stored Kind stays the old one and no event is raised.
                If (Me.DegerField.Equals(value) <> true) Then
                    Me.DegerField = value
                    Me.OnPropertyChanged("Deger")
                End If
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Belongs to the Entity wire namespace, unlike the Sonuc types, and inherits from
    ''' BaseSecurityEntity. Its instances arrive inside SonucOfArrayOfFirmaKullaniciOF0CRfDP.Deger.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="FirmaKullanici", [Namespace]:="http://schemas.datacontract.org/2004/07/Entity")>  _
    Public Class FirmaKullanici
        Inherits BaseSecurityEntity

        ''' <summary>
        ''' Stays 0 when the element is missing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FirmaIdField As Long

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KullaniciIdField As Long

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FirmaId() As Long
            Get
                Return Me.FirmaIdField
            End Get
            Set
                ' Change check as in Sonuc's value-type setters, but notification goes through the
                ' inherited RaisePropertyChanged instead of OnPropertyChanged, because this class
                ' does not derive from Sonuc.
                If (Me.FirmaIdField.Equals(value) <> true) Then
                    Me.FirmaIdField = value
                    Me.RaisePropertyChanged("FirmaId")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property KullaniciId() As Long
            Get
                Return Me.KullaniciIdField
            End Get
            Set
                ' Example: with KullaniciId at 7, setting 7 again raises nothing, and setting 8
                ' stores it and raises "KullaniciId".
                If (Me.KullaniciIdField.Equals(value) <> true) Then
                    Me.KullaniciIdField = value
                    Me.RaisePropertyChanged("KullaniciId")
                End If
            End Set
        End Property
    End Class

End Namespace

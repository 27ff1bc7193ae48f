' Defines the data contracts exchanged with a WCF service in the WcfHelper schema namespace. Sonuc
' carries the common outcome of a call: success flag, code, message texts and flags for showing a
' message, sending a log mail or closing the program. Each subclass adds one Deger member holding
' the call's payload (a Long, a String, or an array of records). Every property setter compares
' the new value with the stored one and raises PropertyChanged only when they differ.
' ExtensionData keeps members the contract does not declare, so they survive a read-and-resend
' round trip.
Namespace TalviNix.ValnelixMobil1015
    
    ''' <summary>
    ''' KnownType entries let the DataContractSerializer accept any of the listed subclasses where a
    ''' Sonuc is declared, so a reply typed as Sonuc can arrive as, for example, SonucOflong with
    ''' its Deger intact.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Sonuc", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfHelper"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SonucOflong)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SonucOfArrayOfFirmaKullaniciOF0CRfDP)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SonucOfArrayOfImalatOF0CRfDP)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SonucOfArrayOfSilinenKayitOF0CRfDP)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SonucOfArrayOfImalatFotoOF0CRfDP)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SonucOfArrayOfSantiyeNotOF0CRfDP)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SonucOfstring))>  _
    Public Class Sonuc
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Excluded from [Serializable] (binary) serialization; the contract serializer fills and
        ''' writes this through IExtensibleDataObject instead.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets binary deserialization of a stream lacking this field succeed,
        ''' leaving the field at its default (Nothing for strings, False, 0).
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AciklamaField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BasariliField As Boolean
        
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
        ''' Hidden from property grids. The setter raises no PropertyChanged, unlike the contract
        ''' members below.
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
        ''' DataMember without Name or Order: the wire name is the property name, and members are
        ''' written in alphabetical order, base class members before subclass ones.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Aciklama() As String
            Get
                Return Me.AciklamaField
            End Get
            Set
                ' Strings are compared by reference, not text: assigning a different String
                ' instance with identical text still counts as a change and raises the event,
                ' while Nothing over Nothing raises nothing.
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
                ' Boolean.Equals compares by value, so setting True twice in a row raises
                ' PropertyChanged once.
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
                ' Example: Kod is 0, set to 5, event "Kod" fires; set to 5 again, Equals is True
                ' and nothing happens.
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
                ' Same value check as the other flags; the flag itself only travels with the
                ' result and triggers nothing here.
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
                ' A missing ProgramiKapat member on the wire leaves this False.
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
        ''' Raised with the exact property name string, so listeners that filter by name depend on
        ''' those literals matching the property names.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so the subclasses can raise the event for their own Deger property.
        ''' </summary>
        Protected Sub OnPropertyChanged(ByVal propertyName As String)
            ' In VB, RaiseEvent with no handlers attached does nothing, so objects built by the
            ' deserializer with no listeners are unaffected.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' SonucOflong carries a Long payload in addition to the base outcome fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SonucOflong", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfHelper"),  _
     System.SerializableAttribute()>  _
    Public Class SonucOflong
        Inherits TalviNix.ValnelixMobil1015.Sonuc
        
        ''' <summary>
        ''' A Long cannot be Nothing, so a Deger absent from the message reads as 0, the same as an
        ''' explicit 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DegerField As Long
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Deger() As Long
            Get
                Return Me.DegerField
            End Get
            Set
                ' Value comparison: 0 to 42 raises "Deger", 42 to 42 does not.
                If (Me.DegerField.Equals(value) <> true) Then
                    Me.DegerField = value
                    Me.OnPropertyChanged("Deger")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Result whose payload is an array of FirmaKullanici records.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SonucOfArrayOfFirmaKullaniciOF0CRfDP", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfHelper"),  _
     System.SerializableAttribute()>  _
    Public Class SonucOfArrayOfFirmaKullaniciOF0CRfDP
        Inherits TalviNix.ValnelixMobil1015.Sonuc
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DegerField() As FirmaKullanici
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Deger() As FirmaKullanici()
            Get
                Return Me.DegerField
            End Get
            Set
                ' Arrays are compared by reference: assigning a new array with the same elements
                ' raises the event, but changing elements inside the current array does not.
                If (Object.ReferenceEquals(Me.DegerField, value) <> true) Then
                    Me.DegerField = value
                    Me.OnPropertyChanged("Deger")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Result whose payload is a single String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SonucOfstring", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfHelper"),  _
     System.SerializableAttribute()>  _
    Public Class SonucOfstring
        Inherits TalviNix.ValnelixMobil1015.Sonuc
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DegerField As String
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Deger() As String
            Get
                Return Me.DegerField
            End Get
            Set
                ' As with Aciklama and Mesaj, a new String instance with equal text still raises
                ' "Deger".
                If (Object.ReferenceEquals(Me.DegerField, value) <> true) Then
                    Me.DegerField = value
                    Me.OnPropertyChanged("Deger")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Result whose payload is an array of SantiyeNot records.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SonucOfArrayOfSantiyeNotOF0CRfDP", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfHelper"),  _
     System.SerializableAttribute()>  _
    Public Class SonucOfArrayOfSantiyeNotOF0CRfDP
        Inherits TalviNix.ValnelixMobil1015.Sonuc
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DegerField() As SantiyeNot
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Deger() As SantiyeNot()
            Get
                Return Me.DegerField
            End Get
            Set
                ' Reference comparison as in the other array results; replacing the array raises
                ' the event, editing its items does not.
                If (Object.ReferenceEquals(Me.DegerField, value) <> true) Then
                    Me.DegerField = value
                    Me.OnPropertyChanged("Deger")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Result whose payload is an array of Imalat records.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SonucOfArrayOfImalatOF0CRfDP", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfHelper"),  _
     System.SerializableAttribute()>  _
    Public Class SonucOfArrayOfImalatOF0CRfDP
        Inherits TalviNix.ValnelixMobil1015.Sonuc
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DegerField() As Imalat
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Deger() As Imalat()
            Get
                Return Me.DegerField
            End Get
            Set
                ' Setting Deger to Nothing when it already holds Nothing raises nothing; Nothing
                ' is also what a missing Deger member leaves behind.
                If (Object.ReferenceEquals(Me.DegerField, value) <> true) Then
                    Me.DegerField = value
                    Me.OnPropertyChanged("Deger")
                End If
            End Set
        End Property
    End Class
End Namespace

' Holds one set of site details exchanged with a web service, shaped so the data contract
' serializer can turn it to and from XML and so UI bindings can watch it for edits. Each public
' property is a DataMember backed by a private field, and its setter stores a new value and then
' calls RaisePropertyChanged, which fires PropertyChanged with the property's name. Unknown XML
' elements read during deserialization are kept in ExtensionData and written back out on
' reserialization. The Serializable marker lets the same object also go through binary
' serialization, where the private fields, not the properties, are what get written.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Runtime.Serialization

Namespace TalviNix.WebSayfasi
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SantiyeBilgileri", [Namespace]:="http://schemas.datacontract.org/2004/07/ValneLixWebServices"),  _
     System.SerializableAttribute()>  _
    Partial Public Class SantiyeBilgileri
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerialized excludes this field from binary serialization, so unmatched XML kept here
        ''' is lost if the object passes through a binary formatter. The data contract serializer
        ''' reaches it only through the ExtensionData property.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField on this and every following backing field lets binary deserialization
        ''' accept a stream that lacks it, leaving the field at its default: Nothing for strings and
        ''' 0.0 for Alan. Because the class carries DataContract, the XML serializer works from the
        ''' DataMember properties and does not use these field attributes.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AciklamaField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AdaField As String
        
        ''' <summary>
        ''' The only non-string member is a Double value type, so it can never be Nothing. It reads
        ''' as 0.0 when the incoming data omits it, which cannot be told apart from a real zero.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AlanField As Double
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BelediyeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FirmaField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FirmaAdresField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FirmaSehirField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KontrolInsField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MimarField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MuteahhitField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SantiyeSefiField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SehirField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SeviyeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SinifField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TasiyiciField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TekInsField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UzmanElkField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UzmanMakField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UzmaninsField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private YapiSahibiField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Yedek3Field As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Yedek4Field As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private YibfNoField As String
        
        ''' <summary>
        ''' This does nothing beyond Object's constructor. The data contract serializer creates
        ''' instances without running it, so any initialization added here would not happen for
        ''' deserialized objects.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' On read, the serializer stores here every element it cannot match to a DataMember, and
        ''' on write it emits them again. Fields the service sends that this class does not declare
        ''' therefore survive a read, modify and send cycle.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                ' Unlike the DataMember setters, this one assigns unconditionally and raises no
                ' change notification.
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No Order, Name or IsRequired is given, so the XML element is named after the property
        ''' and may be absent on input, and members are written in alphabetical order. Renaming a
        ''' property changes its wire name, and it then no longer matches the service's element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Aciklama() As String
            Get
                Return Me.AciklamaField
            End Get
            Set
                ' This compares references, not text. Assigning Nothing over Nothing does nothing,
                ' while an equal string held in a different instance is still stored and raises
                ' PropertyChanged. The same test guards every string property below.
                If (Object.ReferenceEquals(Me.AciklamaField, value) <> true) Then
                    Me.AciklamaField = value
                    ' The name is a literal that must match the property, because listeners such
                    ' as data bindings look up the changed member by this string; it has to be
                    ' updated with any rename. Notification comes after the assignment so handlers
                    ' read the new value.
                    Me.RaisePropertyChanged("Aciklama")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Ada() As String
            Get
                Return Me.AdaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AdaField, value) <> true) Then
                    Me.AdaField = value
                    Me.RaisePropertyChanged("Ada")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Alan() As Double
            Get
                Return Me.AlanField
            End Get
            Set
                ' Double.Equals compares by value. Setting 12.5 over 12.5 raises nothing, and NaN
                ' over NaN also counts as equal and raises nothing. Setting -0.0 over 0.0 counts
                ' as equal too, so the sign change is not stored.
                If (Me.AlanField.Equals(value) <> true) Then
                    Me.AlanField = value
                    Me.RaisePropertyChanged("Alan")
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
        Public Property Firma() As String
            Get
                Return Me.FirmaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FirmaField, value) <> true) Then
                    Me.FirmaField = value
                    Me.RaisePropertyChanged("Firma")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FirmaAdres() As String
            Get
                Return Me.FirmaAdresField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FirmaAdresField, value) <> true) Then
                    Me.FirmaAdresField = value
                    Me.RaisePropertyChanged("FirmaAdres")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FirmaSehir() As String
            Get
                Return Me.FirmaSehirField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FirmaSehirField, value) <> true) Then
                    Me.FirmaSehirField = value
                    Me.RaisePropertyChanged("FirmaSehir")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property KontrolIns() As String
            Get
                Return Me.KontrolInsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.KontrolInsField, value) <> true) Then
                    Me.KontrolInsField = value
                    Me.RaisePropertyChanged("KontrolIns")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Mimar() As String
            Get
                Return Me.MimarField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MimarField, value) <> true) Then
                    Me.MimarField = value
                    Me.RaisePropertyChanged("Mimar")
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
        Public Property SantiyeSefi() As String
            Get
                Return Me.SantiyeSefiField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SantiyeSefiField, value) <> true) Then
                    Me.SantiyeSefiField = value
                    Me.RaisePropertyChanged("SantiyeSefi")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Sehir() As String
            Get
                Return Me.SehirField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SehirField, value) <> true) Then
                    Me.SehirField = value
                    Me.RaisePropertyChanged("Sehir")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Seviye() As String
            Get
                Return Me.SeviyeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SeviyeField, value) <> true) Then
                    Me.SeviyeField = value
                    Me.RaisePropertyChanged("Seviye")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Sinif() As String
            Get
                Return Me.SinifField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SinifField, value) <> true) Then
                    Me.SinifField = value
                    Me.RaisePropertyChanged("Sinif")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Tasiyici() As String
            Get
                Return Me.TasiyiciField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TasiyiciField, value) <> true) Then
                    Me.TasiyiciField = value
                    Me.RaisePropertyChanged("Tasiyici")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TekIns() As String
            Get
                Return Me.TekInsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TekInsField, value) <> true) Then
                    Me.TekInsField = value
                    Me.RaisePropertyChanged("TekIns")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UzmanElk() As String
            Get
                Return Me.UzmanElkField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UzmanElkField, value) <> true) Then
                    Me.UzmanElkField = value
                    Me.RaisePropertyChanged("UzmanElk")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UzmanMak() As String
            Get
                Return Me.UzmanMakField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UzmanMakField, value) <> true) Then
                    Me.UzmanMakField = value
                    Me.RaisePropertyChanged("UzmanMak")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Uzmanins() As String
            Get
                Return Me.UzmaninsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UzmaninsField, value) <> true) Then
                    Me.UzmaninsField = value
                    Me.RaisePropertyChanged("Uzmanins")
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
        
        ''' <summary>
        ''' Yedek3 and Yedek4 are ordinary string members with the same reference-equality setter,
        ''' and their element names on the wire are exactly Yedek3 and Yedek4.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Yedek3() As String
            Get
                Return Me.Yedek3Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.Yedek3Field, value) <> true) Then
                    Me.Yedek3Field = value
                    Me.RaisePropertyChanged("Yedek3")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Yedek4() As String
            Get
                Return Me.Yedek4Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.Yedek4Field, value) <> true) Then
                    Me.Yedek4Field = value
                    Me.RaisePropertyChanged("Yedek4")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property YibfNo() As String
            Get
                Return Me.YibfNoField
            End Get
            Set
                ' Like every setter here, this also runs during XML deserialization, because the
                ' serializer assigns DataMember values through the property. PropertyChanged then
                ' fires, though a freshly created object has no handlers attached unless something
                ' subscribed first.
                If (Object.ReferenceEquals(Me.YibfNoField, value) <> true) Then
                    Me.YibfNoField = value
                    Me.RaisePropertyChanged("YibfNo")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers are invoked synchronously on whichever thread calls a setter. A handler that
        ''' touches UI therefore runs on the setter's thread, not necessarily the UI thread.
        ''' </summary>
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Being Protected lets other parts of this partial class or a subclass signal changes, for
        ''' example for a computed value. RaiseEvent does nothing when no handler is attached, so an
        ''' unobserved object needs no null check. Each call builds a fresh PropertyChangedEventArgs
        ''' carrying only the name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace

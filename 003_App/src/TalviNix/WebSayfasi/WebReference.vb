Option Strict On
Option Explicit On


Namespace TalviNix.WebSayfasi
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.Runtime.Serialization.DataContractAttribute(Name:="SantiyeSonuc", [Namespace]:="http://schemas.datacontract.org/2004/07/ValneLixWebServices")>  _
    <System.SerializableAttribute()>  _
    Partial Public Class SantiyeSonuc
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' ExtensionData holds members the service sends that this class lacks, so they survive a
        ''' round trip; NonSerialized keeps it out of binary serialization.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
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
        ''' A member absent from the reply keeps its default: Nothing for Aciklama and Mesaj, False
        ''' for the flags, 0 for Kod.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Aciklama() As String
            Get
                Return Me.AciklamaField
            End Get
            Set
                ' Strings are compared by reference, so assigning an equal but distinct instance
                ' still raises PropertyChanged.
                If (Object.ReferenceEquals(Me.AciklamaField, value) <> true) Then
                    Me.AciklamaField = value
                    Me.RaisePropertyChanged("Aciklama")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Basarili() As Boolean
            Get
                Return Me.BasariliField
            End Get
            Set
                ' Value comparison: the event fires only on an actual change, as in the other
                ' Boolean and Integer setters.
                If (Me.BasariliField.Equals(value) <> true) Then
                    Me.BasariliField = value
                    Me.RaisePropertyChanged("Basarili")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Kod() As Integer
            Get
                Return Me.KodField
            End Get
            Set
                If (Me.KodField.Equals(value) <> true) Then
                    Me.KodField = value
                    Me.RaisePropertyChanged("Kod")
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
                    Me.RaisePropertyChanged("LogMailGonder")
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
                    Me.RaisePropertyChanged("Mesaj")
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
                    Me.RaisePropertyChanged("ProgramiKapat")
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
                    Me.RaisePropertyChanged("ShowMesaj")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' With no subscribers RaiseEvent does nothing, so no null check is needed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace

Namespace App.Ui
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public NotInheritable Class ValneLixServiceClient
        Inherits System.ServiceModel.ClientBase(Of TalviNix.WebSayfasi.ValneLix_servis)
        Implements TalviNix.WebSayfasi.ValneLix_servis
        
        ''' <summary>
        ''' Uses the single endpoint configured for ValneLix_servis in the application config; none or
        ''' several matching entries make construction throw.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The remoteAddress overloads keep the named endpoint's binding and replace only its
        ''' address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no config entry; binding and address both come from the caller.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        Public Function SantiyeKaydet(ByVal Santiye As TalviNix.WebSayfasi.SantiyeBilgileri) As TalviNix.WebSayfasi.SantiyeSonuc Implements TalviNix.WebSayfasi.ValneLix_servis.SantiyeKaydet
            ' Opens the channel on first use; communication failures and timeouts propagate from
            ' here, and once the client is faulted it cannot be reused.
            Return MyBase.Channel.SantiyeKaydet(Santiye)
        End Function
    End Class
End Namespace

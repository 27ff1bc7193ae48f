' Two serializable data classes carry a site record (Santiye) and its set of milestone dates
' (SantiyeTarih) between the app and a service, under the data contract names given in their
' attributes. Both inherit BaseSecurityEntity. Every public property wraps a private backing
' field. Each setter stores a value only when it differs from the current one, then calls the
' inherited OnPropertyChanged with the property's name, so observers hear about real changes only.
' Serializers either go through these properties (data contract) or read the backing fields
' directly (the Serializable path).
Option Strict On
Option Explicit On


Namespace TalviNix.ValnelixMobil1015
    
    ''' <summary>
    ''' The DataContract Name and Namespace set the element names on the wire, not the VB class
    ''' name. Renaming this class is harmless, but changing Name or Namespace breaks matching with
    ''' the service's "Santiye" contract. DebuggerStepThrough makes the debugger step over these
    ''' accessors.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Entity", Name:="Santiye"),  _
     System.SerializableAttribute()>  _
    Public Class Santiye
        Inherits BaseSecurityEntity
        
        ''' <summary>
        ''' OptionalField only affects the Serializable (formatter) path. A stream that lacks this
        ''' field still deserializes, and the field keeps its default value (Nothing for strings and
        ''' nullables). Under that path the field names, such as AdaParselField, are the serialized
        ''' names, so renaming a field changes the format.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AdaParselField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AdiField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AdresField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BelediyeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DenetimYuzdeField As System.Nullable(Of Decimal)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EkBilgiField As String
        
        ''' <summary>
        ''' IlIdField is a plain Long, not nullable. An absent value is therefore indistinguishable
        ''' from an explicit 0, which is the default both for a new object and when the member is
        ''' missing from an incoming message.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IlIdField As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private InsaatAlaniField As System.Nullable(Of Integer)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsinSuresiAyField As System.Nullable(Of Integer)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KismiAlanField As System.Nullable(Of Integer)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KoordinatField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MuteahhitField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SeviyeField As System.Nullable(Of Integer)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SinifGrupField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private YapiSahibiField As String
        
        ''' <summary>
        ''' Like IlIdField, YibfNoField is a non-nullable Integer, so "not supplied" and 0 look the
        ''' same to callers.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private YibfNoField As Integer
        
        ''' <summary>
        ''' DataMember sits on the property, not the field, so the data contract serializer reads
        ''' and writes through the getter and setter. As a result, deserializing a non-default value
        ''' also passes through the change check and the OnPropertyChanged call.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AdaParsel() As String
            Get
                Return Me.AdaParselField
            End Get
            Set
                ' Strings are compared by reference, not by content. For example, setting Adi to a
                ' new String instance holding the same text as the current value counts as a
                ' change and raises the notification. Setting the very same instance again, or
                ' Nothing when the field is already Nothing, does not.
                If (Object.ReferenceEquals(Me.AdaParselField, value) <> true) Then
                    Me.AdaParselField = value
                    Me.OnPropertyChanged("AdaParsel")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Adi() As String
            Get
                Return Me.AdiField
            End Get
            Set
                ' As with every string property here, only a different reference triggers the
                ' store and the "Adi" notification. Text equality alone is not checked.
                If (Object.ReferenceEquals(Me.AdiField, value) <> true) Then
                    Me.AdiField = value
                    Me.OnPropertyChanged("Adi")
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
                    Me.OnPropertyChanged("Adres")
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
                    Me.OnPropertyChanged("Belediye")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DenetimYuzde() As System.Nullable(Of Decimal)
            Get
                Return Me.DenetimYuzdeField
            End Get
            Set
                ' Nullable(Of Decimal).Equals treats two Nothing values as equal and otherwise
                ' compares the decimal values. Going from Nothing to 12.5 notifies; setting 12.5
                ' again does not. Decimal equality ignores trailing zeros, so 12.50 after 12.5 is
                ' also treated as no change.
                If (Me.DenetimYuzdeField.Equals(value) <> true) Then
                    Me.DenetimYuzdeField = value
                    Me.OnPropertyChanged("DenetimYuzde")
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
                    Me.OnPropertyChanged("EkBilgi")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IlId() As Long
            Get
                Return Me.IlIdField
            End Get
            Set
                ' For value types the check is value equality, not reference. Assigning 34 twice
                ' raises "IlId" only the first time.
                If (Me.IlIdField.Equals(value) <> true) Then
                    Me.IlIdField = value
                    Me.OnPropertyChanged("IlId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property InsaatAlani() As System.Nullable(Of Integer)
            Get
                Return Me.InsaatAlaniField
            End Get
            Set
                ' Integer nullables behave like DenetimYuzde. Moving from 0 to Nothing is a
                ' change, because Nothing and 0 are distinct here, unlike in the non-nullable IlId
                ' and YibfNo.
                If (Me.InsaatAlaniField.Equals(value) <> true) Then
                    Me.InsaatAlaniField = value
                    Me.OnPropertyChanged("InsaatAlani")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsinSuresiAy() As System.Nullable(Of Integer)
            Get
                Return Me.IsinSuresiAyField
            End Get
            Set
                If (Me.IsinSuresiAyField.Equals(value) <> true) Then
                    Me.IsinSuresiAyField = value
                    Me.OnPropertyChanged("IsinSuresiAy")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property KismiAlan() As System.Nullable(Of Integer)
            Get
                Return Me.KismiAlanField
            End Get
            Set
                If (Me.KismiAlanField.Equals(value) <> true) Then
                    Me.KismiAlanField = value
                    Me.OnPropertyChanged("KismiAlan")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Koordinat() As String
            Get
                Return Me.KoordinatField
            End Get
            Set
                ' Koordinat is held as one free string. No parsing or validation happens here, so
                ' any format the caller supplies is stored as is.
                If (Object.ReferenceEquals(Me.KoordinatField, value) <> true) Then
                    Me.KoordinatField = value
                    Me.OnPropertyChanged("Koordinat")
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
                    Me.OnPropertyChanged("Muteahhit")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Seviye() As System.Nullable(Of Integer)
            Get
                Return Me.SeviyeField
            End Get
            Set
                ' Seviye follows the same nullable rule: Nothing compared with Nothing is no
                ' change, while Nothing compared with any number is a change.
                If (Me.SeviyeField.Equals(value) <> true) Then
                    Me.SeviyeField = value
                    Me.OnPropertyChanged("Seviye")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SinifGrup() As String
            Get
                Return Me.SinifGrupField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SinifGrupField, value) <> true) Then
                    Me.SinifGrupField = value
                    Me.OnPropertyChanged("SinifGrup")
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
                    Me.OnPropertyChanged("YapiSahibi")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property YibfNo() As Integer
            Get
                Return Me.YibfNoField
            End Get
            Set
                ' YibfNo is a plain Integer, so assigning 0 to a fresh instance produces no
                ' notification, because the field already holds 0.
                If (Me.YibfNoField.Equals(value) <> true) Then
                    Me.YibfNoField = value
                    ' The notification is raised after the field is updated, so a handler that
                    ' reads YibfNo back sees the new value.
                    Me.OnPropertyChanged("YibfNo")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' SantiyeTarih uses the same contract namespace as Santiye but its own contract Name. It holds
    ''' only nullable dates and reuses the same change-check-then-notify pattern from the shared
    ''' base class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Entity", Name:="SantiyeTarih"),  _
     System.SerializableAttribute()>  _
    Public Class SantiyeTarih
        Inherits BaseSecurityEntity
        
        ''' <summary>
        ''' Every date field is Nullable(Of Date), so Nothing marks a milestone that has not been
        ''' recorded. Like the other OptionalField fields, it stays Nothing when the field is absent
        ''' from an older serialized stream.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FesihField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsBitimField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IskanField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsyeriTeslimField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RuhsatField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SozlesmeField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private YibfAlinmaField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Fesih() As System.Nullable(Of Date)
            Get
                Return Me.FesihField
            End Get
            Set
                ' Date equality compares ticks only and ignores DateTimeKind. Assigning the same
                ' instant with a different Kind (for example Utc instead of Local with equal
                ' ticks) is treated as no change. The old Kind is then kept and no "Fesih"
                ' notification fires.
                If (Me.FesihField.Equals(value) <> true) Then
                    Me.FesihField = value
                    Me.OnPropertyChanged("Fesih")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsBitim() As System.Nullable(Of Date)
            Get
                Return Me.IsBitimField
            End Get
            Set
                ' Going from a set date back to Nothing counts as a change and notifies, which
                ' allows a recorded date to be cleared.
                If (Me.IsBitimField.Equals(value) <> true) Then
                    Me.IsBitimField = value
                    Me.OnPropertyChanged("IsBitim")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Iskan() As System.Nullable(Of Date)
            Get
                Return Me.IskanField
            End Get
            Set
                If (Me.IskanField.Equals(value) <> true) Then
                    Me.IskanField = value
                    Me.OnPropertyChanged("Iskan")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsyeriTeslim() As System.Nullable(Of Date)
            Get
                Return Me.IsyeriTeslimField
            End Get
            Set
                ' No ordering between the milestone dates is enforced. A date here may fall before
                ' or after any other date in this class, and each setter checks only its own
                ' field.
                If (Me.IsyeriTeslimField.Equals(value) <> true) Then
                    Me.IsyeriTeslimField = value
                    Me.OnPropertyChanged("IsyeriTeslim")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Ruhsat() As System.Nullable(Of Date)
            Get
                Return Me.RuhsatField
            End Get
            Set
                If (Me.RuhsatField.Equals(value) <> true) Then
                    Me.RuhsatField = value
                    Me.OnPropertyChanged("Ruhsat")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Sozlesme() As System.Nullable(Of Date)
            Get
                Return Me.SozlesmeField
            End Get
            Set
                If (Me.SozlesmeField.Equals(value) <> true) Then
                    Me.SozlesmeField = value
                    Me.OnPropertyChanged("Sozlesme")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property YibfAlinma() As System.Nullable(Of Date)
            Get
                Return Me.YibfAlinmaField
            End Get
            Set
                ' The last setter follows the same order as the others: compare, assign, then
                ' notify. Code that needs a change event for YibfAlinma must assign a value that
                ' differs from the current one, or no event is raised.
                If (Me.YibfAlinmaField.Equals(value) <> true) Then
                    Me.YibfAlinmaField = value
                    Me.OnPropertyChanged("YibfAlinma")
                End If
            End Set
        End Property
    End Class
    
End Namespace

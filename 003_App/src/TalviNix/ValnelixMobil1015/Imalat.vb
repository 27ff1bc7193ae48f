' Holds text, date, Long and Integer identifiers, a decimal quantity and a Boolean flag as a data
' contract entity derived from BaseSecurityEntity. Each public property wraps a private backing
' field. Its setter compares the incoming value with the stored one and, only when they differ,
' stores it and passes the property's name to the inherited OnPropertyChanged.
' DataContractSerializer reads and writes the DataMember properties. The Serializable and
' OptionalField attributes serve field-based formatters and let them accept data that lacks any of
' these fields.
Imports System.Runtime.Serialization

Namespace TalviNix.ValnelixMobil1015
<Serializable()> _
<System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0")> _
<DataContract(Name:="Imalat", [Namespace]:="http://schemas.datacontract.org/2004/07/Entity")> _
<DebuggerStepThrough()> _
Public Class Imalat
    Inherits BaseSecurityEntity
    ''' <summary>
    ''' OptionalField on the backing fields means a field-based deserializer leaves a missing field
    ''' at its type default: Nothing for strings and nullables, 0 or False for plain value types,
    ''' and Date.MinValue for TarihField.
    ''' </summary>
    <OptionalField()> _
    Private AciklamaField As String

    <OptionalField()> _
    Private BetonFirmaIdField? As Long

    <OptionalField()> _
    Private BetonSinifiField As String

    <OptionalField()> _
    Private EslemeDurumuField As Integer

    <OptionalField()> _
    Private ImalatMiField As Boolean

    <OptionalField()> _
    Private KaydedenIdField? As Long

    <OptionalField()> _
    Private KoordinatField As String

    <OptionalField()> _
    Private LaboratuvarIdField? As Long

    <OptionalField()> _
    Private MiktarField? As Decimal

    <OptionalField()> _
    Private NumuneAdediField? As Integer

    ''' <summary>
    ''' SantiyeIdField is a plain Long, so an absent value reads as 0 rather than Nothing, unlike
    ''' the nullable identifiers above.
    ''' </summary>
    <OptionalField()> _
    Private SantiyeIdField As Long

    <OptionalField()> _
    Private SeviyeField? As Integer

    <OptionalField()> _
    Private TarihField As Date

    ''' <summary>
    ''' DataMember without a Name makes the property name the serialized member name, so renaming
    ''' any of these properties changes the contract the other side expects.
    ''' </summary>
    <DataMember()> _
    Public Property Aciklama() As String
        Get
            Return Me.AciklamaField
        End Get
        Set(value As String)
            ' Shared Equals compares strings by value and treats two Nothing values as equal, so
            ' assigning the same text again, or Nothing over Nothing, raises no notification.
            If (Equals(Me.AciklamaField, value) <> True) Then
                Me.AciklamaField = value
                ' The literal has to be kept in step with the property name when renaming, since
                ' nothing ties the two together.
                Me.OnPropertyChanged("Aciklama")
            End If
        End Set
    End Property

    <DataMember()> _
    Public Property BetonFirmaId() As Long?
        Get
            Return Me.BetonFirmaIdField
        End Get
        Set(value As Long?)
            ' Nullable equality counts Nothing as equal only to Nothing, so moving from Nothing to
            ' 0 is a change and raises the notification.
            If (Me.BetonFirmaIdField.Equals(value) <> True) Then
                Me.BetonFirmaIdField = value
                Me.OnPropertyChanged("BetonFirmaId")
            End If
        End Set
    End Property

    <DataMember()> _
    Public Property BetonSinifi() As String
        Get
            Return Me.BetonSinifiField
        End Get
        Set(value As String)
            If (Equals(Me.BetonSinifiField, value) <> True) Then
                Me.BetonSinifiField = value
                Me.OnPropertyChanged("BetonSinifi")
            End If
        End Set
    End Property

    <DataMember()> _
    Public Property EslemeDurumu() As Integer
        Get
            Return Me.EslemeDurumuField
        End Get
        Set(value As Integer)
            If (Me.EslemeDurumuField.Equals(value) <> True) Then
                Me.EslemeDurumuField = value
                Me.OnPropertyChanged("EslemeDurumu")
            End If
        End Set
    End Property

    <DataMember()> _
    Public Property ImalatMi() As Boolean
        Get
            Return Me.ImalatMiField
        End Get
        Set(value As Boolean)
            If (Me.ImalatMiField.Equals(value) <> True) Then
                Me.ImalatMiField = value
                Me.OnPropertyChanged("ImalatMi")
            End If
        End Set
    End Property

    <DataMember()> _
    Public Property KaydedenId() As Long?
        Get
            Return Me.KaydedenIdField
        End Get
        Set(value As Long?)
            If (Me.KaydedenIdField.Equals(value) <> True) Then
                Me.KaydedenIdField = value
                Me.OnPropertyChanged("KaydedenId")
            End If
        End Set
    End Property

    <DataMember()> _
    Public Property Koordinat() As String
        Get
            Return Me.KoordinatField
        End Get
        Set(value As String)
            If (Equals(Me.KoordinatField, value) <> True) Then
                Me.KoordinatField = value
                Me.OnPropertyChanged("Koordinat")
            End If
        End Set
    End Property

    <DataMember()> _
    Public Property LaboratuvarId() As Long?
        Get
            Return Me.LaboratuvarIdField
        End Get
        Set(value As Long?)
            If (Me.LaboratuvarIdField.Equals(value) <> True) Then
                Me.LaboratuvarIdField = value
                Me.OnPropertyChanged("LaboratuvarId")
            End If
        End Set
    End Property

    <DataMember()> _
    Public Property Miktar() As Decimal?
        Get
            Return Me.MiktarField
        End Get
        Set(value As Decimal?)
            ' Decimal equality ignores scale: assigning 1.00 over a stored 1.0 compares equal, so
            ' the field keeps 1.0 and no notification fires.
            If (Me.MiktarField.Equals(value) <> True) Then
                Me.MiktarField = value
                Me.OnPropertyChanged("Miktar")
            End If
        End Set
    End Property

    <DataMember()> _
    Public Property NumuneAdedi() As Integer?
        Get
            Return Me.NumuneAdediField
        End Get
        Set(value As Integer?)
            If (Me.NumuneAdediField.Equals(value) <> True) Then
                Me.NumuneAdediField = value
                Me.OnPropertyChanged("NumuneAdedi")
            End If
        End Set
    End Property

    <DataMember()> _
    Public Property SantiyeId() As Long
        Get
            Return Me.SantiyeIdField
        End Get
        Set(value As Long)
            If (Me.SantiyeIdField.Equals(value) <> True) Then
                Me.SantiyeIdField = value
                Me.OnPropertyChanged("SantiyeId")
            End If
        End Set
    End Property

    <DataMember()> _
    Public Property Seviye() As Integer?
        Get
            Return Me.SeviyeField
        End Get
        Set(value As Integer?)
            If (Me.SeviyeField.Equals(value) <> True) Then
                Me.SeviyeField = value
                Me.OnPropertyChanged("Seviye")
            End If
        End Set
    End Property

    <DataMember()> _
    Public Property Tarih() As Date
        Get
            Return Me.TarihField
        End Get
        Set(value As Date)
            ' Date equality compares ticks only, so a value with the same ticks but a different
            ' Kind is treated as unchanged and the stored Kind stays.
            If (Me.TarihField.Equals(value) <> True) Then
                Me.TarihField = value
                Me.OnPropertyChanged("Tarih")
            End If
        End Set
    End Property
End Class
End Namespace

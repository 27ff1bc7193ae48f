' Holds text, an integer status, an optional date, an optional Long identifier, a required date, a
' Long identifier and a Boolean flag as a data contract entity. Each value is exposed as a
' DataMember property over an OptionalField backing field. Setters store a value and call the
' inherited OnPropertyChanged with the property's name only when the new value differs from the
' stored one. Repeated assignments of an equal value therefore stay silent.
Imports System.Runtime.Serialization

Namespace TalviNix.ValnelixMobil1015
<Serializable()> _
<System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0")> _
<DebuggerStepThrough()> _
<DataContract(Name:="SantiyeNot", [Namespace]:="http://schemas.datacontract.org/2004/07/Entity")> _
Public Class SantiyeNot
    Inherits BaseSecurityEntity
    <OptionalField()> _
    Private AciklamaField As String

    <OptionalField()> _
    Private EslemeDurumuField As Integer

    ''' <summary>
    ''' HatirlatmaTarihiField is nullable, so an absent value means no date. KayitTarihiField below
    ''' instead defaults to Date.MinValue when missing.
    ''' </summary>
    <OptionalField()> _
    Private HatirlatmaTarihiField? As Date

    <OptionalField()> _
    Private KaydedenIdField As Long?

    <OptionalField()> _
    Private KayitTarihiField As Date

    <OptionalField()> _
    Private SantiyeIdField As Long

    <OptionalField()> _
    Private TamamlandiField As Boolean

    <DataMember()> _
    Public Property Aciklama() As String
        Get
            Return Me.AciklamaField
        End Get
        Set(value As String)
            If (Equals(Me.AciklamaField, value) <> True) Then
                Me.AciklamaField = value
                Me.OnPropertyChanged("Aciklama")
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
    Public Property HatirlatmaTarihi() As Date?
        Get
            Return Me.HatirlatmaTarihiField
        End Get
        Set(value As Date?)
            ' Nothing and a date are never equal, so clearing the date and setting it for the
            ' first time both raise a notification. Two dates with equal ticks but a different
            ' Kind count as the same.
            If (Me.HatirlatmaTarihiField.Equals(value) <> True) Then
                Me.HatirlatmaTarihiField = value
                Me.OnPropertyChanged("HatirlatmaTarihi")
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
    Public Property KayitTarihi() As Date
        Get
            Return Me.KayitTarihiField
        End Get
        Set(value As Date)
            ' The same ticks-only comparison applies here, so re-assigning the same instant marked
            ' with another Kind leaves the old Kind stored.
            If (Me.KayitTarihiField.Equals(value) <> True) Then
                Me.KayitTarihiField = value
                Me.OnPropertyChanged("KayitTarihi")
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
    Public Property Tamamlandi() As Boolean
        Get
            Return Me.TamamlandiField
        End Get
        Set(value As Boolean)
            ' TamamlandiField starts as False, so assigning False on a fresh instance is not
            ' reported as a change.
            If (Me.TamamlandiField.Equals(value) <> True) Then
                Me.TamamlandiField = value
                Me.OnPropertyChanged("Tamamlandi")
            End If
        End Set
    End Property
End Class
End Namespace

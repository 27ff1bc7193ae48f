' Serializable data-contract entity that carries one Imalat record between the app and the
' service, alongside the members inherited from BaseSecurityEntity. Each value lives in a private
' backing field, and each public property exposes it as a DataMember. On set, a property compares
' the old and new values and calls the inherited RaisePropertyChanged with its own name only when
' they differ, so assigning an equal value again raises nothing.
Imports System.Runtime.Serialization

Namespace TalviNix.ValneLixMobilServis
<Serializable()>
<DebuggerStepThrough()>
<System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0")>
<DataContract(Name:="Imalat", [Namespace]:="http://schemas.datacontract.org/2004/07/Entity")>
Public Class Imalat
    Inherits BaseSecurityEntity

    ''' <summary>
    ''' OptionalField lets binary or SOAP formatter deserialization accept a stream that lacks this
    ''' field and leave it at its default: Nothing for the strings and nullables, 0 or False for
    ''' value-type fields such as EslemeDurumuField and SantiyeIdField.
    ''' </summary>
    <OptionalField()>
    Private AciklamaField As String

    <OptionalField()>
    Private BetonFirmaIdField As Nullable(Of Long)

    <OptionalField()>
    Private BetonSinifiField As String

    <OptionalField()>
    Private EslemeDurumuField As Integer

    <OptionalField()>
    Private ImalatMiField As Boolean

    <OptionalField()>
    Private KaydedenIdField As Nullable(Of Long)

    <OptionalField()>
    Private KoordinatField As String

    <OptionalField()>
    Private LaboratuvarIdField As Nullable(Of Long)

    <OptionalField()>
    Private MiktarField As Nullable(Of Decimal)

    <OptionalField()>
    Private NumuneAdediField As Nullable(Of Integer)

    <OptionalField()>
    Private SantiyeIdField As Long

    <OptionalField()>
    Private SeviyeField As Nullable(Of Integer)

    <OptionalField()>
    Private TarihField As Date

    <DataMember()>
    Public Property Aciklama As String
        Get
            Return Me.AciklamaField
        End Get
        Set(ByVal value As String)
            ' Strings are compared by reference, so assigning an equal but separate string
            ' instance still stores it and raises the notification, while Nothing over Nothing
            ' raises none.
            If (Me.AciklamaField IsNot value) Then
                Me.AciklamaField = value
                ' The name passed is this property's own name and must be kept in step with it
                ' when the property is renamed.
                Me.RaisePropertyChanged("Aciklama")
            End If
        End Set
    End Property

    <DataMember()>
    Public Property BetonFirmaId As Nullable(Of Long)
        Get
            Return Me.BetonFirmaIdField
        End Get
        Set(ByVal value As Nullable(Of Long))
            ' Nullable Equals treats two Nothing values as equal and otherwise compares the
            ' underlying Long, so setting 7 over 7, or Nothing over Nothing, changes nothing.
            If (Me.BetonFirmaIdField.Equals(value) <> True) Then
                Me.BetonFirmaIdField = value
                Me.RaisePropertyChanged("BetonFirmaId")
            End If
        End Set
    End Property

    <DataMember()>
    Public Property BetonSinifi As String
        Get
            Return Me.BetonSinifiField
        End Get
        Set(ByVal value As String)
            If (Me.BetonSinifiField IsNot value) Then
                Me.BetonSinifiField = value
                Me.RaisePropertyChanged("BetonSinifi")
            End If
        End Set
    End Property

    <DataMember()>
    Public Property EslemeDurumu As Integer
        Get
            Return Me.EslemeDurumuField
        End Get
        Set(ByVal value As Integer)
            If (Me.EslemeDurumuField.Equals(value) <> True) Then
                Me.EslemeDurumuField = value
                Me.RaisePropertyChanged("EslemeDurumu")
            End If
        End Set
    End Property

    <DataMember()>
    Public Property ImalatMi As Boolean
        Get
            Return Me.ImalatMiField
        End Get
        Set(ByVal value As Boolean)
            If (Me.ImalatMiField.Equals(value) <> True) Then
                Me.ImalatMiField = value
                Me.RaisePropertyChanged("ImalatMi")
            End If
        End Set
    End Property

    <DataMember()>
    Public Property KaydedenId As Nullable(Of Long)
        Get
            Return Me.KaydedenIdField
        End Get
        Set(ByVal value As Nullable(Of Long))
            If (Me.KaydedenIdField.Equals(value) <> True) Then
                Me.KaydedenIdField = value
                Me.RaisePropertyChanged("KaydedenId")
            End If
        End Set
    End Property

    <DataMember()>
    Public Property Koordinat As String
        Get
            Return Me.KoordinatField
        End Get
        Set(ByVal value As String)
            If (Me.KoordinatField IsNot value) Then
                Me.KoordinatField = value
                Me.RaisePropertyChanged("Koordinat")
            End If
        End Set
    End Property

    <DataMember()>
    Public Property LaboratuvarId As Nullable(Of Long)
        Get
            Return Me.LaboratuvarIdField
        End Get
        Set(ByVal value As Nullable(Of Long))
            If (Me.LaboratuvarIdField.Equals(value) <> True) Then
                Me.LaboratuvarIdField = value
                Me.RaisePropertyChanged("LaboratuvarId")
            End If
        End Set
    End Property

    <DataMember()>
    Public Property Miktar As Nullable(Of Decimal)
        Get
            Return Me.MiktarField
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ' Decimal equality ignores trailing zeros, so assigning 5.00 over a stored 5.0 counts
            ' as unchanged: the old value and its scale stay stored and no notification is raised.
            If (Me.MiktarField.Equals(value) <> True) Then
                Me.MiktarField = value
                Me.RaisePropertyChanged("Miktar")
            End If
        End Set
    End Property

    <DataMember()>
    Public Property NumuneAdedi As Nullable(Of Integer)
        Get
            Return Me.NumuneAdediField
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me.NumuneAdediField.Equals(value) <> True) Then
                Me.NumuneAdediField = value
                Me.RaisePropertyChanged("NumuneAdedi")
            End If
        End Set
    End Property

    <DataMember()>
    Public Property SantiyeId As Long
        Get
            Return Me.SantiyeIdField
        End Get
        Set(ByVal value As Long)
            ' SantiyeId is a plain Long and cannot be Nothing, so an instance where it was never
            ' set reports 0.
            If (Me.SantiyeIdField.Equals(value) <> True) Then
                Me.SantiyeIdField = value
                Me.RaisePropertyChanged("SantiyeId")
            End If
        End Set
    End Property

    <DataMember()>
    Public Property Seviye As Nullable(Of Integer)
        Get
            Return Me.SeviyeField
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me.SeviyeField.Equals(value) <> True) Then
                Me.SeviyeField = value
                Me.RaisePropertyChanged("Seviye")
            End If
        End Set
    End Property

    <DataMember()>
    Public Property Tarih As Date
        Get
            Return Me.TarihField
        End Get
        Set(ByVal value As Date)
            ' Date Equals compares ticks only, so a value with the same ticks but a different Kind
            ' (Local versus Utc) is treated as unchanged and the old Kind is kept.
            If (Me.TarihField.Equals(value) <> True) Then
                Me.TarihField = value
                Me.RaisePropertyChanged("Tarih")
            End If
        End Set
    End Property

End Class
End Namespace

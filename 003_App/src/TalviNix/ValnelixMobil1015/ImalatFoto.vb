' Holds a byte array, a Long identifier and an integer status as a data contract entity. It uses
' the same change-checked setters as the other entities: a value is stored and its property name
' passed to OnPropertyChanged only when it differs from the current one.
Imports System.Runtime.Serialization

Namespace TalviNix.ValnelixMobil1015
<Serializable()> _
<DebuggerStepThrough()> _
<System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0")> _
<DataContract(Name:="ImalatFoto", [Namespace]:="http://schemas.datacontract.org/2004/07/Entity")> _
Public Class ImalatFoto
    Inherits BaseSecurityEntity
    <OptionalField()> _
    Private EslemeDurumuField As Integer

    <OptionalField()> _
    Private FotoField() As Byte

    <OptionalField()> _
    Private ImalatIdField As Long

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
    Public Property Foto() As Byte()
        Get
            Return Me.FotoField
        End Get
        Set(value As Byte())
            ' For arrays, Equals compares references, not contents. A new array with identical
            ' bytes counts as a change. Editing the current array's elements in place stores
            ' nothing new and raises no notification.
            If (Equals(Me.FotoField, value) <> True) Then
                Me.FotoField = value
                Me.OnPropertyChanged("Foto")
            End If
        End Set
    End Property

    <DataMember()> _
    Public Property ImalatId() As Long
        Get
            Return Me.ImalatIdField
        End Get
        Set(value As Long)
            If (Me.ImalatIdField.Equals(value) <> True) Then
                Me.ImalatIdField = value
                Me.OnPropertyChanged("ImalatId")
            End If
        End Set
    End Property
End Class
End Namespace

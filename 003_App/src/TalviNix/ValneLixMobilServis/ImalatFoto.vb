' Serializable data-contract entity that holds a photo as raw bytes together with an integer
' EslemeDurumu and a Long ImalatId, serialized in the same Entity namespace as Imalat. Its setters
' follow the same pattern as Imalat's: store the value and call RaisePropertyChanged only when it
' differs from the stored one.
Imports System.Runtime.Serialization

Namespace TalviNix.ValneLixMobilServis
<Serializable()>
<System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0")>
<DataContract(Name:="ImalatFoto", [Namespace]:="http://schemas.datacontract.org/2004/07/Entity")>
<DebuggerStepThrough()>
Public Class ImalatFoto
    Inherits BaseSecurityEntity

    <OptionalField()>
    Private EslemeDurumuField As Integer

    <OptionalField()>
    Private FotoField As Byte()

    <OptionalField()>
    Private ImalatIdField As Long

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
    Public Property Foto As Byte()
        Get
            Return Me.FotoField
        End Get
        Set(ByVal value As Byte())
            ' Arrays are compared by reference: a new array with identical bytes still raises a
            ' notification, while editing bytes inside the current array raises none.
            If (Me.FotoField IsNot value) Then
                Me.FotoField = value
                Me.RaisePropertyChanged("Foto")
            End If
        End Set
    End Property

    <DataMember()>
    Public Property ImalatId As Long
        Get
            Return Me.ImalatIdField
        End Get
        Set(ByVal value As Long)
            ' Compared by value, so setting the same id twice raises nothing.
            If (Me.ImalatIdField.Equals(value) <> True) Then
                Me.ImalatIdField = value
                Me.RaisePropertyChanged("ImalatId")
            End If
        End Set
    End Property

End Class
End Namespace

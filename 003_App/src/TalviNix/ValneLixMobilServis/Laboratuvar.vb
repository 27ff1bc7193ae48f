Imports System.Runtime.Serialization

Namespace TalviNix.ValneLixMobilServis
<Serializable()>
<DataContract(Name:="Laboratuvar", [Namespace]:="http://schemas.datacontract.org/2004/07/Entity")>
<System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0")>
<DebuggerStepThrough()>
Public Class Laboratuvar
    Inherits BaseSecurityEntity

    <OptionalField()>
    Private AdiField As String

    ''' <summary>
    ''' OptionalField lets a stream lacking IlId deserialize, leaving this at 0.
    ''' </summary>
    <OptionalField()>
    Private IlIdField As Long

    ''' <summary>
    ''' Serialized as "Adi"; the change event names the property, "Name".
    ''' </summary>
    <DataMember(Name:="Adi")>
    Public Property Name As String
        Get
            Return Me.AdiField
        End Get
        Set(ByVal value As String)
            ' IsNot tests reference identity, not text, so an equal string from another instance
            ' updates the field and raises the event.
            If (Me.AdiField IsNot value) Then
                Me.AdiField = value
                Me.RaisePropertyChanged("Name")
            End If
        End Set
    End Property

    ''' <summary>
    ''' On the wire the member is "IlId", while change notifications use the property name "CityId".
    ''' </summary>
    <DataMember(Name:="IlId")>
    Public Property CityId As Long
        Get
            Return Me.IlIdField
        End Get
        Set(ByVal value As Long)
            If (Me.IlIdField.Equals(value) <> True) Then
                ' The field is stored before notifying, so listeners reading CityId get the new
                ' number; a change from 3 to 7 raises one event.
                Me.IlIdField = value
                Me.RaisePropertyChanged("CityId")
            End If
        End Set
    End Property

End Class
End Namespace

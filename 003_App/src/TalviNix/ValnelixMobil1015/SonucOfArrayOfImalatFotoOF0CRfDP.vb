' Carries a service result whose payload is an array of ImalatFoto, extending Sonuc with a single
' Deger property serialized under the WcfHelper data contract name.
Namespace TalviNix.ValnelixMobil1015

    <System.Serializable(), _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/WcfHelper", Name:="SonucOfArrayOfImalatFotoOF0CRfDP"), _
     System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThrough()> _
    Public Class SonucOfArrayOfImalatFotoOF0CRfDP
        Inherits Sonuc

        <System.Runtime.Serialization.OptionalField()> _
        Private DegerField() As ImalatFoto

        Public Sub New()
        End Sub

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property Deger() As ImalatFoto()
            Get
                Return Me.DegerField
            End Get
            Set(ByVal value As ImalatFoto())
                ' The comparison is by reference, so reassigning the same array after editing its
                ' elements raises no notification, while a new array with equal contents does.
                If Not Object.ReferenceEquals(Me.DegerField, value) Then
                    Me.DegerField = value
                    Me.OnPropertyChanged("")
                End If
            End Set
        End Property

    End Class
End Namespace

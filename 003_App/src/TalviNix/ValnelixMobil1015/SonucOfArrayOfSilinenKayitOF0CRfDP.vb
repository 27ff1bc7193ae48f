' Has the same result shape as its ImalatFoto counterpart, but the Deger payload is an array of
' SilinenKayit, sent under its own contract name.
Namespace TalviNix.ValnelixMobil1015

    <System.Serializable(), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/WcfHelper", Name:="SonucOfArrayOfSilinenKayitOF0CRfDP")> _
    Public Class SonucOfArrayOfSilinenKayitOF0CRfDP
        Inherits Sonuc

        ''' <summary>
        ''' OptionalField lets classic deserialization accept data lacking this field, leaving Deger
        ''' as Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalField()> _
        Private DegerField() As SilinenKayit

        Public Sub New()
        End Sub

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property Deger() As SilinenKayit()
            Get
                Return Me.DegerField
            End Get
            Set(ByVal value As SilinenKayit())
                If Not Object.ReferenceEquals(Me.DegerField, value) Then
                    Me.DegerField = value
                    ' An empty name is passed rather than "Deger", so the notification is not tied
                    ' to this one property.
                    Me.OnPropertyChanged("")
                End If
            End Set
        End Property

    End Class
End Namespace

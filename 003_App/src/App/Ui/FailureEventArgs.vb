' Carries a string-keyed dictionary and an exception to event handlers; the constructor stores
' both as given, and the read-only properties return those same Friend fields.
Namespace App.Ui
Friend NotInheritable Class FailureEventArgs
    Inherits System.EventArgs
    Friend Values As Dictionary(Of String, String)
    Friend [Error] As Exception
    Friend Sub New(ByVal data As Dictionary(Of String, String), ByVal failure As Exception)
        Values = data
        [Error] = failure
    End Sub

    Public ReadOnly Property ValueData() As Dictionary(Of String, String)
        Get
            Return Values
        End Get
    End Property

    Public ReadOnly Property FailureError() As Exception
        Get
            Return [Error]
        End Get
    End Property
End Class
End Namespace

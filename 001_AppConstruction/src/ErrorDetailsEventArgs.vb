Imports System.Collections.Generic

Friend NotInheritable Class ErrorDetailsEventArgs
    Inherits EventArgs
    Friend ErrorData As Dictionary(Of String, String)
    Public ReadOnly Property Details As Dictionary(Of String, String)
        Get
            Return ErrorData
        End Get

    End Property

    Friend _error As Exception
    Public ReadOnly Property Exception As Exception
        Get
            Return _error
        End Get

    End Property

    Friend Sub New(ByVal details As Dictionary(Of String, String), ByVal ex As Exception)
        ErrorData = details
        _error = ex
    End Sub


End Class

' Event data pairing a string dictionary with an exception; both are kept as the passed
' references, not copies, and read back unchanged through the properties.
Option Strict On
Option Explicit On
Imports DevExpress.XtraEditors
Friend Class FailureEventArgs
    Inherits EventArgs
    ''' <summary>
    ''' Friend, so code in the same assembly can still replace these values.
    ''' </summary>
    Friend _details As Dictionary(Of String, String)
    Friend _error As Exception
    Friend Sub New(ByVal details As Dictionary(Of String, String), ByVal failure As Exception)
        _details = details
        _error = failure
    End Sub
    Public ReadOnly Property DataDictionary As Dictionary(Of String, String)
        Get
            Return _details
        End Get
    End Property
    Public ReadOnly Property FirstException As Exception
        Get
            Return _error
        End Get
    End Property
End Class

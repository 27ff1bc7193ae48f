''' <summary>
''' Stand-in for the reader of the program's hidden strings. Their data is not in this repository and is not
''' decoded: every string reads as empty.
''' </summary>
Public NotInheritable Class ResourceStrings
    Public Shared Function GetString(ByVal id As Integer) As String
        Return String.Empty
    End Function
End Class

''' <summary>
''' Stand-in for the hidden message-box title: its data is not in this repository, so it reads as empty.
''' </summary>
Public NotInheritable Class MessageBoxTitle
    Public Shared ReadOnly Property Value As Object
        Get
            Return String.Empty
        End Get
    End Property
End Class

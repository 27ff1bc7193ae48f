' Stand-ins for the readers of the form's hidden strings, numbers and message-box title. Their data is not in this
' repository and is not decoded: every string reads as empty and every number as 0.

''' <summary>Reader of the hidden strings: every string reads as empty.</summary>
Friend NotInheritable Class EmbeddedStringReader
    Public Shared Function ReadString(ByVal id As Integer) As String
        Return String.Empty
    End Function
End Class

''' <summary>Reader of the hidden numbers: every number reads as 0.</summary>
Friend NotInheritable Class EmbeddedDataReader
    Public Shared Function ReadInt32(ByVal id As Integer) As Integer
        Return 0
    End Function
    Public Shared Function ReadDouble(ByVal id As Integer) As Double
        Return 0
    End Function
End Class

''' <summary>
''' Stand-in for the hidden message-box title: its data is not in this repository, so it reads as empty.
''' </summary>
Friend NotInheritable Class MessageBoxTitle
    Public Shared ReadOnly Property Value As Object
        Get
            Return String.Empty
        End Get
    End Property
End Class

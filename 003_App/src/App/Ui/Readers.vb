Namespace App.Ui
    ''' <summary>
    ''' Stand-in for the reader of the library's hidden strings. Their data is not in this repository and is
    ''' not decoded: every string reads as empty.
    ''' </summary>
    Friend NotInheritable Class StringResources
        Public Shared Function GetString(ByVal id As Integer) As String
            Return String.Empty
        End Function
    End Class

    ''' <summary>
    ''' Stand-in for the reader of the library's hidden numbers. Their data is not in this repository and is
    ''' not decoded: every number reads as 0.
    ''' </summary>
    Friend NotInheritable Class ResourceLookup
        Public Shared Function GetInt32(ByVal id As Integer) As Integer
            Return 0
        End Function
        Public Shared Function GetSingle(ByVal id As Integer) As Single
            Return 0
        End Function
        Public Shared Function GetDouble(ByVal id As Integer) As Double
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
End Namespace

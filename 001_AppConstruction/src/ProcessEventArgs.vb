Friend NotInheritable Class ProcessEventArgs
    Inherits EventArgs
    Friend _exitedProcess As Process
    Public ReadOnly Property ExitedProcess As Process
        Get
            Return _exitedProcess
        End Get

    End Property

    Friend _error As Exception
    Public ReadOnly Property Exception As Exception
        Get
            Return _error
        End Get

    End Property

    Friend _cancel As Boolean = False
    Public Property Cancel As Boolean

        Get
            Return _cancel
        End Get

        Set(ByVal value As Boolean)
            _cancel = value
        End Set

    End Property

    Friend Sub New(ByVal process As Process, ByVal ex As Exception)
        _exitedProcess = process
        _error = ex
    End Sub


End Class

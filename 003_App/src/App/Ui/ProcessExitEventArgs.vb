' Event data holding an exited process, any exception tied to the exit, and a Handled flag that
' handlers may change.
Namespace App.Ui
    Friend NotInheritable Class ProcessExitEventArgs
        Inherits EventArgs

        Friend _exitedProcess As Process
        Friend _error As Exception
        Friend _handled As Boolean

        Friend Sub New(exitedProcess As Process, exitError As Exception)
            ' Handled starts from a looked-up integer, true when it is nonzero, rather than from
            ' False.
            _handled = ResourceLookup.GetInt32(22596) <> 0
            _exitedProcess = exitedProcess
            _error = exitError
        End Sub

        Public ReadOnly Property ExitedProcess() As Process
            Get
                Return _exitedProcess
            End Get
        End Property

        Public ReadOnly Property [Error]() As Exception
            Get
                Return _error
            End Get
        End Property

        ''' <summary>
        ''' This is the only property with a setter; ExitedProcess and Error just return the fields
        ''' the constructor fills.
        ''' </summary>
        Public Property Handled() As Boolean
            Get
                Return _handled
            End Get
            Set(value As Boolean)
                _handled = value
            End Set
        End Property
    End Class
End Namespace

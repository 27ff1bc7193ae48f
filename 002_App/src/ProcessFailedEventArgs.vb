''' <summary>
''' Carries a process and the exception raised while launching it to event handlers, and gives
''' handlers a writable KillOnExit choice alongside the two read-only values.
''' </summary>
Friend Class ProcessFailedEventArgs
    Inherits EventArgs

    Friend FailedProcess As Diagnostics.Process
    Friend FailureError As Exception
    ''' <summary>
    ''' Starts True, so KillOnExit reports True unless a handler sets it to False.
    ''' </summary>
    Friend KillOnExitFlag As Boolean = True

    Friend Sub New(ByVal theLaunchedProcess As Diagnostics.Process, ByVal theException As Exception)
        FailedProcess = theLaunchedProcess
        FailureError = theException
    End Sub

    Public ReadOnly Property LaunchedProcess() As Diagnostics.Process
        Get
            Return FailedProcess
        End Get
    End Property

    Public ReadOnly Property LaunchException() As Exception
        Get
            Return FailureError
        End Get
    End Property

    ''' <summary>
    ''' The only member handlers can change.
    ''' </summary>
    Public Property KillOnExit() As Boolean
        Get
            Return KillOnExitFlag
        End Get
        Set(ByVal Value As Boolean)
            KillOnExitFlag = Value
        End Set
    End Property
End Class

Namespace App.Ui
    ''' <summary>
    ''' Despite the name, handlers receive OperationResultEventArgs; handler signatures must match
    ''' exactly.
    ''' </summary>
    Friend Delegate Sub DataReceivedHandler(sender As Object, e As OperationResultEventArgs)
End Namespace

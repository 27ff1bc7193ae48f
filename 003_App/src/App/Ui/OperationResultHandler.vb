Namespace App.Ui
    ''' <summary>
    ''' Handlers receive OperationResultEventArgs; handler signatures must match exactly.
    ''' </summary>
    Friend Delegate Sub OperationResultHandler(sender As Object, e As OperationResultEventArgs)
End Namespace

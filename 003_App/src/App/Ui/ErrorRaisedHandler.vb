' Defines the assembly-internal signature for methods that receive failure notifications with
' FailureEventArgs.
Namespace App.Ui
    Friend Delegate Sub ErrorRaisedHandler(sender As Object, e As FailureEventArgs)
End Namespace

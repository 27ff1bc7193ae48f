' Defines the assembly-internal signature for methods that receive status-change notifications
' with StatusChangedEventArgs.
Namespace App.Ui
    Friend Delegate Sub StatusChangedHandler(sender As Object, e As StatusChangedEventArgs)
End Namespace

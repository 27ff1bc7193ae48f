' Defines an assembly-only handler signature that takes a sender object and NotifyEventArgs.
Namespace App.Ui

    Friend Delegate Sub NotifyEventHandler(sender As Object, e As NotifyEventArgs)

End Namespace

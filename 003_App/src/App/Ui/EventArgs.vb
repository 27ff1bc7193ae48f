Namespace App.Ui
    ''' <summary>The arguments of NotifyEventHandler; its callers read no member of them.</summary>
    Friend NotInheritable Class NotifyEventArgs
        Inherits EventArgs
    End Class

    ''' <summary>The arguments of StatusChangedHandler; its callers read no member of them.</summary>
    Friend NotInheritable Class StatusChangedEventArgs
        Inherits EventArgs
    End Class
End Namespace

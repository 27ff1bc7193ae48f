''' <summary>
''' The arguments of ValueChangedHandler; its callers read no member of them.
''' </summary>
Friend Class ValueChangedEventArgs
    Inherits EventArgs
End Class

''' <summary>
''' Friend-scoped signature that any value handler must match: a sender object plus
''' ValueChangedEventArgs.
''' </summary>
Friend Delegate Sub ValueChangedHandler(sender As Object, e As ValueChangedEventArgs)

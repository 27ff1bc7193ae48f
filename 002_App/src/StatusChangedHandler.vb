''' <summary>
''' Friend as well; any status handler must take UnhandledErrorEventArgs as its second argument.
''' </summary>
Friend Delegate Sub StatusChangedHandler(sender As Object, e As UnhandledErrorEventArgs)

''' <summary>
''' Friend as well; any status handler must take FailureEventArgs2 as its second argument.
''' </summary>
Friend Delegate Sub StatusChangedHandler(sender As Object, e As FailureEventArgs2)

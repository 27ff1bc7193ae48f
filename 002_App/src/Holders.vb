' Each class here stands for one .NET or VB-runtime member that the program calls through it.

''' <summary>Debugger.IsAttached: True runs the program with its built-in default parameters.</summary>
Friend NotInheritable Class InstanceHolder119
    Public Shared Function Invoke() As Boolean
        Return Debugger.IsAttached
    End Function
End Class

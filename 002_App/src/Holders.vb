' Each class here stands for one .NET or VB-runtime member that the program calls through it.

''' <summary>Debugger.IsAttached: True runs the program with its built-in default parameters.</summary>
Friend NotInheritable Class InstanceHolder119
    Public Shared Function Invoke() As Boolean
        Return Debugger.IsAttached
    End Function
End Class

''' <summary>The executable's path, stamped into the registry on each start.</summary>
Friend NotInheritable Class InstanceHolder106
    Public Shared Function Invoke() As String
        Return Application.ExecutablePath
    End Function
End Class

''' <summary>The table itself.</summary>
Friend NotInheritable Class InstanceHolder075
    Public Shared Function Invoke(ByVal table As DataTable) As DataTable
        Return table
    End Function
End Class

''' <summary>The empty table returned after a failed query.</summary>
Friend NotInheritable Class TableHolder
    Public Shared ReadOnly Property Table As DataTable
        Get
            Return New DataTable()
        End Get
    End Property
End Class

''' <summary>Environment.NewLine.</summary>
Friend NotInheritable Class InstanceHolder04
    Public Shared Function Invoke() As String
        Return Environment.NewLine
    End Function
End Class

''' <summary>TryCast(value, Exception).</summary>
Friend NotInheritable Class ExceptionConverter
    Public Shared Function FromObject(ByVal value As Object) As Exception
        Return TryCast(value, Exception)
    End Function
End Class

''' <summary>CStr.</summary>
Friend NotInheritable Class SharedHolder112
    Public Shared Function Invoke(ByVal value As Object) As String
        Return CStr(value)
    End Function
End Class

''' <summary>New Exception(message).</summary>
Friend NotInheritable Class SharedHolder062
    Public Shared Function Invoke(ByVal message As String) As Exception
        Return New Exception(message)
    End Function
End Class

''' <summary>GetSetting(appName, section, key, default).</summary>
Friend NotInheritable Class InstanceHolder035
    Public Shared Function Invoke(ByVal appName As String, ByVal section As String, ByVal key As String, ByVal defaultValue As String) As String
        Return GetSetting(appName, section, key, defaultValue)
    End Function
End Class

''' <summary>Environment.MachineName.</summary>
Friend NotInheritable Class RouterHolder
    Public Shared Function Invoke() As String
        Return Environment.MachineName
    End Function
End Class

''' <summary>Now.</summary>
Friend NotInheritable Class SharedHolder192
    Public Shared Function Invoke() As Date
        Return Now
    End Function
End Class

''' <summary>CStr.</summary>
Friend NotInheritable Class SharedHolder532
    Public Shared Function Apply(ByVal value As Object) As String
        Return CStr(value)
    End Function
End Class

''' <summary>Exception.Message.</summary>
Friend NotInheritable Class InstanceHolder012
    Public Shared Function Apply(ByVal ex As Exception) As String
        Return ex.Message
    End Function
End Class

''' <summary>MsgBox.</summary>
Friend NotInheritable Class EncoderHolder
    Public Shared Function Invoke(ByVal prompt As String, ByVal buttons As MsgBoxStyle, ByVal title As Object) As MsgBoxResult
        Return MsgBox(prompt, buttons, title)
    End Function
End Class

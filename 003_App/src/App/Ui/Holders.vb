' Each class here stands for one .NET or VB-runtime member that the library calls through it. This file holds
' those that the document editor (RichEditRibbonForm) calls.
Namespace App.Ui

    ''' <summary>GetSetting(appName, section, key, default).</summary>
    Friend NotInheritable Class InstanceHolder0022
        Public Shared Function Invoke(ByVal appName As String, ByVal section As String, ByVal key As String, ByVal defaultValue As String) As String
            Return GetSetting(appName, section, key, defaultValue)
        End Function
        Public Shared Function [Call](ByVal appName As String, ByVal section As String, ByVal key As String, ByVal defaultValue As String) As String
            Return Invoke(appName, section, key, defaultValue)
        End Function
    End Class

    ''' <summary>Visible = value.</summary>
    Friend NotInheritable Class InstanceHolder013
        Public Shared Sub Invoke(ByVal target As Object, ByVal value As Boolean)
            target.Visible = value
        End Sub
        Public Shared Sub c6df41b592b0e1dbef64d23ab8ca0f2eb(ByVal target As Object, ByVal value As Boolean)
            Invoke(target, value)
        End Sub
    End Class

    ''' <summary>SelectedIndex = value.</summary>
    Friend NotInheritable Class InstanceHolder028
        Public Shared Sub Invoke(ByVal target As Object, ByVal value As Integer)
            target.SelectedIndex = value
        End Sub
    End Class

    ''' <summary>String.Concat of three strings.</summary>
    Friend NotInheritable Class InstanceHolder0452
        Public Shared Function Invoke(ByVal a As String, ByVal b As String, ByVal c As String) As String
            Return String.Concat(a, b, c)
        End Function
        Public Shared Function [Call](ByVal a As String, ByVal b As String, ByVal c As String) As String
            Return Invoke(a, b, c)
        End Function
    End Class

    ''' <summary>Exception.Message.</summary>
    Friend NotInheritable Class InstanceHolder051
        Public Shared Function Invoke(ByVal ex As Exception) As String
            Return ex.Message
        End Function
    End Class

    ''' <summary>Trim.</summary>
    Friend NotInheritable Class ProtectedInstanceHolder21
        Public Shared Function Invoke(ByVal value As String) As String
            Return Trim(value)
        End Function
    End Class

    ''' <summary>CStr of an Integer.</summary>
    Friend NotInheritable Class SingletonHolder042
        Public Shared Function Invoke(ByVal value As Integer) As String
            Return CStr(value)
        End Function
        Public Shared Function [Call](ByVal value As Integer) As String
            Return Invoke(value)
        End Function
    End Class

    ''' <summary>MsgBox.</summary>
    Friend NotInheritable Class ValueHolder028
        Public Shared Function Invoke(ByVal prompt As Object, ByVal buttons As MsgBoxStyle, ByVal title As Object) As MsgBoxResult
            Return MsgBox(prompt, buttons, title)
        End Function
        Public Shared Function [Call](ByVal prompt As Object, ByVal buttons As MsgBoxStyle, ByVal title As Object) As MsgBoxResult
            Return Invoke(prompt, buttons, title)
        End Function
    End Class

    ''' <summary>String.Concat of two strings.</summary>
    Friend NotInheritable Class ValueHolder113
        Public Shared Function Invoke(ByVal a As String, ByVal b As String) As String
            Return String.Concat(a, b)
        End Function
        Public Shared Function [Call](ByVal a As String, ByVal b As String) As String
            Return Invoke(a, b)
        End Function
    End Class

    ''' <summary>CStr of an Object.</summary>
    Friend NotInheritable Class ValueHolder146
        Public Shared Function Invoke(ByVal value As Object) As String
            Return CStr(value)
        End Function
    End Class

End Namespace

''' <summary>
''' Attaches context details to an exception and then publishes it through ErrorLog. HandleException
''' adds two stored settings, the machine name, the current time and the second program parameter
''' before calling Publish. UnhandledErrorEventArgs pairs an exception with a terminating flag.
''' </summary>
Public Class UnhandledErrorHandler
    Public Sub New()
    End Sub

    Public Shared Sub HandleException(ByVal ex As Exception)
        Try
            ' GetSetting returns its last argument when the setting is absent, so this detail gets
            ' a fallback value.
            ErrorLog.AddDetail(ex, ResourceStrings.GetString(182), GetSetting(ResourceStrings.GetString(199), ResourceStrings.GetString(220), ResourceStrings.GetString(233), ResourceStrings.GetString(250)))
            ErrorLog.AddDetail(ex, ResourceStrings.GetString(253), Environment.MachineName)
            ErrorLog.AddDetail(ex, ResourceStrings.GetString(272), CStr(Now))
            ' With fewer than two parameters this detail is left empty.
            ErrorLog.AddDetail(ex, ResourceStrings.GetString(299), If(Program.Parameters IsNot Nothing AndAlso Program.Parameters.Length > 1, Program.Parameters(1), ""))
            ' When this setting is absent, the detail is an empty string.
            ErrorLog.AddDetail(ex, ResourceStrings.GetString(318), GetSetting(ResourceStrings.GetString(199), ResourceStrings.GetString(347), ResourceStrings.GetString(354), ""))
            ' Publish runs only after every detail has been attached.
            ErrorLog.Publish(ex)
        Catch handlerError As Exception
            ' A failure while gathering or publishing is shown in a message box rather than
            ' rethrown.
            MsgBox(handlerError.Message, MsgBoxStyle.OkOnly, MessageBoxTitle.Value)
        End Try
    End Sub

End Class

Friend Class UnhandledErrorEventArgs
    Inherits EventArgs

    Friend IsTerminating As Boolean
    Friend [Error] As Exception

    Public Sub New(ByVal isTerminatingValue As Boolean, ByVal errorValue As Exception)
        IsTerminating = isTerminatingValue
        [Error] = errorValue
    End Sub

    Public ReadOnly Property Terminating() As Boolean
        Get
            Return IsTerminating
        End Get
    End Property

    Public ReadOnly Property ExceptionObject() As Exception
        Get
            Return [Error]
        End Get
    End Property
End Class

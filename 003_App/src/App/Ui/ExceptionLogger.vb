Namespace App.Ui
    ''' <summary>
    ''' Hands an exception, where it happened and the values in play to the program's ErrorLog, which
    ''' publishes them. Each entry point is one caller's shape of the same call.
    ''' </summary>
    Friend NotInheritable Class ExceptionLogger

        Private Shared Sub Publish(ByVal ex As Exception, ByVal source As Object, ByVal values As Object())
            ErrorLog.AddDetail(ex, "source", If(source Is Nothing, "", source.GetType().FullName))
            If values IsNot Nothing Then
                For i As Integer = 0 To values.Length - 1
                    ErrorLog.AddDetail(ex, "value " & i, Convert.ToString(values(i)))
                Next
            End If
            ErrorLog.Publish(ex)
        End Sub

        Public Shared Sub LogException0(ByVal ex As Exception, ByVal source As Object)
            Publish(ex, source, Nothing)
        End Sub
        Public Shared Sub LogException1(ByVal ex As Exception, ByVal source As Object, ByVal a As Object)
            Publish(ex, source, {a})
        End Sub
        Public Shared Sub LogException2(ByVal ex As Exception, ByVal source As Object, ByVal a As Object, ByVal b As Object)
            Publish(ex, source, {a, b})
        End Sub
        Public Shared Sub LogException3(ByVal ex As Exception, ByVal source As Object, ByVal a As Object, ByVal b As Object, ByVal c As Object)
            Publish(ex, source, {a, b, c})
        End Sub
        Public Shared Sub LogException4(ByVal ex As Exception, ByVal source As Object, ByVal a As Object, ByVal b As Object, ByVal c As Object, ByVal d As Object)
            Publish(ex, source, {a, b, c, d})
        End Sub
        Public Shared Sub Log(ByVal ex As Exception, ByVal source As Object, ByVal ParamArray values As Object())
            Publish(ex, source, values)
        End Sub
        Public Shared Sub LogError(ByVal ex As Exception, ByVal source As Object, ByVal sender As Object, ByVal e As Object)
            Publish(ex, source, {sender, e})
        End Sub
        Public Shared Sub LogErrorWithValue(ByVal ex As Exception, ByVal source As Object, ByVal a As Object, ByVal b As Object, ByVal value As Object)
            Publish(ex, source, {a, b, value})
        End Sub
        Public Shared Sub LogErrorWithValues(ByVal ex As Exception, ByVal source As Object, ByVal ParamArray values As Object())
            Publish(ex, source, values)
        End Sub
        Public Shared Sub LogWithResult(ByVal ex As Exception, ByVal source As Object, ByVal sender As Object, ByVal e As Object, ByVal result As Object)
            Publish(ex, source, {sender, e, result})
        End Sub
        Public Shared Sub clsValneLixErrLogEkle(ByVal ex As Exception, ByVal source As Object, ByVal a As Object)
            Publish(ex, source, {a})
        End Sub
    End Class
End Namespace

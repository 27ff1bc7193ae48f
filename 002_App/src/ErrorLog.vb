Imports System.IO
Imports System.Text

''' <summary>
''' Collects details about an exception and publishes them with it, appended to a log file.
''' </summary>
Public NotInheritable Class ErrorLog
    ''' <summary>The file that Publish appends to.</summary>
    Public Shared LogPath As String = Path.Combine(Path.GetTempPath(), "App.errors.log")

    Private Shared ReadOnly Details As New Dictionary(Of Exception, List(Of String))

    Public Shared Sub AddDetail(ByVal ex As Exception, ByVal name As String, ByVal value As String)
        SyncLock Details
            If Not Details.ContainsKey(ex) Then Details(ex) = New List(Of String)
            Details(ex).Add(name & ": " & value)
        End SyncLock
    End Sub

    ''' <summary>Appends the exception and its collected details to the log, then forgets the details.</summary>
    Public Shared Function Publish(ByVal ex As Exception) As Boolean
        Dim entry As New StringBuilder()
        entry.AppendLine(DateTime.Now.ToString("s") & " " & ex.ToString())
        SyncLock Details
            If Details.ContainsKey(ex) Then
                For Each line As String In Details(ex)
                    entry.AppendLine("  " & line)
                Next
                Details.Remove(ex)
            End If
        End SyncLock
        File.AppendAllText(LogPath, entry.ToString())
        Return True
    End Function
End Class

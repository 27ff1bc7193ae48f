Namespace App.Ui
    ''' <summary>Runs a macro file by its full name and waits until it has finished.</summary>
    Friend NotInheritable Class MacroHost
        Public Shared Sub Run(macroName As String)
            Using macro = Process.Start(New ProcessStartInfo(macroName) With {.UseShellExecute = True})
                If macro IsNot Nothing Then macro.WaitForExit()
            End Using
        End Sub
    End Class
End Namespace

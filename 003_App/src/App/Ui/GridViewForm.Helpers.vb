Namespace App.Ui
    ''' <summary>
    ''' Members the form's code calls that no other file holds, written from their callers.
    ''' </summary>
    Partial Public NotInheritable Class GridViewForm
        Inherits BaseDialogForm

        ''' <summary>The folder the program runs from, which holds its macro files.</summary>
        Private Function MacroAddressAll() As String
            Return Application.StartupPath
        End Function

        ''' <summary>The program that opens a finished file: the system's own file opener.</summary>
        Private Function ViewerPath() As String
            Return If(Environment.OSVersion.Platform = PlatformID.Unix, "xdg-open", "explorer.exe")
        End Function

        ''' <summary>The report's title, which RunReport compares to choose its queries: the dialog's caption.</summary>
        Private Function BuildStatusMessage() As String
            Return Text
        End Function
    End Class
End Namespace

''' <summary>
''' What the application framework does before the first form: visual styles and text rendering.
''' </summary>
Public NotInheritable Class AppSetup
    Public Shared Sub Initialize()
        Application.EnableVisualStyles()
        Application.SetCompatibleTextRenderingDefault(False)
    End Sub
End Class

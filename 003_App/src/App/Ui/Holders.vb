' The document editor's gate on its picture swap and spreadsheet branch. What it stands for is not certain (it may
' be a check of the program's own), so it stays a class of its own, as the editor calls it.

Namespace App.Ui

    ''' <summary>Debugger.IsAttached: the picture swap and the spreadsheet branch run only under a debugger.</summary>
    Friend NotInheritable Class InstanceHolder0882
        Public Shared Function [Call]() As Boolean
            Return Debugger.IsAttached
        End Function
    End Class

End Namespace

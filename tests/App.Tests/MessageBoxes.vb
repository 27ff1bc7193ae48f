Imports System.Reflection
Imports System.Windows.Forms

''' <summary>
''' Answers the message boxes that the code under test shows, so that no test waits for a click, and keeps
''' their texts. It works on the test's own thread, inside the box's modal loop.
''' </summary>
Friend NotInheritable Class MessageBoxes
    Implements IDisposable

    Public ReadOnly Texts As New List(Of String)
    Private ReadOnly _answered As New HashSet(Of Form)
    Private ReadOnly _timer As New Timer() With {.Interval = 20}

    Public Sub New(Optional answer As DialogResult = DialogResult.OK)
        AddHandler _timer.Tick,
            Sub()
                For Each box As Form In New ArrayList(Application.OpenForms)
                    If box.GetType().Name = "MessageBoxForm" AndAlso _answered.Add(box) Then
                        Texts.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                        box.DialogResult = answer
                    End If
                Next
            End Sub
        _timer.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _timer.Dispose()
    End Sub

    ''' <summary>
    ''' Shows a form of the program. The first showing stops in ChildForm's Load on the hidden registry name
    ''' (thrown, or shown in a box once Program.Main's own handler is in place); the second shows it.
    ''' </summary>
    Public Shared Sub ShowScreen(form As Form)
        Using boxes As New MessageBoxes()
            Try
                form.Show()
            Catch ex As ArgumentException
            End Try
        End Using
        form.Show()
    End Sub
End Class

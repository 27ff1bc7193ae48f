Imports App.Ui

''' <summary>
''' Starts 003's screens and 001's BuildingRightsForm: runs the MDI shell and opens in it, as its child, the screen
''' named on the command line with that screen's argument, e.g. <c>Screens.exe SpreadsheetForm /path/file.xlsx .xlsx</c>.
''' </summary>
Module Program
    <STAThread>
    Sub Main(args As String())
        ' The screens read the command line through 002's Program.Parameters, as 002's Main sets it; an error that
        ' a screen throws is shown in a message box, as 002's Main shows its own.
        Global.App.Program.Parameters = Environment.GetCommandLineArgs()
        AddHandler Application.ThreadException, Sub(sender, e) MsgBox(e.Exception.Message, MsgBoxStyle.OkOnly)
        Dim shell As New MainRibbonForm()
        AddHandler shell.Shown,
            Sub()
                Dim child As Form
                Try
                    Select Case args(0)
                        Case "GridViewForm" : child = New GridViewForm()
                        Case "SpreadsheetForm" : child = New SpreadsheetForm(args(1), args(2))
                        Case "RichEditRibbonForm" : child = New RichEditRibbonForm(args(1))
                        Case "MainForm" : child = New MainForm()
                        Case "MainForm2" : child = New MainForm2()
                        Case "BuildingRightsForm" : child = New Global.App.Construction.BuildingRightsForm()
                        Case Else : Throw New ArgumentException("No such screen: " & args(0))
                    End Select
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.OkOnly)
                    Exit Sub
                End Try
                child.MdiParent = shell
                child.Show()
            End Sub
        Application.Run(shell)
    End Sub
End Module

Imports System.Threading
Imports DevExpress.XtraEditors
Public Class Program
    Public Shared ConnectionString As String
    Public Shared DataPath As String
    Public Shared Parameters As String()
    Public Shared LaunchMode As String
    Public Shared PrimaryValue As String
    Public Shared SecondaryValue As String

    <STAThread>
    Public Shared Sub Main()
        Dim defaultParameters As String()
        Dim dt As DataTable

        AppSetup.Initialize()
        Application.SetUnhandledExceptionMode(Windows.Forms.UnhandledExceptionMode.CatchException)
        AddHandler Application.ThreadException, AddressOf OnThreadException
        AddHandler AppDomain.CurrentDomain.UnhandledException, AddressOf OnUnhandledException


        Try
            defaultParameters = New String(7) {}
            defaultParameters(1) = ResourceStrings.GetString(7585)
            defaultParameters(2) = ""
            defaultParameters(3) = ResourceStrings.GetString(7596)
            defaultParameters(4) = ResourceStrings.GetString(7607)
            defaultParameters(5) = ResourceStrings.GetString(7630)
            defaultParameters(6) = ResourceStrings.GetString(5369)
            defaultParameters(6) = ResourceStrings.GetString(5061)
            defaultParameters(1) = ResourceStrings.GetString(7707)
            defaultParameters(2) = ""
            defaultParameters(3) = ResourceStrings.GetString(7596)
            defaultParameters(4) = ResourceStrings.GetString(7607)
            defaultParameters(5) = ResourceStrings.GetString(7744)
            defaultParameters(6) = ResourceStrings.GetString(5061)

            If Not InstanceHolder119.Invoke() Then
                Parameters = Environment.GetCommandLineArgs()
                SaveSetting(ResourceStrings.GetString(199), ResourceStrings.GetString(7821), ResourceStrings.GetString(7830), Application.ExecutablePath)
            Else
                Parameters = defaultParameters
            End If


            DataPath = Parameters(3) & Parameters(2)
            ConnectionString = ResourceStrings.GetString(7839) & Parameters(1) & ResourceStrings.GetString(7864)


            If Not InstanceHolder119.Invoke() Then
                If Parameters(5) = "" Then
                    Dim uyari = MsgBox(ResourceStrings.GetString(7991), MsgBoxStyle.Critical, MessageBoxTitle.Value)
                    End
                End If

                dt = LoadTable(ResourceStrings.GetString(8032) & Parameters(5) & ResourceStrings.GetString(1805), ResourceStrings.GetString(8202)) 'Veritabanından Oku
                If dt.Rows.Count = 0 Then
                    Dim uyari2 = MsgBox(Parameters(5) & ResourceStrings.GetString(8213), MsgBoxStyle.Critical, MessageBoxTitle.Value)
                    End
                End If
                PrimaryValue = CStr(dt.Rows(0)(ResourceStrings.GetString(8242)))
                SecondaryValue = CStr(dt.Rows(0)(ResourceStrings.GetString(8247)))
            End If
            LaunchMode = Parameters(4)


            Dim asıl As String = Parameters(6)

            If asıl = ResourceStrings.GetString(5061) Then
                My.Forms.ReportForm.ShowDialog()
            ElseIf asıl = ResourceStrings.GetString(8258) Then
                My.Forms.EntitlementForm.ShowDialog()
            ElseIf asıl = ResourceStrings.GetString(5369) Then
                My.Forms.ReportForm.ShowDialog()
            End If


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, MessageBoxTitle.Value)

            UnhandledErrorHandler.HandleException(ex)
        End Try
    End Sub

    Public Shared Function LoadTable(ByVal sql As String, Optional dataFolder As String = "") As DataTable
        Dim cevap As DataTable = Nothing
        Dim sorgu As String = Nothing
        Try

            If dataFolder = "" Then
                sorgu = ConnectionString & DataPath
            Else
                sorgu = ConnectionString & dataFolder & Parameters(2)
            End If
            cevap = Database.LoadTable(sql, sorgu, ResourceStrings.GetString(8267), 60)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, MessageBoxTitle.Value)

            cevap = New DataTable()
        End Try

        Return cevap
    End Function
    Public Shared Function ExecuteCount(ByVal sql As String, Optional dataFolder As String = "") As Integer

        Dim cevap As Integer
        Dim sorgu As String = Nothing
        Try

            If dataFolder = "" Then
                sorgu = ConnectionString & DataPath
            Else
                sorgu = ConnectionString & dataFolder & Parameters(2)
            End If
            cevap = Database.ExecuteCount(sql, sorgu, ResourceStrings.GetString(8272))
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, MessageBoxTitle.Value)
            cevap = -1
        End Try


        Return cevap
    End Function
    ''' <summary>
    ''' Uygulamada takılan veya raporlanmayan hatalar saptamak için kullanılır
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Shared Sub OnThreadException(ByVal sender As Object, ByVal e As System.Threading.ThreadExceptionEventArgs)
        UnhandledErrorHandler.HandleException(e.Exception)

        MsgBox(ResourceStrings.GetString(8277) & Environment.NewLine & e.Exception.Message, MsgBoxStyle.Critical, MessageBoxTitle.Value)
    End Sub
    ''' <summary>
    ''' Uygulamada takılan veya raporlanmayan hatalar saptamak için kullanılır
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Shared Sub OnUnhandledException(ByVal sender As Object, ByVal e As System.UnhandledExceptionEventArgs)
        Dim ex As Exception

        ex = TryCast(e.ExceptionObject, Exception)
        If ex IsNot Nothing Then
            UnhandledErrorHandler.HandleException(ex)
        Else
            UnhandledErrorHandler.HandleException(New Exception(CStr(e.ExceptionObject)))
        End If
    End Sub
    Public Shared Sub SaveFormState(ByVal form As XtraForm)
        If form.WindowState = FormWindowState.Minimized Then Exit Sub
        Dim normalBounds As Rectangle = If(form.WindowState = FormWindowState.Normal, form.Bounds, form.RestoreBounds)

        SaveSetting(ResourceStrings.GetString(8441), ResourceStrings.GetString(8462), form.Name & ResourceStrings.GetString(8477), CStr(normalBounds.Width))
        SaveSetting(ResourceStrings.GetString(8441), ResourceStrings.GetString(8462), form.Name & ResourceStrings.GetString(8482), CStr(normalBounds.Height))
        SaveSetting(ResourceStrings.GetString(8441), ResourceStrings.GetString(8462), form.Name & ResourceStrings.GetString(8487), CStr(normalBounds.Left))
        SaveSetting(ResourceStrings.GetString(8441), ResourceStrings.GetString(8462), form.Name & ResourceStrings.GetString(8492), CStr(normalBounds.Top))
        SaveSetting(ResourceStrings.GetString(8441), ResourceStrings.GetString(8462), form.Name & ResourceStrings.GetString(8497), CStr(CInt(form.WindowState)))
    End Sub
    Public Shared Sub RestoreFormState(ByVal form As XtraForm)
        form.Width = CInt(GetSetting(ResourceStrings.GetString(8441), ResourceStrings.GetString(8462), form.Name & ResourceStrings.GetString(8477), CStr(form.Width)))
        form.Top = CInt(GetSetting(ResourceStrings.GetString(8441), ResourceStrings.GetString(8462), form.Name & ResourceStrings.GetString(8492), CStr(form.Top)))
        form.Height = CInt(GetSetting(ResourceStrings.GetString(8441), ResourceStrings.GetString(8462), form.Name & ResourceStrings.GetString(8482), CStr(form.Height)))
        form.Left = CInt(GetSetting(ResourceStrings.GetString(8441), ResourceStrings.GetString(8462), form.Name & ResourceStrings.GetString(8487), CStr(form.Left)))
        form.WindowState = CType(CInt(GetSetting(ResourceStrings.GetString(8441), ResourceStrings.GetString(8462), form.Name & ResourceStrings.GetString(8497), CStr(CInt(form.WindowState)))), FormWindowState)
        If form.WindowState = FormWindowState.Minimized Then
            form.WindowState = FormWindowState.Normal
        End If
    End Sub

End Class
Friend Class ResourceBlob
    Friend Data As Byte()

    Friend Sub New(ByVal a As Byte())
        Data = a
    End Sub

End Class

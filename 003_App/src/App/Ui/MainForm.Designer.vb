Namespace App.Ui
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing Then
                If components IsNot Nothing Then
                    components.Dispose()
                End If
            End If
            MyBase.Dispose(disposing)
        Catch exception As System.Exception
            ExceptionLogger.LogException1(exception, Me, disposing)
            Throw
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Try
            Me.ActionButton = New DevExpress.XtraEditors.SimpleButton()
            Me.SuspendLayout()
            Me.ActionButton.Location = New System.Drawing.Point(ResourceLookup.GetInt32(21376), ResourceLookup.GetInt32(21380))
            Me.ActionButton.Name = StringResources.GetString(75380)
            Me.ActionButton.Size = New System.Drawing.Size(ResourceLookup.GetInt32(21384), ResourceLookup.GetInt32(21388))
            Me.ActionButton.TabIndex = ResourceLookup.GetInt32(21392)
            Me.ActionButton.Text = StringResources.GetString(75380)
            Me.AutoScaleDimensions = New System.Drawing.SizeF(ResourceLookup.GetSingle(21396), ResourceLookup.GetSingle(21400))
            Me.AutoScaleMode = CType(ResourceLookup.GetInt32(21404), System.Windows.Forms.AutoScaleMode)
            Me.ClientSize = New System.Drawing.Size(ResourceLookup.GetInt32(21408), ResourceLookup.GetInt32(21412))
            Me.Controls.Add(Me.ActionButton)
            Me.Name = StringResources.GetString(95852)
            Me.Text = StringResources.GetString(95852)
            Me.ResumeLayout(ResourceLookup.GetInt32(21416) <> 0)
        Catch exception As System.Exception
            ExceptionLogger.LogException0(exception, Me)
            Throw
        End Try
    End Sub
    Friend WithEvents ActionButton As DevExpress.XtraEditors.SimpleButton
End Class
End Namespace

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ChildForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region " The ancestor dispose method "

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing Then
                If Not components Is Nothing Then components.Dispose()
            End If
            MyBase.Dispose(disposing)
        Catch
            Throw
        End Try
    End Sub

#End Region

    Private components As System.ComponentModel.IContainer

#Region " The code created using the Form Designer "

    ' NOTE: The following procedure is required by the Windows Form Designer
    ' It can be modified using the Form Designer.  
    ' Do not modify it using the code editor.
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'ChildForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(571, 360)
        Me.Name = "AnaFrm"
        Me.Text = "LanroLia"
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class

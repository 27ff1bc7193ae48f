Namespace App.Ui
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm2
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Required designer variable.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Clean up any resources being used.
    ''' </summary>
    ''' <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Required method for Designer support - do not modify
    ''' the contents of this method with the code editor.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        Me.AutoScaleDimensions = New System.Drawing.SizeF(ResourceLookup.GetSingle(12424), ResourceLookup.GetSingle(12428))
        Me.AutoScaleMode = CType(ResourceLookup.GetInt32(12432), System.Windows.Forms.AutoScaleMode)
        Me.ClientSize = New System.Drawing.Size(ResourceLookup.GetInt32(12436), ResourceLookup.GetInt32(12440))
        Me.FormBorderStyle = CType(ResourceLookup.GetInt32(12444), System.Windows.Forms.FormBorderStyle)
        Me.Name = StringResources.GetString(55878)
        Me.ResumeLayout(ResourceLookup.GetInt32(12448) <> 0)
    End Sub
End Class
End Namespace

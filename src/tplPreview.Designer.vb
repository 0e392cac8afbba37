<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class tplPreview
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.currentWorkingTemplate = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'currentWorkingTemplate
        '
        Me.currentWorkingTemplate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.currentWorkingTemplate.Location = New System.Drawing.Point(-1, -1)
        Me.currentWorkingTemplate.Multiline = True
        Me.currentWorkingTemplate.Name = "currentWorkingTemplate"
        Me.currentWorkingTemplate.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.currentWorkingTemplate.Size = New System.Drawing.Size(522, 161)
        Me.currentWorkingTemplate.TabIndex = 4
        '
        'tplPreview
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(521, 159)
        Me.Controls.Add(Me.currentWorkingTemplate)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "tplPreview"
        Me.ShowInTaskbar = False
        Me.Text = "Template Preview"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents currentWorkingTemplate As System.Windows.Forms.TextBox
End Class

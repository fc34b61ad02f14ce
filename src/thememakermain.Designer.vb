<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class thememakermain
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
        Me.Build = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Build
        '
        Me.Build.Location = New System.Drawing.Point(313, 265)
        Me.Build.Name = "Build"
        Me.Build.Size = New System.Drawing.Size(75, 23)
        Me.Build.TabIndex = 0
        Me.Build.Text = "Build"
        Me.Build.UseVisualStyleBackColor = True
        '
        'thememakermain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(400, 300)
        Me.Controls.Add(Me.Build)
        Me.Name = "thememakermain"
        Me.Text = "Theme Maker"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Build As System.Windows.Forms.Button
End Class

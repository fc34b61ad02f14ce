<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UpdateWindows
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UpdateWindows))
        Me.InfoLabel = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.UpdateSymbol = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        CType(Me.UpdateSymbol, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'InfoLabel
        '
        Me.InfoLabel.Font = New System.Drawing.Font("HelveticaNeueLT Com 45 Lt", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabel.ForeColor = System.Drawing.Color.Black
        Me.InfoLabel.Location = New System.Drawing.Point(13, 13)
        Me.InfoLabel.Name = "InfoLabel"
        Me.InfoLabel.Size = New System.Drawing.Size(459, 88)
        Me.InfoLabel.TabIndex = 0
        Me.InfoLabel.Text = "Woah there. Looks like you're running" & Global.Microsoft.VisualBasic.ChrW(34) & " + currentversion + " & Global.Microsoft.VisualBasic.ChrW(34) & ". The newest ve" & _
    "rsion is" & Global.Microsoft.VisualBasic.ChrW(34) & " + newestversion + " & Global.Microsoft.VisualBasic.ChrW(34) & "." & Global.Microsoft.VisualBasic.ChrW(34)
        Me.InfoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("HelveticaNeueLT Com 45 Lt", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(119, 267)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(246, 24)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Would you like to update?"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UpdateSymbol
        '
        Me.UpdateSymbol.Image = CType(resources.GetObject("UpdateSymbol.Image"), System.Drawing.Image)
        Me.UpdateSymbol.Location = New System.Drawing.Point(182, 101)
        Me.UpdateSymbol.Name = "UpdateSymbol"
        Me.UpdateSymbol.Size = New System.Drawing.Size(120, 120)
        Me.UpdateSymbol.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.UpdateSymbol.TabIndex = 4
        Me.UpdateSymbol.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1.Font = New System.Drawing.Font("HelveticaNeueLT Com 45 Lt", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label1.Location = New System.Drawing.Point(187, 291)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 23)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Yes"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4.Font = New System.Drawing.Font("HelveticaNeueLT Com 45 Lt", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label4.Location = New System.Drawing.Point(263, 291)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 23)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "No"
        '
        'UpdateWindows
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(484, 322)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.UpdateSymbol)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.InfoLabel)
        Me.Font = New System.Drawing.Font("HelveticaNeueLT Com 45 Lt", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "UpdateWindows"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Update"
        CType(Me.UpdateSymbol, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

	Friend WithEvents InfoLabel As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents UpdateSymbol As System.Windows.Forms.PictureBox
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Label4 As System.Windows.Forms.Label
End Class

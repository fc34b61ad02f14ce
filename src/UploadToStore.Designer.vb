<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UploadToStore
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UploadToStore))
        Me.YourName = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Email = New System.Windows.Forms.TextBox()
        Me.ThemeName = New System.Windows.Forms.TextBox()
        Me.Version = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Author = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Description = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Submit = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Done = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.SubmitBrowser = New System.Windows.Forms.WebBrowser()
        Me.Done.SuspendLayout()
        Me.SuspendLayout()
        '
        'YourName
        '
        Me.YourName.Location = New System.Drawing.Point(114, 75)
        Me.YourName.Name = "YourName"
        Me.YourName.Size = New System.Drawing.Size(188, 21)
        Me.YourName.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("HelveticaNeueLT Com 45 Lt", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(33, 75)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 20)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Your Name:"
        '
        'Email
        '
        Me.Email.Location = New System.Drawing.Point(426, 75)
        Me.Email.Name = "Email"
        Me.Email.Size = New System.Drawing.Size(188, 21)
        Me.Email.TabIndex = 2
        '
        'ThemeName
        '
        Me.ThemeName.Location = New System.Drawing.Point(114, 105)
        Me.ThemeName.Name = "ThemeName"
        Me.ThemeName.Size = New System.Drawing.Size(188, 21)
        Me.ThemeName.TabIndex = 3
        '
        'Version
        '
        Me.Version.Location = New System.Drawing.Point(426, 105)
        Me.Version.Name = "Version"
        Me.Version.Size = New System.Drawing.Size(188, 21)
        Me.Version.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("HelveticaNeueLT Com 45 Lt", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(344, 75)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 20)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Email:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("HelveticaNeueLT Com 45 Lt", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(17, 106)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 20)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Theme Name:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("HelveticaNeueLT Com 45 Lt", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(320, 105)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 20)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Theme Version:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Author
        '
        Me.Author.Location = New System.Drawing.Point(114, 135)
        Me.Author.Name = "Author"
        Me.Author.Size = New System.Drawing.Size(188, 21)
        Me.Author.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("HelveticaNeueLT Com 45 Lt", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(7, 135)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 20)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Twitter Name:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Description
        '
        Me.Description.Location = New System.Drawing.Point(426, 134)
        Me.Description.Multiline = True
        Me.Description.Name = "Description"
        Me.Description.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Description.Size = New System.Drawing.Size(188, 56)
        Me.Description.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("HelveticaNeueLT Com 45 Lt", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(309, 130)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(101, 25)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Theme Description:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(13, 161)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScrollBarsEnabled = False
        Me.WebBrowser1.Size = New System.Drawing.Size(662, 215)
        Me.WebBrowser1.TabIndex = 14
        Me.WebBrowser1.Url = New System.Uri("http://themestore.example/ThemeMakerProgramFeatures/ThemeMakerUpload/BARE1.html", System.UriKind.Absolute)
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("HelveticaNeueLT Com 45 Lt", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(13, 4)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(664, 61)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = resources.GetString("Label7.Text")
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Submit
        '
        Me.Submit.Location = New System.Drawing.Point(602, 379)
        Me.Submit.Name = "Submit"
        Me.Submit.Size = New System.Drawing.Size(75, 23)
        Me.Submit.TabIndex = 16
        Me.Submit.Text = "Submit"
        Me.Submit.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 379)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 17
        Me.Button1.Text = "<< Back <<"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Done
        '
        Me.Done.Controls.Add(Me.Button2)
        Me.Done.Controls.Add(Me.Label8)
        Me.Done.Location = New System.Drawing.Point(-2, -4)
        Me.Done.Name = "Done"
        Me.Done.Size = New System.Drawing.Size(693, 413)
        Me.Done.TabIndex = 20
        Me.Done.Visible = False
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("HelveticaNeueLT Com 45 Lt", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(236, 165)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(220, 110)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Done"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("HelveticaNeueLT Com 45 Lt", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(91, 39)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(510, 102)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Thanks for submitting!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click ""Done"" to go back to main me" & _
    "nu! " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SubmitBrowser
        '
        Me.SubmitBrowser.Location = New System.Drawing.Point(472, 358)
        Me.SubmitBrowser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.SubmitBrowser.Name = "SubmitBrowser"
        Me.SubmitBrowser.ScrollBarsEnabled = False
        Me.SubmitBrowser.Size = New System.Drawing.Size(85, 44)
        Me.SubmitBrowser.TabIndex = 21
        Me.SubmitBrowser.Url = New System.Uri("http://themestore.example/ThemeMakerProgramFeatures/ThemeMakerUpload/ThemeMakerUploadToS" & _
                "toreForm/index.html", System.UriKind.Absolute)
        Me.SubmitBrowser.Visible = False
        '
        'UploadToStore
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(688, 405)
        Me.Controls.Add(Me.Done)
        Me.Controls.Add(Me.SubmitBrowser)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Submit)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Description)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Author)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Version)
        Me.Controls.Add(Me.ThemeName)
        Me.Controls.Add(Me.Email)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.YourName)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Font = New System.Drawing.Font("HelveticaNeueLT Com 45 Lt", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "UploadToStore"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Upload To Store"
        Me.Done.ResumeLayout(False)
        Me.Done.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents YourName As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Email As System.Windows.Forms.TextBox
    Friend WithEvents ThemeName As System.Windows.Forms.TextBox
    Friend WithEvents Version As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Author As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Description As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Submit As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Done As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents SubmitBrowser As System.Windows.Forms.WebBrowser
End Class

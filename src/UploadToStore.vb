''' <summary>
''' Fills a web form shown in the embedded SubmitBrowser with the text box values and clicks its
''' submit element, but only while Main's noConnect indicator is hidden. Load and Submit make the
''' same check; when the indicator shows, they show a message, reopen Main and close this form.
''' Button1 and Button2 simply return to Main.
''' </summary>
Public Class UploadToStore

    Private Sub Submit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Submit.Click
        If Main.noConnect.Visible = True Then
            MsgBox("Can't connect to our servers. Please check your connection and try again.", MsgBoxStyle.Information)
            Main.Show()
            Me.Close()
        ElseIf Main.noConnect.Visible = False Then
            ' Precondition: SubmitBrowser must already hold a loaded page with these element IDs.
            SubmitBrowser.Document.GetElementById("widgetu70_input").SetAttribute("value", YourName.Text)
            SubmitBrowser.Document.GetElementById("widgetu85_input").SetAttribute("value", Email.Text)
            SubmitBrowser.Document.GetElementById("widgetu107_input").SetAttribute("value", Version.Text)
            SubmitBrowser.Document.GetElementById("widgetu117_input").SetAttribute("value", ThemeName.Text)
            SubmitBrowser.Document.GetElementById("widgetu123_input").SetAttribute("value", Description.Text)
            SubmitBrowser.Document.GetElementById("widgetu80_input").SetAttribute("value", Author.Text)
            ' The click comes after every field is set, so the page submits the filled values.
            SubmitBrowser.Document.GetElementById("u133-17").InvokeMember("click")
            ' Timer1 runs for one interval only, because its Tick handler disables it again.
            Timer1.Enabled = True
            Done.Show()

        End If
        
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Main.Show()
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Main.Show()
        Me.Close()
    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Main.Show()
        Me.Close()
    End Sub

    Private Sub UploadToStore_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This repeats the Submit check so the form closes before any input is typed.
        If Main.noConnect.Visible = True Then
            MsgBox("Can't connect to our servers. Please check your connection and try again.", MsgBoxStyle.Information)
            Main.Show()
            Me.Close()
        Else

        End If
    End Sub
End Class

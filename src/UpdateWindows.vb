' Checks on load whether the update server's version text matches the running version, saving the
' fetched text to settings. A match or any failure tells the user, shows Main and closes this
' form; a mismatch keeps it open with both versions shown, where Label1 leads to Download_Update
' and Label4 back to Main.
Imports System.IO
Imports System.Net

Public Class UpdateWindows

	Sub CheckForUpdates()
		Try
			Dim textRequest As HttpWebRequest = HttpWebRequest.Create(My.Settings.UpdateServer & "/Version.txt?dl=1")
			Dim textResponse As HttpWebResponse = textRequest.GetResponse
			Dim textReader As StreamReader = New StreamReader(textResponse.GetResponseStream())
			Dim text As String = textReader.ReadToEnd
			textReader.Close()
			Dim runningVersion As String = Application.ProductVersion
			' Saved before the comparison, so it is kept whether or not the versions match.
			My.Settings.newVersion = text
			' Only the running version itself, less surrounding whitespace, counts as current.
			If text.Trim() = runningVersion Then
				MsgBox("You are up-to-date!")
				Main.Show()
				Close()
			Else
				InfoLabel.Text = "Woah there. Looks like you're running (V" + runningVersion + "). The newest version is (V" + text + ")."
			End If
		Catch ex As Exception
			MsgBox("Please check your connection and try again.")
			Main.Show()
			Close()
		End Try
	End Sub

	Private Sub UpdateWindows_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
		Call CheckForUpdates()
	End Sub

	Private Sub Button2_Click(sender As System.Object, e As System.EventArgs)
		Main.Show()
		Close()
	End Sub

	Private Sub UpdateSymbol_Click(sender As System.Object, e As System.EventArgs) Handles UpdateSymbol.Click

	End Sub

	Private Sub Label1_Click(sender As System.Object, e As System.EventArgs) Handles Label1.Click
		Download_Update.Show()
		Close()
	End Sub

	Private Sub Label4_Click(sender As System.Object, e As System.EventArgs) Handles Label4.Click
		Main.Show()
		Close()
	End Sub

End Class

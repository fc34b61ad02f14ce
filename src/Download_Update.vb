Imports System.IO
Imports System.Net

Public Class Download_Update

	Private Sub Download_Update_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
		' Reads the download link as text from the update server; an error response makes
		' GetResponse throw, which leaves Load before Close is reached.
		Dim linkRequest As HttpWebRequest = HttpWebRequest.Create(My.Settings.UpdateServer & "/DLLink.txt?dl=1")
		Dim linkResponse As HttpWebResponse = linkRequest.GetResponse
		Dim linkReader As StreamReader = New StreamReader(linkResponse.GetResponseStream())
		Dim linkText As String = linkReader.ReadToEnd
		linkReader.Close()
		Dim link As Uri = Nothing
		' Only an absolute http or https link is opened; an ftp link or unparsable text is
		' skipped, and the form still closes.
		If Uri.TryCreate(linkText.Trim(), UriKind.Absolute, link) AndAlso (link.Scheme = Uri.UriSchemeHttp OrElse link.Scheme = Uri.UriSchemeHttps) Then
			System.Diagnostics.Process.Start(link.AbsoluteUri)
		End If
		Close()
	End Sub

End Class

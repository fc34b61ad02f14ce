Imports System.IO
Imports System.Net

Public Class Download_Update

	Private Sub Download_Update_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
		Dim clank As HttpWebRequest = HttpWebRequest.Create(My.Settings.UpdateServer & "/DLLink.txt?dl=1")
		Dim scank As HttpWebResponse = clank.GetResponse
		Dim stank As StreamReader = New StreamReader(scank.GetResponseStream())
		Dim tank As String = stank.ReadToEnd
		stank.Close()
		Dim link As Uri = Nothing
		If Uri.TryCreate(tank.Trim(), UriKind.Absolute, link) AndAlso (link.Scheme = Uri.UriSchemeHttp OrElse link.Scheme = Uri.UriSchemeHttps) Then
			System.Diagnostics.Process.Start(link.AbsoluteUri)
		End If
		Close()
	End Sub

End Class

''' <summary>
''' Shows the transfer place stored in the settings when the window loads.
''' </summary>
Public Class Test_Theme

    Private Sub Test_Theme_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Label1.Text = My.Settings.ThemeTransferPlace
    End Sub
End Class

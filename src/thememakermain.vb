Public Class thememakermain

    ''' <summary>
    ''' Dims this window behind the build progress screen.
    ''' </summary>
    Private Sub Build_Click(sender As Object, e As EventArgs) Handles Build.Click
        loadingscreen.GlobalVariables.isDimEnabled = True
        loadingscreen.Show()
    End Sub
End Class

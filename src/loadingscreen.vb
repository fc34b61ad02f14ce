''' <summary>
''' Dims the thememakermain window with a shared, borderless, 45%-opaque black overlay form when
''' this screen loads, and removes the dim when either clickable label closes it. Dimming and
''' undimming only run while the shared isDimEnabled flag is True; otherwise both return at once.
''' The same overlay form is reused across calls, shown on load and hidden on undim. A timer tick
''' swaps the header and compiling labels for Done, and one label also stores WinterBoard as the
''' transfer target and opens Test_Theme.
''' </summary>
Public Class loadingscreen
    Public Class GlobalVariables
        Public Shared Property overlay As Form = New Form
        Public Shared Property isDimEnabled As Boolean = False

    End Class
    Public Sub dimThemeMakerScreen()
        If GlobalVariables.isDimEnabled = False Then
            Exit Sub
        ElseIf GlobalVariables.isDimEnabled = True Then
            ' Half the frame width, e.g. outer 816 minus client 800 gives 8; it trims the overlay
            ' height and offsets it to the right.
            Dim borderWidth As Double = (thememakermain.Width - thememakermain.ClientSize.Width) / 2
            thememakermain.FormBorderStyle = Windows.Forms.FormBorderStyle.Fixed3D
            GlobalVariables.overlay.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            GlobalVariables.overlay.Size = thememakermain.Size
            GlobalVariables.overlay.Width = thememakermain.ClientSize.Width
            GlobalVariables.overlay.Height = CInt(GlobalVariables.overlay.Height - borderWidth)
            GlobalVariables.overlay.ShowInTaskbar = False
            GlobalVariables.overlay.BackColor = Color.Black
            GlobalVariables.overlay.Opacity = 0.45


            ' Location is set after Show so the default start position applied on first show
            ' cannot override it.
            GlobalVariables.overlay.Show()
            GlobalVariables.overlay.Location = thememakermain.Location
            ' With X 100 and borderWidth 8, the overlay moves to X 110; Y is left unchanged.
            GlobalVariables.overlay.Location = New Point(CInt(GlobalVariables.overlay.Location.X + borderWidth + 2), GlobalVariables.overlay.Location.Y)
            thememakermain.ShowInTaskbar = False
            GlobalVariables.overlay.BringToFront()
        End If

    End Sub
    Public Sub unDimThemeMaker()
        If GlobalVariables.isDimEnabled = False Then
            Exit Sub
        ElseIf GlobalVariables.isDimEnabled = True Then
            thememakermain.Refresh()
            GlobalVariables.overlay.Hide()

            thememakermain.ShowInTaskbar = True
            thememakermain.BringToFront()
            thememakermain.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
            Refresh()
        End If

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        HEADER.Hide()
        Compiling.Hide()
        Done.Visible = True
    End Sub

    Private Sub loadingscreen_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        dimThemeMakerScreen()
        ' Set after dimming so this screen stays above the overlay.
        Me.TopMost = True

    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        ' Undims before closing so the overlay is hidden and the main form is sizable again.
        unDimThemeMaker()
        Me.TopMost = False
        Me.Close()
    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        unDimThemeMaker()
        My.Settings.ThemeTransferPlace = "WinterBoard"
        Test_Theme.Show()
        Me.Close()
    End Sub

    Private Sub Done_Paint(sender As Object, e As PaintEventArgs) Handles Done.Paint

    End Sub
End Class

''' <summary>
''' Checks the program's windows end to end, with each test running its steps through Ui.Run on an
''' STA thread of its own that disposes whatever is left open. The tests drive forms with
''' PerformClick, or with Ui.Click for labels. Ui.Answer closes message boxes and captures their
''' text, Ui.Pump lets time pass while events run, and Ui.Serve points the update server at a local
''' listener. Together they cover startup through the splash screen to Main, Main's buttons, the
''' ways out of UploadToStore back to Main, and the build overlay on the theme maker leading on to
''' Test_Theme.
''' </summary>
Public Class JobTests

    <Fact>
    Sub StartShowsBootLogoThenMainAndEndsWhenMainCloses()
        Ui.Run(
            Sub()
                Dim splash As Form = Nothing
                Dim mainShown As Boolean = False
                ' The handlers are attached before Run so that they see the splash screen and
                ' Main's first Shown event.
                AddHandler My.Application.Startup,
                    Sub()
                        splash = My.Application.SplashScreen
                        AddHandler My.Forms.Main.Shown,
                            Sub()
                                mainShown = True
                                ' Closing is posted with BeginInvoke rather than done inside
                                ' Shown, so it runs only after Main has finished showing.
                                My.Forms.Main.BeginInvoke(New Action(AddressOf My.Forms.Main.Close))
                            End Sub
                    End Sub
                ' Run returns once Main has closed.
                My.Application.Run(New String() {})
                Assert.IsType(Of BootLogo)(splash)
                Assert.True(mainShown)
            End Sub)
    End Sub

    <Fact>
    Sub MainOpensEachWindowAndStaysOpen()
        Ui.Run(
            Sub()
                Dim main = My.Forms.Main
                main.Show()
                ' noConnect must mirror the network state at load, whatever network the machine
                ' running the test has.
                Assert.Equal(Not My.Computer.Network.IsAvailable, main.noConnect.Visible)
                ' Button1 opens UpdateWindows, which fetches Version.txt; serving 9.9.9 keeps it
                ' open.
                Using Ui.Serve("Version.txt", "9.9.9")
                    main.Button1.PerformClick()
                End Using
                main.Button2.PerformClick()
                main.Button3.PerformClick()
                main.Button4.PerformClick()
                main.Button5.PerformClick()
                ' Main stays visible after every click, since each button only shows another
                ' window.
                Assert.True(main.Visible)
                Assert.True(My.Forms.UpdateWindows.Visible)
                Assert.True(My.Forms.UploadToStore.Visible)
                Assert.True(My.Forms.thememakermain.Visible)
                Assert.Equal("Type Of Theme", My.Forms.WBThemeSelect.Text)
                Assert.True(My.Forms.WBThemeSelect.Visible)
                Assert.True(My.Forms.In_The_Makeing.Visible)
            End Sub)
    End Sub

    <Fact>
    Sub UploadToStoreGoesBackToMainWithoutAConnection()
        Const NoServer = "Can't connect to our servers. Please check your connection and try again."
        Ui.Run(
            Sub()
                My.Forms.Main.Show()
                Dim upload = My.Forms.UploadToStore
                upload.Show()
                ' With noConnect visible, Submit shows the no-server message and disposes the
                ' form.
                My.Forms.Main.noConnect.Visible = True
                Assert.Equal({NoServer}, Ui.Answer(Sub() upload.Submit.PerformClick()))
                Assert.True(upload.IsDisposed)

                ' My.Forms builds a new UploadToStore after the dispose, and that form also
                ' refuses to stay open while noConnect is shown.
                Assert.Equal({NoServer}, Ui.Answer(Sub() My.Forms.UploadToStore.Show()))
                Assert.False(My.Forms.UploadToStore.Visible)
                Assert.True(My.Forms.Main.Visible)
            End Sub)
    End Sub

    <Fact>
    Sub UploadToStoreBackAndDoneReturnToMain()
        Ui.Run(
            Sub()
                My.Forms.Main.Show()
                ' Button1 and Button2 are both checked as exits, each on a fresh form, since the
                ' previous form is disposed.
                For Each pick As Func(Of UploadToStore, Button) In {Function(u As UploadToStore) u.Button1, Function(u As UploadToStore) u.Button2}
                    Dim upload = My.Forms.UploadToStore
                    upload.Show()
                    upload.Done.Show()
                    pick(upload).PerformClick()
                    Assert.True(upload.IsDisposed)
                    Assert.True(My.Forms.Main.Visible)
                Next
            End Sub)
    End Sub

    <Fact>
    Sub BuildDimsThemeMakerUntilDoneOrTest()
        Ui.Run(
            Sub()
                Dim maker = My.Forms.thememakermain
                maker.Show()
                maker.Build.PerformClick()
                ' The dimming overlay is a shared field on loadingscreen.GlobalVariables and is
                ' sized to the maker's client width.
                Dim overlay = loadingscreen.GlobalVariables.overlay
                Assert.True(overlay.Visible)
                Assert.Equal(maker.ClientSize.Width, overlay.Width)
                Assert.True(My.Forms.loadingscreen.TopMost)
                ' Clicking Label1 on the loading screen removes the dim and leaves the maker
                ' resizable again.
                Ui.Click(My.Forms.loadingscreen.Label1)
                Assert.False(overlay.Visible)
                Assert.Equal(FormBorderStyle.Sizable, maker.FormBorderStyle)

                maker.Build.PerformClick()
                Dim screen = My.Forms.loadingscreen
                Assert.True(overlay.Visible)
                Assert.False(screen.Done.Visible)
                ' Waits ten and a half seconds so the loading screen can reveal Done.
                Ui.Pump(10500)
                Assert.True(screen.Done.Visible)
                ' Label4 ends the build: it clears the dim, disposes the screen, records
                ' WinterBoard as the transfer place and opens Test_Theme.
                Ui.Click(screen.Label4)
                Assert.False(overlay.Visible)
                Assert.True(screen.IsDisposed)
                Assert.Equal("WinterBoard", My.Settings.ThemeTransferPlace)
                Assert.Equal("WinterBoard", My.Forms.Test_Theme.Label1.Text)
                Assert.True(My.Forms.Test_Theme.Visible)
            End Sub)
    End Sub

    <Fact>
    Sub TestThemeNamesThePlaceFromTheSettings()
        Ui.Run(
            Sub()
                My.Settings.ThemeTransferPlace = "WinterBoard"
                My.Forms.Test_Theme.Show()
                Assert.Equal("WinterBoard", My.Forms.Test_Theme.Label1.Text)
            End Sub)
    End Sub
End Class

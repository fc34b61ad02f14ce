''' <summary>
''' Checks the update flow against a local server from Ui.Serve. UpdateWindows fetches Version.txt
''' and stores it in newVersion; it stays open for 9.9.9, but closes with a message for the running
''' version or when no server answers. Its Label1 opens Download_Update, which reads DLLink.txt and
''' launches only http or https links.
''' </summary>
Public Class UpdateTests

    <Fact>
    Sub UpdateCheckOffersANewerVersionOnly()
        Ui.Run(
            Sub()
                My.Forms.Main.Show()
                Dim updates = My.Forms.UpdateWindows
                ' ToString(3) gives major.minor.build, for example 1.2.3, the form that is
                ' compared with the served text.
                Dim version = GetType(Main).Assembly.GetName().Version.ToString(3)
                Using Ui.Serve("Version.txt", "9.9.9")
                    Assert.Empty(Ui.Answer(Sub() updates.Show()))
                End Using
                Assert.True(updates.Visible)
                Assert.Equal("9.9.9", My.Settings.newVersion)
                Assert.Contains("(V" & version & ")", updates.InfoLabel.Text)
                Assert.Contains("(V9.9.9)", updates.InfoLabel.Text)
                Ui.Click(updates.Label4)
                Assert.False(updates.Visible)

                ' The served trailing line feed is still judged up to date, while newVersion keeps
                ' it as received.
                Using Ui.Serve("Version.txt", version & vbLf)
                    Assert.Equal({"You are up-to-date!"}, Ui.Answer(Sub() My.Forms.UpdateWindows.Show()))
                End Using
                Assert.Equal(version & vbLf, My.Settings.newVersion)
                Assert.False(My.Forms.UpdateWindows.Visible)

                ' Starting and then stopping a server leaves UpdateServer pointing at a port with
                ' nothing behind it, so the fetch fails.
                Ui.Serve("Version.txt", "9.9.9").Stop()
                Assert.Equal({"Please check your connection and try again."}, Ui.Answer(Sub() My.Forms.UpdateWindows.Show()))
                Assert.False(My.Forms.UpdateWindows.Visible)
                Assert.True(My.Forms.Main.Visible)
            End Sub)
    End Sub

    <Fact>
    Sub YesOpensOnlyAWebAddressFromTheServer()
        Ui.Run(
            Sub()
                Using Ui.Serve("Version.txt", "9.9.9")
                    My.Forms.UpdateWindows.Show()
                End Using
                Using Ui.Serve("DLLink.txt", "http://127.0.0.1/ThemeMaker.zip" & vbLf)
                    ' This Mono's Process.Start can't open a web address: its failure shows the call.
                    Dim failures As New List(Of Exception)
                    ' The Win32Exception from the click arrives through
                    ' Application.ThreadException rather than from the call, so it is collected
                    ' here.
                    Dim record As Threading.ThreadExceptionEventHandler = Sub(sender, e) failures.Add(e.Exception)
                    AddHandler Application.ThreadException, record
                    Ui.Click(My.Forms.UpdateWindows.Label1)
                    RemoveHandler Application.ThreadException, record
                    Assert.IsType(Of ComponentModel.Win32Exception)(Assert.Single(failures))
                    ' Download_Update stays visible because the exception skipped its Close.
                    Assert.True(My.Forms.Download_Update.Visible)
                End Using
                ' Setting the My.Forms entry to Nothing makes the next access build a new
                ' Download_Update.
                My.Forms.Download_Update = Nothing
                Using Ui.Serve("DLLink.txt", "ftp://127.0.0.1/ThemeMaker.zip")
                    My.Forms.Download_Update.Show()
                End Using
                ' The ftp link is not opened, so Load reaches Close and the form is gone.
                Assert.False(My.Forms.Download_Update.Visible)
            End Sub)
    End Sub
End Class

Imports html_tag_editor

<Collection("Ui")>
Public Class HelpTests

    <Fact>
    Public Sub OpensHelpContentsInTheHelpViewer()
        ' The script appends its working directory and first argument as one line of viewer.log,
        ' so the log shows which file each help command handed to the viewer.
        Dim viewer = MakeFile("viewer.sh", "#!/bin/sh" & vbLf & "echo ""$PWD/$1"" >> viewer.log" & vbLf)
        Process.Start("chmod", "+x " & viewer).WaitForExit()
        Dim seen = Path.Combine(RunFolder, "viewer.log")
        ' The previous value is kept so that Finally can restore it for later tests.
        Dim before = Environment.GetEnvironmentVariable("MONO_HELP_VIEWER")
        Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", viewer)
        Try
            Run(Sub()
                    Main.内容CToolStripMenuItem1.PerformClick()
                    Main.ヘルプLToolStripButton.PerformClick()
                End Sub)
            ' The viewer runs as a separate process, so the test waits until both clicks have each
            ' logged a line.
            WaitFor(Function() File.Exists(seen) AndAlso File.ReadAllLines(seen).Length >= 2)
        Finally
            Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", before)
        End Try
        Dim help = Path.Combine(RunFolder, "help.chm")
        ' Both lines equal RunFolder/help.chm, which holds only when the viewer starts in
        ' RunFolder and is given the name help.chm.
        Assert.Equal(New String() {help, help}, File.ReadAllLines(seen))
        Assert.True(File.Exists(Path.Combine(Path.GetDirectoryName(GetType(main).Assembly.Location), "help.chm")))
    End Sub

    <Fact>
    Public Sub ShowsVersionAndUserChangesTheUserAndShowsSystemInformation()
        Dim settings = html_tag_editor.My.MySettings.Default
        Try
            Run(Sub()
                    settings.使用者 = "最初の人"
                    ' Answers for the nested User_Change and Computer_Information dialogs are
                    ' registered inside the ver_Info callback, before the buttons that open them.
                    Expect(Of ver_Info)(
                        Sub(f)
                            Assert.Equal("HTMLTAG EDITOR", f.seihinmei.Text)
                            Assert.Equal("バージョン " & html_tag_editor.My.MyProject.Application.Info.Version.ToString(), f.version.Text)
                            Assert.Equal("最初の人", f.shiyosha.Text)
                            Expect(Of User_Change)(Sub(u)
                                                       Assert.Equal("最初の人", u.User_Name.Text)
                                                       u.User_Name.Text = "次の人"
                                                       u.ok.PerformClick()
                                                   End Sub)
                            f.henko.PerformClick()
                            Assert.Equal("次の人", f.shiyosha.Text)
                            Expect(Of Computer_Information)(Sub(c)
                                                                Assert.Contains("コンピューターの名前： " & Environment.MachineName, c.info_1.Text)
                                                                Assert.Contains(Environment.UserName, c.info_2.Text)
                                                                c.tojiru.PerformClick()
                                                            End Sub)
                            f.systemjoho.PerformClick()
                            f.tojiru.PerformClick()
                        End Sub)
                    Main.バージョン情報AToolStripMenuItem1.PerformClick()
                    ' Reload discards the in-memory values and reads the stored ones, so the
                    ' assert shows the new name was saved, not just held in memory.
                    settings.Reload()
                    Assert.Equal("次の人", settings.使用者)
                End Sub)
        Finally
            ' Reset puts the user setting back to its default, so other tests do not see the
            ' changed name.
            settings.Reset()
        End Try
    End Sub
End Class

Public Class MainWindowTests
    Inherits BlottoTest

    <Fact>
    Public Sub LoadShowsTheStatisticsOfTheDraws()
        Dim main = StartMain(FourDraws)

        Assert.Equal("Number Of Draws In Statistics:  4", main.lblaantal.Text)
        Assert.Equal(6, main.lvLotto.Items.Count)
        Assert.Equal({"1", "1 - 10", "2", "2", "3.75", "4.33", "3.63", "0 - 7"},
                     main.lvLotto.Items(0).SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text))
        ' Every value at ball 6 is seen once: the mode is the lowest.
        Assert.Equal({"6", "6 - 45", "6", "25"},
                     main.lvLotto.Items(5).SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text).Take(4))

        Dim points = main.grfall.Series("Frequency").Points
        Assert.Equal(45, points.Count)
        Dim balls = {points(0), points(1), points(2), points(7)}
        Assert.Equal({1.0, 3.0, 2.0, 0.0}, balls.Select(Function(p) p.YValues(0)))
        ' Drawn 3 times (the most) is Hot, 2 times Fast, once Slow, never Dead.
        Assert.Equal({Color.Blue, Color.Red, Color.Green, Color.Black}, balls.Select(Function(p) p.Color))
    End Sub

    <Fact>
    Public Sub BallsDrawnEquallyOftenAreAllHot()
        ' Fifteen draws that hold every ball twice: the class width is 0.
        Dim balls = Enumerable.Range(0, 90).Select(Function(i) i Mod 45 + 1).ToArray
        Dim main = StartMain(Enumerable.Range(0, 15).Select(Function(d) String.Join(",", balls.Skip(d * 6).Take(6))).ToArray)

        Assert.All(main.grfall.Series("Frequency").Points, Sub(p) Assert.Equal(Color.Red, p.Color))
    End Sub

    <Fact>
    Public Sub AboutShowsTheTitleAndOkClosesIt()
        StartMain(FourDraws).AboutItem.PerformClick()
        Dim about = Forms.frmAbout

        Assert.True(about.Visible)
        Assert.Equal(ns_Blotto.My.MyProject.Application.Info.Title, about.lblTitle.Text)
        Assert.StartsWith("Version ", about.lblVersion.Text)
        about.btnOK.PerformClick()
        Assert.True(about.IsDisposed)
    End Sub

    <Fact>
    Public Sub OnlineHelpHandsTheHelpPageToTheBrowserAndTheProgramKeepsRunning()
        ' BROWSER is the script that xdg-open hands a URL to: this one writes it to a file.
        Dim folder = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "blotto-browser")).FullName
        Dim script = IO.Path.Combine(folder, "browser")
        Dim opened = IO.Path.Combine(folder, "opened")
        IO.File.Delete(opened)
        IO.File.WriteAllText(script, "#!/bin/sh" & vbLf & "echo ""$1"" > """ & opened & ".part"" && mv """ & opened & ".part"" """ & opened & """" & vbLf)
        Diagnostics.Process.Start("chmod", "+x " & script).WaitForExit()
        Environment.SetEnvironmentVariable("BROWSER", script)

        Dim main = StartMain(FourDraws)
        main.mnu_online_help.PerformClick()
        Dim waited = Diagnostics.Stopwatch.StartNew
        Do Until IO.File.Exists(opened) OrElse waited.Elapsed.TotalSeconds > 10
            Threading.Thread.Sleep(50)
        Loop

        Assert.Equal("http://www.lottohelp.example/Blotto/blotto.html", IO.File.ReadAllText(opened).Trim)
        Assert.True(main.Visible)
    End Sub

    <Fact>
    Public Sub ExitClosesTheMainWindow()
        Dim main = StartMain(FourDraws)
        main.ExitItem.PerformClick()

        Assert.False(main.Visible)
        ' Application.Exit leaves a quit message for the next message loop: the program's own loop
        ' would end on it, so take it here, before a later test's message box does.
        Application.DoEvents()
    End Sub
End Class

''' <summary>
''' Drives the draw window end to end on sixty fixed past draws: each test may set the strategy in
''' Settings, then RunDraw clicks Draw and steers the running search from timer ticks until it
''' stops, and the test checks what FrmDraw shows. The search runs inside the Draw click, so clicks
''' on Pause, Stop or Exit can only come from a tick while the search runs. Answer is called before
''' each action that shows a message box, and Answered is checked for the count shown.
''' </summary>
Public Class DrawTests
    Inherits BlottoTest

    ''' <summary>Sixty past draws of the test's own.</summary>
    Private Shared ReadOnly History As Integer()() = MakeHistory()

    Private Shared Function MakeHistory() As Integer()()
        ' The fixed seed gives the same draws on every run, each six distinct balls from 1 to 45
        ' in shuffled order.
        Dim random As New Random(7)
        Return Enumerable.Range(0, 60).Select(Function(d) Enumerable.Range(1, 45).OrderBy(Function(b) random.Next).Take(6).ToArray).ToArray
    End Function

    ''' <summary>Clicks Draw on the main window, and does the step each time the timer ticks while
    ''' the search runs; it returns when the search has stopped, after 20 seconds at the most.</summary>
    Private Shared Sub RunDraw(ByVal eachTick As Action)
        ' A Windows Forms timer ticks on the UI thread, so during the search its ticks come only
        ' from the search's Application.DoEvents calls: every 500 tries, or in the pause loop.
        Dim timer As New Timer With {.Interval = 20}
        Dim started = Date.Now
        AddHandler timer.Tick, Sub()
                                   ' Past 20 seconds the flag is set directly, so the search ends
                                   ' even when eachTick never clicks Stop.
                                   If Date.Now.Subtract(started).TotalSeconds > 20 Then CancelWasPressed = True Else eachTick()
                               End Sub
        timer.Start()
        StartMain(History.Select(Function(d) String.Join(",", d)).ToArray).btndraw.PerformClick()
        timer.Dispose()
    End Sub

    <Fact>
    Public Sub RowsKeepTheStrategyAndCheckSetCountsTheirHits()
        ' Each filter's maxima add up to the six rows, as Valide asks; an array is indexed by the
        ' row's count, so {0,0,2,2,2,0,0} lets through two rows each with 2, 3 or 4 even balls.
        Settings.Rows2Draw = 6
        Settings.UseueFilter = True
        Settings.MaxUe06 = 0 : Settings.MaxUe15 = 0 : Settings.MaxUe24 = 2 : Settings.MaxUe33 = 2 : Settings.MaxUe42 = 2 : Settings.MaxUe51 = 0 : Settings.MaxUe60 = 0
        Settings.UselhFilter = True
        Settings.MaxLh06 = 0 : Settings.MaxLh15 = 1 : Settings.MaxLh24 = 1 : Settings.MaxLh33 = 2 : Settings.MaxLh42 = 1 : Settings.MaxLh51 = 1 : Settings.MaxLh60 = 0
        Settings.usecolFilter = True
        Settings.ColsFree0 = 3 : Settings.ColsFree1 = 3 : Settings.ColsFree2 = 0
        Settings.UserowFilter = True
        Settings.RowsFree3 = 0 : Settings.RowsFree4 = 3 : Settings.RowsFree5 = 3 : Settings.RowsFree6 = 0
        Settings.Save()

        RunDraw(Sub() If NumberOfRuns >= 3 Then Forms.FrmDraw.cmdstop.PerformClick())

        Dim draw = Forms.FrmDraw
        ' Text8 shows the low-high maxima and Text9 the even-uneven ones; the class maxima and the
        ' band width come from settings this test leaves as they start.
        Assert.Equal("0-1-1-2-1-1-0", draw.Text8.Text)
        Assert.Equal("0-0-2-2-2-0-0", draw.Text9.Text)
        Assert.Equal("3-3-0", draw.txtcolsfree.Text)
        Assert.Equal("1-2-3-3-3", draw.Text10.Text)
        ' BestRow has Rows2Draw + 1 slots and slot 0 is skipped, leaving six rows.
        Dim rows = BestRow.Skip(1).Select(Function(r) New Integer() {r.bal1, r.bal2, r.bal3, r.bal4, r.bal5, r.bal6}).ToArray
        Assert.Equal(6, rows.Length)
        For Each row In rows
            Assert.Equal(row.OrderBy(Function(b) b), row)
            Assert.Equal(6, row.Distinct.Count)
            For i = 0 To 5
                ' Each draw is sorted before position i is taken, as VulRealGetal does, and the SD
                ' divides by the count as initmain does, so this is RijPast's band when Sdev is 2.
                Dim atPosition = History.Select(Function(d) CDbl(d.OrderBy(Function(b) b)(i))).ToArray
                Dim mean = atPosition.Average
                Dim sd = Math.Sqrt(atPosition.Average(Function(v) (v - mean) ^ 2))
                Assert.InRange(row(i), mean - 2 * sd, mean + 2 * sd)
            Next
            For c = 1 To 5
                Assert.InRange(row.Count(Function(b) FuzzyClass(b) = c), 0, {1, 2, 3, 3, 3}(c - 1))
            Next
        Next
        ' Even balls 2, 3 or 4 and low balls 1 to 5, at most as often as allowed.
        Assert.All(rows.GroupBy(Function(r) r.Count(Function(b) b Mod 2 = 0)), Sub(g) Assert.InRange(g.Count, 1, {0, 0, 2, 2, 2, 0, 0}(g.Key)))
        Assert.All(rows.GroupBy(Function(r) r.Count(Function(b) b <= 22)), Sub(g) Assert.InRange(g.Count, 1, {0, 1, 1, 2, 1, 1, 0}(g.Key)))
        ' A count whose maximum is 0 fails InRange(1, 0), so it may not occur at all: only rows
        ' with 0 or 1 free columns pass.
        Assert.All(rows.GroupBy(Function(r) 5 - r.Select(Function(b) (b - 1) Mod 5).Distinct.Count), Sub(g) Assert.InRange(g.Count, 1, {3, 3, 0, 0, 0}(g.Key)))
        Assert.All(rows.GroupBy(Function(r) 9 - r.Select(Function(b) (b - 1) \ 5).Distinct.Count), Sub(g) Assert.InRange(g.Count, 1, {0, 0, 0, 0, 3, 3, 0, 0, 0}(g.Key)))

        ' The overview of the best attempt counts the hits of its rows on every past draw.
        Dim hits = Function(k As Integer) History.Sum(Function(d) rows.Count(Function(r) r.Intersect(d).Count = k))
        ' hits(k) sums, over all draws, the rows sharing exactly k balls with that draw.
        Assert.Equal({"(After " & BestDraw.Poging & " attempts)", "2 correct: " & hits(2), "3 correct: " & hits(3), "4 correct: " & hits(4), "5 correct: " & hits(5), "6 correct: " & hits(6)},
                     draw.Text1.Lines)
    End Sub

    <Fact>
    Public Sub PauseHoldsTheSearchAndShowBestListsTheBestAttempt()
        Dim tick = 0
        Dim runsPaused, runsLater, listed As Integer
        Dim shown, expected As String
        Dim savable As Boolean
        RunDraw(Sub()
                 Dim draw = Forms.FrmDraw
                 ' The attempt that runs at Pause is still scored: CheckSet empties the list when done.
                 If tick = 1 And (NumberOfRuns = 0 Or draw.lvlotto.Items.Count > 0) Then Return
                 ' Tick 2 records the runs just after Pause; by tick 6 the count must not have
                 ' moved; the second Pause click continues.
                 tick = tick + 1
                 Select Case tick
                     Case 1
                         draw.btn_pause.PerformClick()
                     Case 2
                         runsPaused = NumberOfRuns
                     Case 6
                         runsLater = NumberOfRuns
                         draw.btn_showbest.PerformClick()
                         listed = draw.lvlotto.Items.Count
                         shown = draw.lblpoging.Text
                         expected = "Best attempt (nr " & BestDraw.Poging & " of total " & NumberOfRuns & ")"
                         savable = draw.btnsave.Enabled
                         draw.btn_pause.PerformClick()
                     Case Else
                         ' After Continue, Stop waits for one more scored attempt.
                         If tick > 6 And NumberOfRuns > runsLater Then draw.cmdstop.PerformClick()
                 End Select
             End Sub)

        Assert.Equal(runsPaused, runsLater)
        ' Ten rows rest on the starting value of Rows2Draw, which this test does not set.
        Assert.Equal(10, listed)
        Assert.StartsWith(expected, shown)
        Assert.True(savable)

        ' After Continue, the rows that Show Best listed are not scored with the next attempt: the
        ' overview holds the hits of the rows listed now.
        Dim form = Forms.FrmDraw
        form.btn_showbest.PerformClick()
        ' Subitems 1 to 6 are read as the balls; subitem 0 holds the row number.
        Dim rows = form.lvlotto.Items.Cast(Of ListViewItem).Select(Function(item) Enumerable.Range(1, 6).Select(Function(k) CInt(item.SubItems(k).Text)).ToArray).ToArray
        Dim hits = Function(k As Integer) History.Sum(Function(d) rows.Count(Function(r) r.Intersect(d).Count = k))
        Assert.Equal(Enumerable.Range(2, 5).Select(Function(k) k & " correct: " & hits(k)), form.Text1.Lines.Skip(1))
    End Sub

    <Fact>
    Public Sub ExitGoesBackToTheMainWindowAndTheNextDrawOpensWhereItWasLeft()
        RunDraw(Sub()
                 ' Exit sets CancelWasPressed, so a tick before the loop ends does not click Exit
                 ' a second time.
                 If NumberOfRuns >= 1 And Not CancelWasPressed Then
                     Forms.FrmDraw.SetBounds(70, 80, 640, 500)
                     Answer(DialogResult.OK)
                     Forms.FrmDraw.btn_exit.PerformClick()
                 End If
             End Sub)

        Assert.Equal(1, Answered)
        Assert.True(Forms.FrmMain.Visible)
        ' Closing saved the window's place, and kept the settings that still hold their defaults.
        Settings.Reload()
        Assert.Equal(70, Settings.draw_left)
        Assert.Equal("2", Settings.wp_amount2)
        Forms.FrmDraw.Show()
        Assert.Equal(New Rectangle(70, 80, 640, 500), Forms.FrmDraw.Bounds)
    End Sub

    ''' <summary>Types the name into the next Save As dialog and clicks Save.</summary>
    Private Shared Sub SaveAs(ByVal name As String)
        Dim timer As New Timer With {.Interval = 20}
        AddHandler timer.Tick, Sub()
                                   ' Finding the dialog in Application.OpenForms needs a file
                                   ' dialog that is itself a form; ToArray copies the list, as
                                   ' Save closes the dialog inside the loop.
                                   For Each dialog In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Text = "Save As").ToArray
                                       ' Stopped first so the dialog is filled only once.
                                       timer.Stop()
                                       dialog.Controls.OfType(Of ComboBox).First(Function(c) c.Text.EndsWith(".csv")).Text = name
                                       dialog.Controls.OfType(Of Button).First(Function(b) b.Text = "Save").PerformClick()
                                   Next
                               End Sub
        timer.Start()
    End Sub

    <Fact>
    Public Sub SaveBestWritesTheBestRowsAndSaysSoWhenTheFileCantBeMade()
        RunDraw(Sub() If NumberOfRuns >= 1 Then Forms.FrmDraw.cmdstop.PerformClick())
        Dim draw = Forms.FrmDraw
        draw.btn_showbest.PerformClick()

        ' No file can be made in /proc: a message says so, and the program goes on.
        SaveAs("/proc/BlottoBest.csv")
        Answer(DialogResult.OK)
        draw.btnsave.PerformClick()
        Assert.Equal(1, Answered)

        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "BlottoBest.csv")
        ' Removed first so a file left from an earlier run cannot pass the check.
        IO.File.Delete(file)
        SaveAs(file)
        Answer(DialogResult.OK)
        draw.btnsave.PerformClick()
        Assert.Equal(2, Answered)
        ' Each line after the header holds an item's texts joined by ';' with a trailing ';', in
        ' list order.
        Assert.Equal(draw.lvlotto.Items.Cast(Of ListViewItem).Select(Function(item) String.Join(";", item.SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text)) & ";"),
                     IO.File.ReadLines(file).Skip(1).Take(draw.lvlotto.Items.Count))
    End Sub

    <Fact>
    Public Sub AnAttemptNotFilledInTimeIsGivenUpAndCounted()
        ' Every row has an even count that the even-uneven filter allows no row for.
        Settings.Rows2Draw = 1
        Settings.UseueFilter = True
        Settings.MaxUe15 = 0 : Settings.MaxUe24 = 0 : Settings.MaxUe33 = 0 : Settings.MaxUe42 = 0 : Settings.MaxUe51 = 0
        Settings.Save()

        RunDraw(Sub()
                    ' ZoekBallen sets the limit to 10 as it starts, so each tick puts back 0; at
                    ' the 500th try the elapsed time exceeds 0 seconds, VulPoging gives up and one
                    ' exit is counted.
                    Forms.FrmDraw.txtmaxtijd.Text = "0"
                    If Val(Forms.FrmDraw.txtexits.Text) >= 2 Then Forms.FrmDraw.cmdstop.PerformClick()
                End Sub)

        ' No attempt was filled, so CheckSet never ran.
        Assert.Equal(0, NumberOfRuns)
        Assert.True(Val(Forms.FrmDraw.txtexits.Text) >= 2)
    End Sub
End Class

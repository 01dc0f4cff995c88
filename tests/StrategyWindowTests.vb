Imports System.Windows.Forms.DataVisualization.Charting

''' <summary>
''' Each test opens the strategy window from a new main window on the four draws, with every setting
''' starting at its default.
''' </summary>
Public Class StrategyWindowTests
    Inherits BlottoTest

    ''' <summary>Opens the strategy window with Apply Strategy, as the user does.</summary>
    Private Function OpenStrategy() As FrmStats
        ' Button1 is the main window's Apply Strategy button; the window it shows is then read
        ' back through the shared default instances, so the test holds the same form the program
        ' opened.
        StartMain(FourDraws).Button1.PerformClick()
        Return Forms.FrmStats
    End Function

    <Fact>
    Public Sub OpensWithTheSavedSettingsAndSaveAndUndoOff()
        ' The settings are saved before the window opens, so each assertion below checks that
        ' loading copies a stored value into its control.
        Settings.Rows2Draw = 8
        Settings.UseueFilter = True
        Settings.MaxUe33 = 3
        Settings.Sdev = 3
        Settings.wp_pmb = True
        Settings.wp_hit = False
        Settings.wp_amount4 = "25"
        Settings.Save()

        Dim stats = OpenStrategy()

        Assert.Equal("8", stats.listaantal.Text)
        Assert.True(stats.chkuseeu.Checked)
        Assert.Equal("3", stats.cmbeu33.Text)
        Assert.True(stats.cmbeu33.Enabled)
        Assert.False(stats.cmblh33.Enabled)
        Assert.Equal("3", stats.cmbsd.Text)
        Assert.True(stats.chk_pmb.Checked)
        Assert.False(stats.chk_hit.Checked)
        Assert.Equal("25", stats.TextBox3.Text)
        ' Loading saved values is not a change, so Save and Undo stay off until the user edits
        ' something.
        Assert.False(stats.btnSave.Enabled)
        Assert.False(stats.btnUndo.Enabled)
    End Sub

    <Fact>
    Public Sub ChartsShowThePastDraws()
        Dim stats = OpenStrategy()
        ' Rounding to two places lets percentages such as 54.17 compare exactly.
        Dim heights = Function(chart As Chart) chart.Series("Series1").Points.Select(Function(p) Math.Round(p.YValues(0), 2))
        Dim xs = Function(chart As Chart) chart.Series("Series1").Points.Select(Function(p) p.XValue)

        ' Draws with 3, 3, 5 and 5 even balls; 6, 6, 2 and 3 low ones.
        Assert.Equal({0.0, 0, 0, 2, 0, 2, 0}, heights(stats.grfeu))
        ' The point index is the low-ball count: draws with 2 and 3 low balls give one each at 2
        ' and 3, and the two 6s give two at 6.
        Assert.Equal({0.0, 0, 1, 1, 0, 0, 2}, heights(stats.grflh))
        ' 0, 0, 3 and 3 free columns; 7, 7, 4 and 4 free rows.
        Assert.Equal({0.0, 1, 2, 3, 4}, xs(stats.grcolsfree))
        ' Columns start at x 0, so the two draws with 0 free columns sit at index 0 and the two
        ' with 3 at index 3.
        Assert.Equal({2.0, 0, 0, 2, 0}, heights(stats.grcolsfree))
        ' Rows start at x 3, so 4 free rows fall at index 1 and 7 at index 4.
        Assert.Equal({3.0, 4, 5, 6, 7, 8}, xs(stats.grrowsfree))
        Assert.Equal({0.0, 2, 0, 0, 2, 0}, heights(stats.grrowsfree))
        ' Of the 24 balls drawn, 13 are Slow (drawn once), 8 Fast (twice) and 3 Hot (ball 2).
        Assert.Equal({0.0, 54.17, 0, 33.33, 12.5}, heights(stats.grffuzzy))
        ' The heights are shares of the 24 balls: 13/24 = 54.17, 8/24 = 33.33 and 3/24 = 12.5,
        ' with none Dead.
        Assert.Equal({Color.Black, Color.Blue, Color.Yellow, Color.Green, Color.Red},
                     stats.grffuzzy.Series("Series1").Points.Select(Function(p) p.Color))
    End Sub

    <Fact>
    Public Sub AvailableFollowsThePicksAndTheRowCount()
        Dim stats = OpenStrategy()

        stats.chkuseeu.Checked = True
        ' At the default pick of 4, nothing is spare; dropping to index 2, which holds "2", frees
        ' 2 rows.
        Assert.Equal("Available for (re)distribution: 0", stats.lblavailableeu.Text)
        stats.cmbeu33.SelectedIndex = 2
        Assert.Equal("Available for (re)distribution: 2", stats.lblavailableeu.Text)
        Assert.True(stats.btnSave.Enabled)

        ' More rows than the default 10 add to what is available for the even/odd filter and the
        ' column filter alike.
        stats.listaantal.SelectedIndex = 11
        Assert.Equal("Available for (re)distribution: 12", stats.lblavailableeu.Text)
        Assert.Equal("Available for (re)distribution: 12", stats.lblavailablecols.Text)
        Assert.Equal("3", stats.cmbavg.Text)
    End Sub

    <Fact>
    Public Sub LeavingATabWhoseRowsAreNotDistributedGoesBack()
        Dim stats = OpenStrategy()
        stats.chkuseeu.Checked = True
        stats.cmbeu33.SelectedIndex = 2

        ' The answer is armed first because the message box blocks in its own modal loop, where
        ' the timer's tick clicks OK.
        Answer(DialogResult.OK)
        stats.FTab.SelectedIndex = 1
        Assert.Equal(0, stats.FTab.SelectedIndex)
        Assert.Equal(1, Answered)

        ' Taking up the spare rows here lets the tab change go through.
        stats.cmbeu24.SelectedIndex = 4
        stats.FTab.SelectedIndex = 1
        Assert.Equal(1, stats.FTab.SelectedIndex)

        ' The low-high filter is off, so its picks are not checked.
        stats.cmblh33.SelectedIndex = 0
        stats.FTab.SelectedIndex = 2
        Assert.Equal(2, stats.FTab.SelectedIndex)

        ' Columns are distributed, rows are not.
        stats.chkusecolfilter.Checked = True
        stats.chkuserowfilter.Checked = True
        stats.cmbfreerows4.SelectedIndex = 0
        ' The row filter leaves rows undistributed, so a second message box is expected.
        Answer(DialogResult.OK)
        stats.FTab.SelectedIndex = 3
        Assert.Equal(2, stats.FTab.SelectedIndex)
        Assert.Equal(2, Answered)
    End Sub

    <Fact>
    Public Sub SaveStoresTheSettingsForTheNextStart()
        Dim stats = OpenStrategy()
        stats.chkuselh.Checked = True
        stats.cmblh33.SelectedIndex = 2
        stats.cmblh24.SelectedIndex = 4
        stats.btnSave.PerformClick()

        Dim main = Forms.FrmMain
        ' Clearing both default instances makes OpenStrategy build new forms, as on a fresh start.
        Forms.FrmStats = Nothing
        Forms.FrmMain = Nothing
        ' The window still shows the filter checked after this in-memory change.
        Settings.UselhFilter = False
        stats = OpenStrategy()

        Assert.NotSame(main, Forms.FrmMain)
        Assert.True(stats.chkuselh.Checked)
        Assert.Equal("2", stats.cmblh33.Text)
        Assert.Equal("4", stats.cmblh24.Text)
        Assert.Equal("10", stats.listaantal.Text)
    End Sub

    <Fact>
    Public Sub UndoBringsBackTheSavedSettings()
        Dim stats = OpenStrategy()
        stats.cmbeu33.SelectedIndex = 0
        Assert.True(stats.btnUndo.Enabled)

        ' Undo asks first; OK puts back the saved pick of 4 and clears the shared ChangesMade
        ' flag.
        Answer(DialogResult.OK)
        stats.btnUndo.PerformClick()

        Assert.Equal("4", stats.cmbeu33.Text)
        Assert.False(FrmStats.ChangesMade)
        Assert.Equal(1, Answered)
    End Sub

    <Fact>
    Public Sub CloseAsksToSaveTheChanges()
        Dim stats = OpenStrategy()
        stats.cmbeu33.SelectedIndex = 1

        ' Cancel keeps the window open; No closes it unsaved; Yes saves before closing.
        Answer(DialogResult.Cancel)
        stats.BtnClose.PerformClick()
        Assert.False(stats.IsDisposed)

        Answer(DialogResult.No)
        stats.BtnClose.PerformClick()
        Assert.True(stats.IsDisposed)
        ' Reload rereads the stored values, so the assertion sees what Close wrote.
        Settings.Reload()
        Assert.Equal(4, Settings.MaxUe33)

        Forms.FrmMain.Button1.PerformClick()
        stats = Forms.FrmStats
        stats.cmbeu33.SelectedIndex = 1
        Answer(DialogResult.Yes)
        stats.BtnClose.PerformClick()
        Assert.True(stats.IsDisposed)
        Settings.Reload()
        Assert.Equal(1, Settings.MaxUe33)
        Assert.Equal(3, Answered)
    End Sub

    <Fact>
    Public Sub RestoreDefaultPutsBackTheBestSettings()
        Settings.wp_pmb = True
        Settings.wp_hit = False
        Settings.wp_hit3 = False
        Settings.wp_amount4 = "25"
        Settings.Save()
        Dim stats = OpenStrategy()
        stats.FTab.SelectedTab = stats.Tab7

        Answer(DialogResult.OK)
        ' After OK, the defaults differ from the saved values, so Save becomes available.
        stats.btn_default.PerformClick()

        Assert.False(stats.chk_pmb.Checked)
        Assert.True(stats.chk_hit.Checked)
        Assert.True(stats.chk_hit3.Checked)
        Assert.True(stats.chk_hit3.Enabled)
        Assert.Equal("20", stats.TextBox3.Text)
        Assert.False(stats.TextBox3.Enabled)
        Assert.True(stats.btnSave.Enabled)
    End Sub
End Class

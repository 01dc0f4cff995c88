''' <summary>
''' Main window of the program: on load it reloads the saved settings, runs a fixed chain of
''' preparation routines and colours each point of the "Frequency" chart series by its class. From
''' here the user opens the statistics form, which LoadStats fills from the saved settings before it
''' is shown, or starts drawing, which hides this form and hands over to FrmDraw and ZoekBallen.
''' Menu items open the about box, the check dialog, the online help page or exit the application.
''' </summary>
Public Class FrmMain


    Private Sub FrmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Five colours, one for each class; FuzzyClass must return 1 to 5 for the index below to
        ' stay inside this array.
        Dim FuzzyColors() As Color = New Color() {Color.Black, Color.Blue, Color.Yellow, Color.Green, Color.Red}

        ' Re-reads the stored settings before anything below uses them, dropping any values
        ' changed in memory but not saved.
        My.Settings.Reload()

        CenterToScreen()
        
        ' These routines run in this fixed order and all finish before the chart points are
        ' coloured at the end of this handler.
        VulFGetal()
        VulRealGetal()

        GetRatio_eu()
        GetRatio_lh()

        initmain()
        BepaalKlasseBreedten()
        ' Str puts a leading space before a positive number, which separates the count from the
        ' label's existing text.
        lblaantal.Text = lblaantal.Text + Str(GlobalVariables.AantalTrekkingen)

        ' De punten benoemen
        For Each point In grfall.Series("Frequency").Points

            ' The class is 1-based while the array is 0-based; for example class 3 gives index 2,
            ' which is Yellow.
            point.Color = FuzzyColors(FuzzyClass(point.XValue) - 1)
        Next
    End Sub

    Private Sub grfall_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles grfall.Click

    End Sub



    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Filling the controls before Show means the form opens already showing the saved values.
        LoadStats()
        FrmStats.Show()

    End Sub

    Private Sub btndraw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndraw.Click

        FrmDraw.Show()
        ' The main form is only hidden, not closed, so it keeps its state and can be shown again.
        Hide()
        ' Start and stop are set to the same moment, so the elapsed time begins at zero.
        BestDraw.StartTijd = Date.Now
        BestDraw.StopTijd = Date.Now

        FrmDraw.btn_pause.Enabled = True

        ' ZoekBallen runs only after the draw form is visible and its pause button is enabled.
        ZoekBallen()
    End Sub


    ''' <summary>
    ''' Each combo box index comes straight from a setting, and each combo box is enabled or
    ''' disabled by its group's filter flag.
    ''' </summary>
    Public Sub LoadStats()
        ' Rows2Draw is stored 1-based, so a setting of 6 selects list index 5; Sdev further down
        ' is shifted the same way.
        FrmStats.listaantal.SelectedIndex = My.Settings.Rows2Draw - 1
        VulFrmStatListboxes(My.Settings.Rows2Draw)

        FrmStats.cmbeu06.SelectedIndex = My.Settings.MaxUe06
        FrmStats.cmbeu06.Enabled = My.Settings.UseueFilter

        FrmStats.cmbeu15.SelectedIndex = My.Settings.MaxUe15
        FrmStats.cmbeu15.Enabled = My.Settings.UseueFilter
        
        FrmStats.cmbeu24.SelectedIndex = My.Settings.MaxUe24
        FrmStats.cmbeu24.Enabled = My.Settings.UseueFilter
        
        FrmStats.cmbeu33.SelectedIndex = My.Settings.MaxUe33
        FrmStats.cmbeu33.Enabled = My.Settings.UseueFilter
        
        FrmStats.cmbeu42.SelectedIndex = My.Settings.MaxUe42
        FrmStats.cmbeu42.Enabled = My.Settings.UseueFilter
        
        FrmStats.cmbeu51.SelectedIndex = My.Settings.MaxUe51
        FrmStats.cmbeu51.Enabled = My.Settings.UseueFilter
        
        FrmStats.cmbeu60.SelectedIndex = My.Settings.MaxUe60
        FrmStats.cmbeu60.Enabled = My.Settings.UseueFilter
        FrmStats.chkuseeu.Checked = My.Settings.UseueFilter

        FrmStats.cmblh06.SelectedIndex = My.Settings.MaxLh06
        FrmStats.cmblh06.Enabled = My.Settings.UselhFilter

        FrmStats.cmblh15.SelectedIndex = My.Settings.MaxLh15
        FrmStats.cmblh15.Enabled = My.Settings.UselhFilter

        FrmStats.cmblh24.SelectedIndex = My.Settings.MaxLh24
        FrmStats.cmblh24.Enabled = My.Settings.UselhFilter

        FrmStats.cmblh33.SelectedIndex = My.Settings.MaxLh33
        FrmStats.cmblh33.Enabled = My.Settings.UselhFilter

        FrmStats.cmblh42.SelectedIndex = My.Settings.MaxLh42
        FrmStats.cmblh42.Enabled = My.Settings.UselhFilter

        FrmStats.cmblh51.SelectedIndex = My.Settings.MaxLh51
        FrmStats.cmblh51.Enabled = My.Settings.UselhFilter

        FrmStats.cmblh60.SelectedIndex = My.Settings.MaxLh60
        FrmStats.cmblh60.Enabled = My.Settings.UselhFilter
        FrmStats.chkuselh.Checked = My.Settings.UselhFilter

        FrmStats.cmbfreecols0.SelectedIndex = My.Settings.ColsFree0
        FrmStats.cmbfreecols0.Enabled = My.Settings.usecolFilter

        FrmStats.cmbfreecols1.SelectedIndex = My.Settings.ColsFree1
        FrmStats.cmbfreecols1.Enabled = My.Settings.usecolFilter

        FrmStats.cmbfreecols2.SelectedIndex = My.Settings.ColsFree2
        FrmStats.cmbfreecols2.Enabled = My.Settings.usecolFilter

        FrmStats.cmbfreerows3.SelectedIndex = My.Settings.RowsFree3
        FrmStats.cmbfreerows3.Enabled = My.Settings.UserowFilter

        FrmStats.cmbfreerows4.SelectedIndex = My.Settings.RowsFree4
        FrmStats.cmbfreerows4.Enabled = My.Settings.UserowFilter

        FrmStats.cmbfreerows5.SelectedIndex = My.Settings.RowsFree5
        FrmStats.cmbfreerows5.Enabled = My.Settings.UserowFilter

        FrmStats.cmbfreerows6.SelectedIndex = My.Settings.RowsFree6
        FrmStats.cmbfreerows6.Enabled = My.Settings.UserowFilter

        FrmStats.chkusecolfilter.Checked = My.Settings.usecolFilter
        FrmStats.chkuserowfilter.Checked = My.Settings.UserowFilter

        FrmStats.cmbdead.SelectedIndex = My.Settings.SpeedClass1
        FrmStats.cmbslow.SelectedIndex = My.Settings.SpeedClass2
        FrmStats.cmbavg.SelectedIndex = My.Settings.SpeedClass3
        FrmStats.cmbfast.SelectedIndex = My.Settings.SpeedClass4
        FrmStats.cmbhot.SelectedIndex = My.Settings.SpeedClass5

        FrmStats.cmbsd.SelectedIndex = My.Settings.Sdev - 1

        ' Clearing these flags after all the assignments leaves the form looking unchanged,
        ' whatever change handlers those assignments may have started.
        FrmStats.ChangesMade = False
        FrmStats.btnSave.Enabled = False
        FrmStats.btnUndo.Enabled = False

        ' De status van de diverse waarden wordt getoond op het frmstatscherm
        ' hieronder worden ze aangezet o.b.v. de waarden uit setup
        FrmStats.chk_pmb.Checked = My.Settings.wp_pmb
        FrmStats.chk_2goed.Checked = My.Settings.wp_pmb2
        FrmStats.chk_3goed.Checked = My.Settings.wp_pmb3
        FrmStats.chk_4goed.Checked = My.Settings.wp_pmb4
        FrmStats.chk_5goed.Checked = My.Settings.wp_pmb5
        FrmStats.chk_6goed.Checked = My.Settings.wp_pmb6

        FrmStats.TextBox1.Text = My.Settings.wp_amount2
        FrmStats.TextBox2.Text = My.Settings.wp_amount3
        FrmStats.TextBox3.Text = My.Settings.wp_amount4
        FrmStats.TextBox4.Text = My.Settings.wp_amount5
        FrmStats.TextBox5.Text = My.Settings.wp_amount6

        FrmStats.chk_hit.Checked = My.Settings.wp_hit
        FrmStats.chk_hit2.Checked = My.Settings.wp_hit2
        FrmStats.chk_hit3.Checked = My.Settings.wp_hit3
        FrmStats.chk_hit4.Checked = My.Settings.wp_hit4
        FrmStats.chk_hit5.Checked = My.Settings.wp_hit5
        FrmStats.chk_hit6.Checked = My.Settings.wp_hit6

    End Sub

    Private Sub lvLotto_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvLotto.SelectedIndexChanged

    End Sub

    Private Sub ExitItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitItem.Click
        ' Closes every open form and ends the message loop, including forms opened from here and
        ' this form while it is hidden.
        Application.Exit()
    End Sub

    Private Sub AboutItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutItem.Click
        ' Modeless, so the main window stays usable while the about box is open.
        frmAbout.Show()
    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The hh specifier is the 12-hour clock with no AM/PM marker.
        MsgBox("BlottoBest_" & Now().ToString("yyyyMMdd_hhmm") & ".csv")
    End Sub

    Private Sub HelpItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpItem.Click

    End Sub

    Private Sub mnu_online_help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_online_help.Click
        Try
            ' Starting a URL this way hands it to the system's default browser.
            System.Diagnostics.Process.Start("http://www.lottohelp.example/Blotto/blotto.html")
        Catch ex As System.ComponentModel.Win32Exception
            ' Mono (since 6.6) no longer hands a URL to the desktop's opener.
            System.Diagnostics.Process.Start("xdg-open", "http://www.lottohelp.example/Blotto/blotto.html")
        End Try
    End Sub

    Private Sub UpdateLottodatToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Modal: code after this call waits until the check dialog is closed.
        FrmCheck.ShowDialog()
    End Sub
End Class

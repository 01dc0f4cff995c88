''' <summary>
''' Lets the user edit the filter, fuzzy-logic and prize settings kept in My.Settings, with charts
''' drawn when the form loads. Each filter tab pairs a "use" checkbox, which enables its combo
''' boxes, with an "available" label. That label shows the listaantal count minus the values chosen
''' in the tab's combo boxes. Every edit sets the shared ChangesMade flag and enables btnSave, and
''' btnSave in turn enables btnUndo. Save writes the settings and clears the flag, while Undo and
''' the No answer on close reload the stored settings. Leaving the Even-Uneven, Low-High or
''' Columns/Rows tab is refused when its validation fails, and CurrFtab and CurrFtIndex remember the
''' last tab that was accepted.
''' </summary>
Public Class FrmStats
    ' Form to change the settings based on historical draws
    Public Shared ChangesMade As Boolean
    ''' <summary>
    ''' CurrFtab and CurrFtIndex hold the text and index of the last tab the user was allowed onto.
    ''' Ftab_SelectedIndexChanged reads them to choose which tab's rule to check and where to jump
    ''' back to. They start at Even-Uneven and index 0, which assumes the form opens on that tab.
    ''' </summary>
    Dim CurrFtab As String = "Even-Uneven"
    Dim CurrFtIndex As Integer = 0

    ''' <summary>
    ''' The charts are drawn first, and only then is the fuzzy chart coloured, so the colouring loop
    ''' relies on grffuzzy's Series1 already holding its points after the Draw calls.
    ''' </summary>
    Private Sub FrmStats_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        draw_eu()
        draw_lh()
        DrawColsFree()
        DrawRowsFree()
        DrawFuzzy()
        ' This palette is indexed by a point's X value minus one, so X values 1 to 5 map in order
        ' to Black, Blue, Yellow, Green and Red.
        Dim FuzzyColors() As Color = New Color() {Color.Black, Color.Blue, Color.Yellow, Color.Green, Color.Red}


        For Each punt As DataVisualization.Charting.DataPoint In grffuzzy.Series.Item("Series1").Points
            ' XValue is a Double that is converted to the array index. A point at X = 3 gets index
            ' 2, which is Yellow. Any X value outside 1 to 5 throws IndexOutOfRangeException.
            punt.Color = FuzzyColors(punt.XValue - 1) 'set colors
        Next

    End Sub
    Private Sub grfeu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grfeu.Click

    End Sub

    Private Sub grflh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grflh.Click

    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Closes the form, but first asks about saving when ChangesMade is set. Yes calls
    ''' WriteMySettings before closing. No reloads My.Settings, so edits written into it (for
    ''' example by btn_default) are dropped before closing.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click


        ' check if user wants to save change or close the form..
        If ChangesMade = True Then
            Dim myresult As MsgBoxResult = MsgBox("Do you whish to save the changes?", MsgBoxStyle.YesNoCancel)
            ' Cancel matches no case here, so nothing happens and the form stays open with its
            ' edits intact.
            Select Case myresult
                Case MsgBoxResult.Yes
                    WriteMySettings()
                    Me.Close()
                Case MsgBoxResult.No
                    ' Reload replaces the in-memory setting values with the last saved ones,
                    ' discarding the edits that were written straight into My.Settings.
                    My.Settings.Reload()
                    Me.Close()
            End Select

        Else
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Toggling the Even-Uneven filter counts as an edit whichever way it goes. Checking it enables
    ''' the seven cmbeu boxes and their labels, then shows the remaining amount through ChangeEU.
    ''' Unchecking it disables them and blanks the available label, so no stale figure is left
    ''' showing.
    ''' </summary>
    Private Sub chkuseeu_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkuseeu.CheckedChanged
        ChangesMade = True
        btnSave.Enabled = True
        If chkuseeu.Checked Then
            cmbeu06.Enabled = True
            cmbeu15.Enabled = True
            cmbeu24.Enabled = True
            cmbeu33.Enabled = True
            cmbeu42.Enabled = True
            cmbeu51.Enabled = True
            cmbeu60.Enabled = True
            Label1.Enabled = True
            Label2.Enabled = True
            Label3.Enabled = True
            Label4.Enabled = True
            Label5.Enabled = True
            Label6.Enabled = True
            Label7.Enabled = True
            ChangeEU()
        Else
            cmbeu06.Enabled = False
            cmbeu15.Enabled = False
            cmbeu24.Enabled = False
            cmbeu33.Enabled = False
            cmbeu42.Enabled = False
            cmbeu51.Enabled = False
            cmbeu60.Enabled = False
            Label1.Enabled = False
            Label2.Enabled = False
            Label3.Enabled = False
            Label4.Enabled = False
            Label5.Enabled = False
            Label6.Enabled = False
            Label7.Enabled = False
            lblavailableeu.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Shared step for every cmbeu box: it recomputes AvailableEU into the label and flags the
    ''' edit. The seven SelectedIndexChanged handlers below only forward here.
    ''' </summary>
    Private Sub ChangeEU()
        ChangesMade = True
        lblavailableeu.Text = "Available for (re)distribution: " & AvailableEU()
        btnSave.Enabled = True
    End Sub
    Private Sub cmbeu06_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbeu06.SelectedIndexChanged
        ChangeEU()
    End Sub

    Private Sub cmbeu15_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbeu15.SelectedIndexChanged
        ChangeEU()
    End Sub

    Private Sub cmbeu24_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbeu24.SelectedIndexChanged
        ChangeEU()
    End Sub

    Private Sub cmbeu33_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbeu33.SelectedIndexChanged
        ChangeEU()
    End Sub

    Private Sub cmbeu42_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbeu42.SelectedIndexChanged
        ChangeEU()
    End Sub

    Private Sub cmbeu51_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbeu51.SelectedIndexChanged
        ChangeEU()
    End Sub

    Private Sub cmbeu60_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbeu60.SelectedIndexChanged
        ChangeEU()
    End Sub
    ''' <summary>
    ''' Remaining amount for the Even-Uneven split: the listaantal value minus the seven cmbeu
    ''' values. Val reads the leading number of each text and gives 0 for an empty box, so an
    ''' unselected box counts as zero. With listaantal 6 and boxes 1, 2, 3 plus four empty ones the
    ''' result is 0; with boxes summing to 8 it is -2. Val returns Double, which is narrowed to
    ''' Integer on return.
    ''' </summary>
    Public Function AvailableEU() As Integer
        Return Val(listaantal.Text) - Val(cmbeu06.Text) - Val(cmbeu15.Text) - Val(cmbeu24.Text) - Val(cmbeu33.Text) - Val(cmbeu42.Text) - Val(cmbeu51.Text) - Val(cmbeu60.Text)
    End Function
    ''' <summary>
    ''' The same subtraction over the three free-column boxes: listaantal 6 with values 2, 2 and 1
    ''' leaves 1.
    ''' </summary>
    Public Function AvailableCols() As Integer
        Return Val(listaantal.Text) - Val(cmbfreecols0.Text) - Val(cmbfreecols1.Text) - Val(cmbfreecols2.Text)
    End Function

    ''' <summary>
    ''' The same subtraction over the four free-row boxes, numbered 3 to 6.
    ''' </summary>
    Public Function AvailableRows() As Integer
        Return Val(listaantal.Text) - Val(cmbfreerows3.Text) - Val(cmbfreerows4.Text) - Val(cmbfreerows5.Text) - Val(cmbfreerows6.Text)
    End Function
    ''' <summary>
    ''' Choosing a new count in listaantal does four things in order. It refills the filter boxes
    ''' for that count, resets the fuzzy-logic selectors from the stored settings, marks the form as
    ''' changed, and refreshes all four available labels against the new total.
    ''' </summary>
    Private Sub listaantal_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listaantal.SelectedIndexChanged
        Dim x As Integer
        ' SelectedIndex is zero-based, so the first entry passes 1 to VulFrmStatListboxes and the
        ' fifth passes 5. Having no selection (-1) would pass 0.
        x = listaantal.SelectedIndex + 1


        VulFrmStatListboxes(x)

        'This is required for the fuzzy logic section..

        cmbdead.SelectedIndex = My.Settings.SpeedClass1
        ' As with cmbdead above, each speed class is stored as the combo index itself. Each
        ' assignment that changes an index fires that combo's handler, which also sets
        ' ChangesMade.
        cmbslow.SelectedIndex = My.Settings.SpeedClass2
        cmbavg.SelectedIndex = My.Settings.SpeedClass3
        cmbfast.SelectedIndex = My.Settings.SpeedClass4
        cmbhot.SelectedIndex = My.Settings.SpeedClass5
        ' Sdev is stored one-based while SelectedIndex is zero-based, so Sdev 1 selects the first
        ' entry. A stored value outside the list's range makes the assignment throw
        ' ArgumentOutOfRangeException.
        cmbsd.SelectedIndex = My.Settings.Sdev - 1

        ' Set changes to true setting
        ChangesMade = True
        btnSave.Enabled = True
        ' These labels are refilled even for filters whose checkbox is unchecked, where the
        ' CheckedChanged handlers had blanked them.
        lblavailableeu.Text = "Available for (re)distribution: " & AvailableEU()
        lblavailablelh.Text = "Available for (re)distribution: " & AvailableLH()
        lblavailablecols.Text = "Available for (re)distribution: " & AvailableCols()
        lblavailablerows.Text = "Available for (re)distribution: " & AvailableRows()

    End Sub

    Private Sub btnSave_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.EnabledChanged
        ' Undo is offered whenever Save is, so that unsaved edits can be taken back.
        btnUndo.Enabled = btnSave.Enabled
    End Sub

    ''' <summary>
    ''' Reverts to the stored settings only when something was changed. Reload drops the in-memory
    ''' values, FrmMain.LoadStats then runs, and the flag is cleared. btnSave and btnUndo keep their
    ''' current Enabled state afterwards.
    ''' </summary>
    Private Sub btnUndo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUndo.Click
        If ChangesMade = False Then
            MsgBox("Nothing to undo!", MsgBoxStyle.Information)
            Exit Sub

        Else
            My.Settings.Reload()
            FrmMain.LoadStats()
            ChangesMade = False
            MsgBox("Undo finished", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub Tab1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tab1.Click

    End Sub

    ''' <summary>
    ''' Refuses to leave a tab whose filter settings fail validation, by setting FTab back to
    ''' CurrFtIndex. Each case checks the tab being left (CurrFtab), not the one being entered. Only
    ''' an accepted switch updates the two fields, and tabs without a rule fall to Case Else and are
    ''' always accepted.
    ''' </summary>
    Private Sub Ftab_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FTab.SelectedIndexChanged
        ' Check if ranges are valid giving the tab change action
        Dim currtab As TabPage = FTab.SelectedTab
        ' Setting SelectedIndex back below raises this event again. That nested call finds the
        ' remembered tab's text equal to CurrFtab and does nothing, which ends the recursion.
        If Not currtab.Text = CurrFtab Then
            Select Case CurrFtab
                Case "Even-Uneven"
                    ' The rule applies only while chkuseeu is enabled. When it is disabled,
                    ' neither branch runs: the switch goes through, but CurrFtab and CurrFtIndex
                    ' keep pointing at Even-Uneven.
                    If chkuseeu.Enabled = True Then
                        If ValideEU() = False Then
                            FTab.SelectedIndex = CurrFtIndex
                        Else
                            CurrFtIndex = FTab.SelectedIndex
                            CurrFtab = currtab.Text
                        End If
                    End If

                Case "Low-High"
                    ' Same structure as the Even-Uneven case, gated on chkuselh and checked with
                    ' ValideLH.
                    If chkuselh.Enabled = True Then
                        If ValideLH() = False Then
                            FTab.SelectedIndex = CurrFtIndex
                        Else
                            CurrFtIndex = FTab.SelectedIndex
                            CurrFtab = currtab.Text
                        End If
                    End If

                Case "Columns/Rows"
                    ' Columns and rows share one tab. The column rule is tried first, and the row
                    ' rule only if that one passes. And evaluates both operands, so ValideCols
                    ' runs even when chkusecolfilter is disabled.
                    If chkusecolfilter.Enabled = True And ValideCols() = False Then
                        FTab.SelectedIndex = CurrFtIndex
                    ElseIf chkuserowfilter.Enabled = True And ValideRows() = False Then
                        FTab.SelectedIndex = CurrFtIndex
                    Else
                        CurrFtIndex = FTab.SelectedIndex
                        CurrFtab = currtab.Text
                    End If
                ' Any other tab being left needs no check, so the new tab is simply remembered.
                Case Else
                    CurrFtIndex = FTab.SelectedIndex
                    CurrFtab = currtab.Text
            End Select
        End If
    End Sub

    ''' <summary>
    ''' The flag is cleared before WriteMySettings runs. btnSave, and through it btnUndo, keeps its
    ''' Enabled state.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ChangesMade = False
        WriteMySettings()
    End Sub

    ''' <summary>
    ''' Low-High counterpart of AvailableEU, subtracting the seven cmblh boxes from the listaantal
    ''' value.
    ''' </summary>
    Public Function AvailableLH() As Integer
        Return Val(listaantal.Text) - Val(cmblh06.Text) - Val(cmblh15.Text) - Val(cmblh24.Text) - Val(cmblh33.Text) - Val(cmblh42.Text) - Val(cmblh51.Text) - Val(cmblh60.Text)
    End Function
    ''' <summary>
    ''' Low-High counterpart of ChangeEU; the seven cmblh handlers below forward here.
    ''' </summary>
    Private Sub ChangeLH()
        ChangesMade = True
        lblavailablelh.Text = "Available for (re)distribution: " & AvailableLH()
        btnSave.Enabled = True
    End Sub
    Private Sub cmblh06_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmblh06.SelectedIndexChanged
        ChangeLH()
    End Sub

    Private Sub cmblh15_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmblh15.SelectedIndexChanged
        ChangeLH()
    End Sub

    Private Sub cmblh24_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmblh24.SelectedIndexChanged
        ChangeLH()
    End Sub

    Private Sub cmblh33_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmblh33.SelectedIndexChanged
        ChangeLH()
    End Sub

    Private Sub cmblh42_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmblh42.SelectedIndexChanged
        ChangeLH()
    End Sub

    Private Sub cmblh51_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmblh51.SelectedIndexChanged
        ChangeLH()
    End Sub

    Private Sub cmblh60_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmblh60.SelectedIndexChanged
        ChangeLH()
    End Sub

    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click

    End Sub

    Private Sub Tab2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tab2.Click

    End Sub

    Private Sub Label18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label18.Click

    End Sub

    ''' <summary>
    ''' Same enable/disable pattern as chkuseeu, applied to the three free-column boxes and their
    ''' labels. ChangeCols fills the available label when the filter is switched on.
    ''' </summary>
    Private Sub chkusecolfilter_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkusecolfilter.CheckedChanged
        ChangesMade = True
        btnSave.Enabled = True
        If chkusecolfilter.Checked = True Then
            cmbfreecols0.Enabled = True
            cmbfreecols1.Enabled = True
            cmbfreecols2.Enabled = True
            Label17.Enabled = True
            Label18.Enabled = True
            Label19.Enabled = True
            ChangeCols()
        Else
            Label17.Enabled = False
            Label18.Enabled = False
            Label19.Enabled = False
            cmbfreecols0.Enabled = False
            cmbfreecols1.Enabled = False
            cmbfreecols2.Enabled = False
            lblavailablecols.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for the four free-row boxes and their labels, with ChangeRows filling the
    ''' label.
    ''' </summary>
    Private Sub chkuserowfilter_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkuserowfilter.CheckedChanged
        ChangesMade = True
        btnSave.Enabled = True
        If chkuserowfilter.Checked = True Then
            cmbfreerows3.Enabled = True
            cmbfreerows4.Enabled = True
            cmbfreerows5.Enabled = True
            cmbfreerows6.Enabled = True
            Label9.Enabled = True
            Label20.Enabled = True
            Label21.Enabled = True
            Label22.Enabled = True
            ChangeRows()
        Else
            cmbfreerows3.Enabled = False
            cmbfreerows4.Enabled = False
            cmbfreerows5.Enabled = False
            cmbfreerows6.Enabled = False
            Label9.Enabled = False
            Label20.Enabled = False
            Label21.Enabled = False
            Label22.Enabled = False
            lblavailablerows.Text = ""
        End If
    End Sub

    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Shared step for the four cmbfreerows handlers, which are spread through the class rather
    ''' than grouped together.
    ''' </summary>
    Private Sub ChangeRows()
        ChangesMade = True
        lblavailablerows.Text = "Available for (re)distribution: " & AvailableRows()
        btnSave.Enabled = True
    End Sub
    Private Sub cmbfreerows3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbfreerows3.SelectedIndexChanged
        ChangeRows()
    End Sub
    ''' <summary>
    ''' Shared step for the three cmbfreecols handlers.
    ''' </summary>
    Private Sub ChangeCols()
        ChangesMade = True
        lblavailablecols.Text = "Available for (re)distribution: " & AvailableCols()
        btnSave.Enabled = True
    End Sub
    Private Sub cmbfreecols0_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbfreecols0.SelectedIndexChanged
        ChangeCols()
    End Sub

    Private Sub cmbfreecols1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbfreecols1.SelectedIndexChanged
        ChangeCols()
    End Sub

    Private Sub cmbfreecols2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbfreecols2.SelectedIndexChanged
        ChangeCols()
    End Sub

    Private Sub cmbfreerows4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbfreerows4.SelectedIndexChanged
        ChangeRows()
    End Sub

    Private Sub cmbfreerows5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbfreerows5.SelectedIndexChanged
        ChangeRows()
    End Sub

    ''' <summary>
    ''' Same enable/disable pattern as chkuseeu, applied to the seven cmblh boxes and Label10 to
    ''' Label16.
    ''' </summary>
    Private Sub chkuselh_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkuselh.CheckedChanged
        ChangesMade = True
        btnSave.Enabled = True
        If chkuselh.Checked Then
            cmblh06.Enabled = True
            cmblh15.Enabled = True
            cmblh24.Enabled = True
            cmblh33.Enabled = True
            cmblh42.Enabled = True
            cmblh51.Enabled = True
            cmblh60.Enabled = True
            Label10.Enabled = True
            Label11.Enabled = True
            Label12.Enabled = True
            Label13.Enabled = True
            Label14.Enabled = True
            Label15.Enabled = True
            Label16.Enabled = True
            ChangeLH()
        Else
            cmblh06.Enabled = False
            cmblh15.Enabled = False
            cmblh24.Enabled = False
            cmblh33.Enabled = False
            cmblh42.Enabled = False
            cmblh51.Enabled = False
            cmblh60.Enabled = False
            Label10.Enabled = False
            Label11.Enabled = False
            Label12.Enabled = False
            Label13.Enabled = False
            Label14.Enabled = False
            Label15.Enabled = False
            Label16.Enabled = False
            lblavailablelh.Text = ""
        End If
    End Sub

    Private Sub cmbfreerows6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbfreerows6.SelectedIndexChanged
        ChangeRows()
    End Sub

    ''' <summary>
    ''' The fuzzy selectors feed no available label, so their six handlers only flag the edit.
    ''' listaantal_SelectedIndexChanged also triggers them when it resets their indexes.
    ''' </summary>
    Private Sub cmbdead_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbdead.SelectedIndexChanged
        ChangesMade = True
        btnSave.Enabled = True
    End Sub

    Private Sub cmbslow_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbslow.SelectedIndexChanged
        ChangesMade = True
        btnSave.Enabled = True
    End Sub

    Private Sub cmbavg_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbavg.SelectedIndexChanged
        ChangesMade = True
        btnSave.Enabled = True
    End Sub

    Private Sub cmbfast_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbfast.SelectedIndexChanged
        ChangesMade = True
        btnSave.Enabled = True
    End Sub

    Private Sub cmbhot_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbhot.SelectedIndexChanged
        ChangesMade = True
        btnSave.Enabled = True
    End Sub

    Private Sub cmbsd_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbsd.SelectedIndexChanged
        ChangesMade = True
        btnSave.Enabled = True
    End Sub

    Private Sub grffuzzy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grffuzzy.Click

    End Sub

    ''' <summary>
    ''' Lets only digits and Backspace through. InStr returns 0 when the key is not one of the ten
    ''' digits, and setting Handled then drops the key. Text assigned in code, as btn_default does,
    ''' never passes through this filter. TextBox2 to TextBox5 below repeat the same check.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles TextBox1.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Back) Then
            'Okay
        ElseIf InStr("0123456789", e.KeyChar.ToString, vbTextCompare) = 0 Then
            e.Handled = True
        Else
            ' Okay
        End If
    End Sub
    Private Sub TextBox2_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles TextBox2.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Back) Then
            'Okay
        ElseIf InStr("0123456789", e.KeyChar.ToString, vbTextCompare) = 0 Then
            e.Handled = True
        Else
            ' Okay
        End If
    End Sub

    Private Sub TextBox3_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles TextBox3.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Back) Then
            'Okay
        ElseIf InStr("0123456789", e.KeyChar.ToString, vbTextCompare) = 0 Then
            e.Handled = True
        Else
            ' Okay
        End If
    End Sub

    Private Sub TextBox4_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles TextBox4.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Back) Then
            'Okay
        ElseIf InStr("0123456789", e.KeyChar.ToString, vbTextCompare) = 0 Then
            e.Handled = True
        Else
            ' Okay
        End If
    End Sub

    Private Sub TextBox5_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles TextBox5.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Back) Then
            'Okay
        ElseIf InStr("0123456789", e.KeyChar.ToString, vbTextCompare) = 0 Then
            e.Handled = True
        Else
            ' Okay
        End If
    End Sub

    ''' <summary>
    ''' Checking chk_pmb enables the five chk_Ngoed boxes and the amount textboxes, unchecks chk_hit
    ''' and disables the chk_hitN boxes, so the two modes exclude each other. Unchecking it changes
    ''' no Enabled state.
    ''' </summary>
    Private Sub chk_pmb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_pmb.CheckedChanged
        If chk_pmb.Checked = True Then
            chk_2goed.Enabled = True
            chk_3goed.Enabled = True
            chk_4goed.Enabled = True
            chk_5goed.Enabled = True
            chk_6goed.Enabled = True
            TextBox1.Enabled = True
            TextBox2.Enabled = True
            TextBox3.Enabled = True
            TextBox4.Enabled = True
            TextBox5.Enabled = True
            ' This raises chk_hit_CheckedChanged with Checked False. That handler skips its
            ' enabling block and only compares against wp_hit, so the two handlers do not call
            ' each other in a loop.
            chk_hit.Checked = False
            chk_hit2.Enabled = False
            chk_hit3.Enabled = False
            chk_hit4.Enabled = False
            chk_hit5.Enabled = False
            chk_hit6.Enabled = False
        End If
        ' An edit is flagged only when the new state differs from the saved wp_pmb. Going back to
        ' the saved value does not clear ChangesMade; only Save or Undo resets it.
        If chk_pmb.Checked <> My.Settings.wp_pmb Then
            ChangesMade = True
            btnSave.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Mirror of chk_pmb_CheckedChanged. Checking hit mode unchecks chk_pmb, disables the pmb
    ''' controls and enables chk_hit2 to chk_hit6.
    ''' </summary>
    Private Sub chk_hit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_hit.CheckedChanged
        If chk_hit.Checked = True Then
            chk_pmb.Checked = False
            chk_2goed.Enabled = False
            chk_3goed.Enabled = False
            chk_4goed.Enabled = False
            chk_5goed.Enabled = False
            chk_6goed.Enabled = False
            TextBox1.Enabled = False
            TextBox2.Enabled = False
            TextBox3.Enabled = False
            TextBox4.Enabled = False
            TextBox5.Enabled = False
            chk_hit2.Enabled = True
            chk_hit3.Enabled = True
            chk_hit4.Enabled = True
            chk_hit5.Enabled = True
            chk_hit6.Enabled = True
        End If
        If chk_hit.Checked <> My.Settings.wp_hit Then
            ChangesMade = True
            btnSave.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' After confirmation, writes the default prize settings straight into My.Settings and then
    ''' copies them into the controls. The values stay in memory only. They reach storage through
    ''' Save or the Yes answer on close, and Undo or No discards them through Reload.
    ''' </summary>
    Private Sub btn_default_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_default.Click
        Dim myres As MsgBoxResult
        myres = MsgBox("Please confirm restore to default settings..", MsgBoxStyle.OkCancel)
        If myres = MsgBoxResult.Ok Then
            ChangesMade = True
            btnSave.Enabled = True
            My.Settings.wp_pmb = False
            My.Settings.wp_hit = True
            My.Settings.wp_pmb2 = False
            My.Settings.wp_pmb3 = False
            My.Settings.wp_pmb4 = False
            My.Settings.wp_pmb5 = False
            My.Settings.wp_pmb6 = False
            My.Settings.wp_amount2 = 2
            My.Settings.wp_amount3 = 5
            My.Settings.wp_amount4 = 20
            My.Settings.wp_amount5 = 1000
            My.Settings.wp_amount6 = 1000000
            My.Settings.wp_hit2 = True
            My.Settings.wp_hit3 = True
            My.Settings.wp_hit4 = True
            My.Settings.wp_hit5 = True
            My.Settings.wp_hit6 = True
            ' Settings are written before the controls, so the handlers fired by these assignments
            ' compare against the new defaults. chk_pmb is set to False before chk_hit is set to
            ' True, so chk_hit's handler runs last and leaves the hit boxes enabled and the pmb
            ' controls disabled.
            chk_pmb.Checked = My.Settings.wp_pmb
            chk_2goed.Checked = My.Settings.wp_pmb2
            chk_3goed.Checked = My.Settings.wp_pmb3
            chk_4goed.Checked = My.Settings.wp_pmb4
            chk_5goed.Checked = My.Settings.wp_pmb5
            chk_6goed.Checked = My.Settings.wp_pmb6
            TextBox1.Text = My.Settings.wp_amount2
            TextBox2.Text = My.Settings.wp_amount3
            TextBox3.Text = My.Settings.wp_amount4
            TextBox4.Text = My.Settings.wp_amount5
            TextBox5.Text = My.Settings.wp_amount6
            chk_hit.Checked = My.Settings.wp_hit
            chk_hit2.Checked = My.Settings.wp_hit2
            chk_hit3.Checked = My.Settings.wp_hit3
            chk_hit4.Checked = My.Settings.wp_hit4
            chk_hit5.Checked = My.Settings.wp_hit5
            chk_hit6.Checked = My.Settings.wp_hit6
        End If
    End Sub

    ''' <summary>
    ''' Flags an edit only when the text differs from the saved wp_amount2. The four handlers below
    ''' do the same for wp_amount3 to wp_amount6, and the KeyPress handlers above limit typing to
    ''' digits.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        If TextBox1.Text <> My.Settings.wp_amount2 Then
            ChangesMade = True
            btnSave.Enabled = True
        End If
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        If TextBox2.Text <> My.Settings.wp_amount3 Then
            ChangesMade = True
            btnSave.Enabled = True
        End If
    End Sub
    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        If TextBox3.Text <> My.Settings.wp_amount4 Then
            ChangesMade = True
            btnSave.Enabled = True
        End If
    End Sub
    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        If TextBox4.Text <> My.Settings.wp_amount5 Then
            ChangesMade = True
            btnSave.Enabled = True
        End If
    End Sub

    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged
        If TextBox5.Text <> My.Settings.wp_amount6 Then
            ChangesMade = True
            btnSave.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Each chk_Ngoed box is compared with its own wp_pmbN setting (N from 2 to 6), and only a
    ''' difference flags the edit.
    ''' </summary>
    Private Sub chk_2goed_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_2goed.CheckedChanged
        If chk_2goed.Checked <> My.Settings.wp_pmb2 Then
            ChangesMade = True
            btnSave.Enabled = True
        End If
    End Sub
    Private Sub chk_3goed_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_3goed.CheckedChanged
        If chk_3goed.Checked <> My.Settings.wp_pmb3 Then
            ChangesMade = True
            btnSave.Enabled = True
        End If
    End Sub
    Private Sub chk_4goed_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_4goed.CheckedChanged
        If chk_4goed.Checked <> My.Settings.wp_pmb4 Then
            ChangesMade = True
            btnSave.Enabled = True
        End If
    End Sub
    Private Sub chk_5goed_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_5goed.CheckedChanged
        If chk_5goed.Checked <> My.Settings.wp_pmb5 Then
            ChangesMade = True
            btnSave.Enabled = True
        End If
    End Sub
    Private Sub chk_6goed_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_6goed.CheckedChanged
        If chk_6goed.Checked <> My.Settings.wp_pmb6 Then
            ChangesMade = True
            btnSave.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for each chk_hitN box against its wp_hitN setting.
    ''' </summary>
    Private Sub chk_hit2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_hit2.CheckedChanged
        If chk_hit2.Checked <> My.Settings.wp_hit2 Then
            ChangesMade = True
            btnSave.Enabled = True
        End If
    End Sub
    Private Sub chk_hit3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_hit3.CheckedChanged
        If chk_hit3.Checked <> My.Settings.wp_hit3 Then
            ChangesMade = True
            btnSave.Enabled = True
        End If
    End Sub
    Private Sub chk_hit4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_hit4.CheckedChanged
        If chk_hit4.Checked <> My.Settings.wp_hit4 Then
            ChangesMade = True
            btnSave.Enabled = True
        End If
    End Sub
    Private Sub chk_hit5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_hit5.CheckedChanged
        If chk_hit5.Checked <> My.Settings.wp_hit5 Then
            ChangesMade = True
            btnSave.Enabled = True
        End If
    End Sub
    Private Sub chk_hit6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_hit6.CheckedChanged
        If chk_hit6.Checked <> My.Settings.wp_hit6 Then
            ChangesMade = True
            btnSave.Enabled = True
        End If
    End Sub

End Class

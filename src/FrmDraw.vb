' Runs the results window of a lotto row search. CheckSet scores the rows now in lvlotto against
' every stored draw in RealGetal and keeps running totals. When a set beats HiWaarde, it copies
' that set's rows into BestRow and its figures into BestDraw. The pause, stop and exit buttons set
' the shared PauseWasPressed and CancelWasPressed flags and stamp BestDraw.StopTijd; ShowBest then
' uses that time to report how long the search ran and refills lvlotto from BestRow. Saving writes
' whatever lvlotto holds, plus the statistics boxes and the scoring settings, to a
' semicolon-separated file, and only the show-best button enables it.
Imports System.IO

Public Class FrmDraw

    ''' <summary>
    ''' Stopping records the end time that ShowBest reports and clears the pause flag so a paused
    ''' search is not left held. Pause is disabled, so the run cannot be resumed from this form, and
    ''' showing the best set becomes possible.
    ''' </summary>
    Private Sub cmdstop_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdstop.Click
        BestDraw.StopTijd = Date.Now
        PauseWasPressed = False
        CancelWasPressed = True
        btn_pause.Enabled = False
        btn_showbest.Enabled = True
    End Sub


    ''' <summary>
    ''' Closing by any route, including the window's close box, sets CancelWasPressed and brings the
    ''' main form back.
    ''' </summary>
    Private Sub FrmDraw_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        PauseWasPressed = False
        CancelWasPressed = True
        FrmMain.Show()
    End Sub

    Private Sub FrmDraw_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'Save window settings on close
        My.Settings.draw_top = Me.Top
        My.Settings.draw_left = Me.Left
        My.Settings.draw_width = Me.Width
        My.Settings.draw_height = Me.Height
        ' Saving persists the values so FrmDraw_Load can restore the same position and size next
        ' time.
        My.Settings.Save()
    End Sub

    Private Sub FrmDraw_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim pad As String
        Dim pad_en_file As String
        Dim tijd As TimeSpan

        pad = Path.GetDirectoryName(Application.ExecutablePath)
        pad_en_file = Path.Combine(pad, "lotto.dat")
        tijd = Date.Now.Subtract(FileDateTime(pad_en_file))

        'We saved the form's size and location when the app was last closed, apply it now.
        Me.Top = My.Settings.draw_top
        Me.Left = My.Settings.draw_left
        Me.Width = My.Settings.draw_width
        Me.Height = My.Settings.draw_height


    End Sub

    ''' <summary>
    ''' Scores one attempt by comparing every row in lvlotto with every draw, so each draw-and-row
    ''' pair adds at most one to the tally for its match count, and pairs with 0 or 1 matches count
    ''' for nothing. For example, 10 draws and 5 rows give 50 comparisons spread over goed2 to
    ''' setgoed6. The list is cleared at the end, so the caller must fill lvlotto again before each
    ''' call.
    ''' </summary>
    Public Sub CheckSet()
        'Check SET. Calculate waarde in Euros.
        Dim t, x, i, goed As Integer
        Dim goed2, goed3, setgoed4, setgoed5, setgoed6 As Integer
        Dim waarde, ticket_geld As Integer

        Dim itemX As ListViewItem
        Dim itemY As ListViewItem

        Dim bal As Integer

        For t = 1 To GlobalVariables.AantalTrekkingen
            For Each itemX In lvlotto.Items
                ' Column 0 of a row holds its row number and columns 1 to 6 hold the balls, so x
                ' runs from 1 to 6 and the loop ends when it reaches 7. Each ball is checked
                ' against all six drawn numbers, so a ball that appears twice in a row is counted
                ' twice.
                x = 1
                Do
                    bal = Val(itemX.SubItems(x).Text)
                    For i = 1 To 6
                        If bal = RealGetal(t, i) Then
                            goed = goed + 1
                        End If
                    Next i
                    x = x + 1
                Loop Until x = 7
                Select Case goed
                    Case 2
                        goed2 = goed2 + 1
                    Case 3
                        goed3 = goed3 + 1
                    Case 4
                        setgoed4 = setgoed4 + 1
                    Case 5
                        setgoed5 = setgoed5 + 1
                    Case 6
                        setgoed6 = setgoed6 + 1
                End Select
                ' The match count is reset per row; without this it would carry over into the next
                ' row and draw.
                goed = 0
            Next
        Next t

        lblhuidig.Text = "Result attempt " + CStr(NumberOfRuns)

        Text2.Text = ""
        Text2.Text = "2 correct:" + Str(goed2) + vbCrLf
        Text2.Text = Text2.Text + "3 correct:" + Str(goed3) + vbCrLf
        Text2.Text = Text2.Text + "4 correct:" + Str(setgoed4) + vbCrLf
        Text2.Text = Text2.Text + "5 correct:" + Str(setgoed5) + vbCrLf
        Text2.Text = Text2.Text + "6 correct:" + Str(setgoed6)

        'To prevent empty strings
        If My.Settings.wp_amount2 = "" Then My.Settings.wp_amount2 = 1
        If My.Settings.wp_amount3 = "" Then My.Settings.wp_amount3 = 1
        If My.Settings.wp_amount4 = "" Then My.Settings.wp_amount4 = 1
        If My.Settings.wp_amount5 = "" Then My.Settings.wp_amount5 = 1
        If My.Settings.wp_amount6 = "" Then My.Settings.wp_amount6 = 1

        waarde = 0

        ' In amount mode (wp_pmb) waarde is money: each selected tier's count times its amount, so
        ' 4 three-matches at 5 plus 1 four-match at 20 give 40, and ticket_geld equals it. In hit
        ' mode (wp_hit) waarde counts the hits in the selected tiers while ticket_geld still sums
        ' their money, so the best set is chosen by hit count. With neither flag set, both stay 0.
        If My.Settings.wp_pmb Then
            If My.Settings.wp_pmb2 Then waarde = waarde + (goed2 * My.Settings.wp_amount2)
            If My.Settings.wp_pmb3 Then waarde = waarde + (goed3 * My.Settings.wp_amount3)
            If My.Settings.wp_pmb4 Then waarde = waarde + (setgoed4 * My.Settings.wp_amount4)
            If My.Settings.wp_pmb5 Then waarde = waarde + (setgoed5 * My.Settings.wp_amount5)
            If My.Settings.wp_pmb6 Then waarde = waarde + (setgoed6 * My.Settings.wp_amount6)
            ticket_geld = waarde
        ElseIf My.Settings.wp_hit Then
            If My.Settings.wp_hit2 Then
                waarde = waarde + goed2
                ticket_geld = ticket_geld + (goed2 * My.Settings.wp_amount2)
            End If
            If My.Settings.wp_hit3 Then
                waarde = waarde + goed3
                ticket_geld = ticket_geld + (goed3 * My.Settings.wp_amount3)
            End If
            If My.Settings.wp_hit4 Then
                waarde = waarde + setgoed4
                ticket_geld = ticket_geld + (setgoed4 * My.Settings.wp_amount4)
            End If
            If My.Settings.wp_hit5 Then
                waarde = waarde + setgoed5
                ticket_geld = ticket_geld + (setgoed5 * My.Settings.wp_amount5)
            End If
            If My.Settings.wp_hit6 Then
                waarde = waarde + setgoed6
                ticket_geld = ticket_geld + (setgoed6 * My.Settings.wp_amount6)
            End If
        End If

        ' Every attempt with a full match appends a line, so txthit6 builds up a history across
        ' attempts.
        If setgoed6 <> 0 Then
            txthit6.Text = txthit6.Text + vbCrLf + " 6 correct during attempt : " & CStr(NumberOfRuns)
        End If


        ' goed4 to goed6 are not locals, so they accumulate across attempts, while the set
        ' counters start again at zero on every call.
        goed4 = goed4 + setgoed4
        goed5 = goed5 + setgoed5
        goed6 = goed6 + setgoed6

        ' Dividing by NumberOfRuns/100 gives matches per hundred attempts: 3 five-matches over 200
        ' attempts gives 3 / 2 = 1.5 %. The / operator works in Double, so a NumberOfRuns of 0
        ' yields an infinity or NaN text rather than an exception.
        Text3.Text = Format((goed5 / (NumberOfRuns / 100)), "0.0") + " %"
        text4.Text = CStr(goed5)

        text5.Text = Format((goed6 / (NumberOfRuns / 100)), "0.000") + " %"
        text6.Text = CStr(goed6)

        'Hij had het grote bedrag nog niet gehad en dus komen we hier. Uitprinten en gegevens onthouden.

        If waarde > HiWaarde Then
            ' The comparison is strict, so a later attempt that only ties HiWaarde leaves the
            ' earlier best in place.
            HiWaarde = waarde
            Text11.Text = CStr(waarde)
            txtgeld.Text = CStr(ticket_geld)
            If My.Settings.wp_pmb Then
                lblbeste.Text = "Highest amount won"
            ElseIf My.Settings.wp_hit Then
                lblbeste.Text = "Highest number of wins"
            End If
            Text1.Text = "(After " & CStr(NumberOfRuns) & " attempts)" + vbCrLf
            Text1.Text = Text1.Text + "2 correct:" + Str(goed2) + vbCrLf
            Text1.Text = Text1.Text + "3 correct:" + Str(goed3) + vbCrLf
            Text1.Text = Text1.Text + "4 correct:" + Str(setgoed4) + vbCrLf
            Text1.Text = Text1.Text + "5 correct:" + Str(setgoed5) + vbCrLf
            Text1.Text = Text1.Text + "6 correct:" + Str(setgoed6)

            'Onthoud getallen
            Application.DoEvents()

            ' Each row is stored under the number in its first column, not under its list
            ' position, so BestRow must reach the highest row number; ShowBest reads the rows back
            ' from index 1 upward.
            For Each itemY In lvlotto.Items
                BestRow(Val(itemY.Text)).bal1 = Val(itemY.SubItems(1).Text)
                BestRow(Val(itemY.Text)).bal2 = Val(itemY.SubItems(2).Text)
                BestRow(Val(itemY.Text)).bal3 = Val(itemY.SubItems(3).Text)
                BestRow(Val(itemY.Text)).bal4 = Val(itemY.SubItems(4).Text)
                BestRow(Val(itemY.Text)).bal5 = Val(itemY.SubItems(5).Text)
                BestRow(Val(itemY.Text)).bal6 = Val(itemY.SubItems(6).Text)
            Next
            BestDraw.Poging = NumberOfRuns
            BestDraw.Winst = waarde
            BestDraw.Geld = ticket_geld

        End If
        ' The total is updated on every call, best or not, so ShowBest can report the best attempt
        ' out of all attempts so far.
        BestDraw.TotaalPogingen = NumberOfRuns
        lvlotto.Items.Clear()
        Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Rebuilds lvlotto from BestRow, skipping index 0, so the rows reappear under the numbers
    ''' CheckSet stored them by.
    ''' </summary>
    Private Sub ShowBest()

        Dim k As Integer
        Dim verschil As TimeSpan

        ' StopTijd comes from the stop or pause button, so the span ends at the last stop or
        ' pause. Hours, Minutes and Seconds are components of the span, so whole days do not
        ' appear in the text.
        verschil = BestDraw.StopTijd.Subtract(BestDraw.StartTijd)
        lblpoging.Text = "Best attempt (nr " & BestDraw.Poging & " of total " & BestDraw.TotaalPogingen & ") after " & verschil.Hours.ToString & " hours and " & verschil.Minutes.ToString & " minutes and " & verschil.Seconds.ToString & " seconds"

        lvlotto.Items.Clear()
        Dim item1 As ListViewItem
        For k = 1 To BestRow.Count - 1
            item1 = New ListViewItem
            With item1
                .Text = CStr(k)
                .SubItems.Add(CStr(BestRow(k).bal1))
                .SubItems.Add(CStr(BestRow(k).bal2))
                .SubItems.Add(CStr(BestRow(k).bal3))
                .SubItems.Add(CStr(BestRow(k).bal4))
                .SubItems.Add(CStr(BestRow(k).bal5))
                .SubItems.Add(CStr(BestRow(k).bal6))
            End With
            lvlotto.Items.Add(item1)
        Next
    End Sub
    ''' <summary>
    ''' The caption doubles as the state, so any other caption matches neither case and the click
    ''' does nothing. Continuing disables show-best and save, because CheckSet will clear lvlotto,
    ''' which ShowBest had filled with the best rows.
    ''' </summary>
    Private Sub btn_pause_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_pause.Click
        Select Case btn_pause.Text
            Case "Pause"
                btn_pause.Text = "Continue"
                BestDraw.StopTijd = Date.Now
                PauseWasPressed = True
                btn_showbest.Enabled = True
            Case "Continue"
                btn_pause.Text = "Pause"
                PauseWasPressed = False
                btnsave.Enabled = False
                btn_showbest.Enabled = False
        End Select
    End Sub

    ''' <summary>
    ''' While the search still runs (CancelWasPressed is False), leaving needs confirmation, and
    ''' answering Cancel keeps the form open. DoEvents lets pending messages run after the flag is
    ''' set and before the form closes.
    ''' </summary>
    Private Sub btn_exit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_exit.Click

        If CancelWasPressed = False Then
            Dim response As MsgBoxResult
            response = MsgBox("Blotto is still looking for best rows, do you whish to abort the search?", MsgBoxStyle.OkCancel)

            Select Case response
                Case Is = MsgBoxResult.Ok
                    ' User chose OK.
                    CancelWasPressed = True
                    Application.DoEvents()
                    Me.Close()
                    FrmMain.Show()
            End Select
        Else
            CancelWasPressed = True
            Application.DoEvents()
            Me.Close()
        End If
    End Sub

    Private Sub btn_showbest_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_showbest.Click
        ' Save is enabled here, once lvlotto has been refilled with the best rows.
        ShowBest()
        btnsave.Enabled = True
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click

    End Sub

    Private Sub text6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles text6.TextChanged

    End Sub

    Private Sub text5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles text5.TextChanged

    End Sub

    ''' <summary>
    ''' Writes one line per row in lvlotto (row number, then six balls), then the statistics and
    ''' strategy boxes, then which tiers the active scoring mode counted.
    ''' </summary>
    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        Dim mySaveFileDialog As New SaveFileDialog
        Dim result As DialogResult
        Dim resultstring As String
        Dim k As Integer
        Dim myStream As FileStream

        Dim itemY As ListViewItem


        mySaveFileDialog.Filter = "Excel (csv)|*.csv"
        mySaveFileDialog.FileName = "BlottoBest_" + Now.ToString("yyyyMMdd_HHmm") + ".csv"

        result = mySaveFileDialog.ShowDialog()

        ' Cancelling the dialog leaves without creating or touching any file.
        If result = DialogResult.Cancel Then
            Exit Sub
        End If


        If mySaveFileDialog.FileName <> "" Then
            Try
                ' FileMode.Create replaces an existing file of the same name.
                myStream = New FileStream(mySaveFileDialog.FileName, FileMode.Create, FileAccess.Write)
                Dim writer As New StreamWriter(myStream)
                writer.WriteLine("Row;Ball 1;Ball 2; Ball 3; Ball 4; Ball 5; Ball6;")

                For Each itemY In lvlotto.Items
                    'Print het winnende getal
                    resultstring = itemY.Text + ";"
                    ' Each field ends with a semicolon, including the last one, which matches the
                    ' header's trailing semicolon.
                    For k = 1 To 6
                        resultstring = resultstring + itemY.SubItems(k).Text + ";"
                    Next
                    writer.WriteLine(resultstring)
                Next

                writer.WriteLine("")
                writer.WriteLine("Statistics:")
                writer.WriteLine(lblpoging.Text)
                writer.WriteLine("Win count: " + Text11.Text)
                writer.WriteLine("Money total: " + txtgeld.Text)
                writer.WriteLine("Overview:")
                writer.WriteLine(Text1.Text)
                writer.WriteLine("")
                writer.WriteLine("Strategie:")
                writer.WriteLine("SD: " + Text7.Text)
                writer.WriteLine("lh-ratio: " + Text8.Text)
                writer.WriteLine("eu-ratio: " + Text9.Text)
                writer.WriteLine("Cols free: " + txtcolsfree.Text)
                writer.WriteLine("Rows free: " + txtrowsfree.Text)
                writer.WriteLine("Bias: " + Text10.Text)
                writer.WriteLine("")

                ' The branches mirror those in CheckSet, so the file records the same mode and
                ' tiers that chose the best set.
                If My.Settings.wp_pmb Then
                    writer.WriteLine("Best result based on highest amount to be won:")
                    If My.Settings.wp_pmb2 Then
                        writer.WriteLine("2 correct winning " + My.Settings.wp_amount2 + " per win")
                    Else
                        writer.WriteLine("2 correct NOT included")
                    End If
                    If My.Settings.wp_pmb3 Then
                        writer.WriteLine("3 correct winning " + My.Settings.wp_amount3 + " per win")
                    Else
                        writer.WriteLine("3 correct NOT included")
                    End If
                    If My.Settings.wp_pmb4 Then
                        writer.WriteLine("4 correct winning " + My.Settings.wp_amount4 + " per win")
                    Else
                        writer.WriteLine("4 correct NOT included")
                    End If
                    If My.Settings.wp_pmb5 Then
                        writer.WriteLine("5 correct winning " + My.Settings.wp_amount5 + " per win")
                    Else
                        writer.WriteLine("5 correct NOT included")
                    End If
                    If My.Settings.wp_pmb6 Then
                        writer.WriteLine("6 correct winning " + My.Settings.wp_amount6 + " per win")
                    Else
                        writer.WriteLine("6 correct NOT included")
                    End If
                ElseIf My.Settings.wp_hit Then
                    writer.WriteLine("Best result based on highest win hit count")
                    If My.Settings.wp_hit2 Then
                        writer.WriteLine("2 correct included")
                    Else
                        writer.WriteLine("2 correct NOT included")
                    End If
                    If My.Settings.wp_hit3 Then
                        writer.WriteLine("3 correct included")
                    Else
                        writer.WriteLine("3 correct NOT included")
                    End If
                    If My.Settings.wp_hit4 Then
                        writer.WriteLine("4 correct included")
                    Else
                        writer.WriteLine("4 correct NOT included")
                    End If
                    If My.Settings.wp_hit5 Then
                        writer.WriteLine("5 correct included")
                    Else
                        writer.WriteLine("5 correct NOT included")
                    End If
                    If My.Settings.wp_hit6 Then
                        writer.WriteLine("6 correct included")
                    Else
                        writer.WriteLine("6 correct NOT included")
                    End If
                End If

                ' Flushing first moves the writer's buffer into the stream, because only the
                ' stream is closed afterwards.
                writer.Flush()
                myStream.Close()
            Catch Exceptie As Exception
                ' Closing writes what the stream still holds, and throws again where the disk is full,
                ' but it closes the file all the same.
                Try
                    If myStream IsNot Nothing Then myStream.Close()
                Catch
                End Try
                MsgBox("Can't create or write the file", MsgBoxStyle.Exclamation)
                Exit Sub
            End Try
            MsgBox("Best result saved.", MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' Minimised windows are skipped, since there is nothing to lay out. The minimum size is
    ''' enforced only in the Normal state, so a maximised window is left alone.
    ''' </summary>
    Private Sub FrmDraw_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Dim form_minwidth As Integer
        Dim form_minheight As Integer

        If Me.WindowState = FormWindowState.Minimized Then Exit Sub

        form_minheight = 485
        form_minwidth = 590

        'Minimum height and width
        If Me.Height < form_minheight And Me.WindowState = FormWindowState.Normal Then
            Me.Height = form_minheight
        End If
        If Me.Width < form_minwidth And Me.WindowState = FormWindowState.Normal Then
            Me.Width = form_minwidth
        End If

        'Move top screen controls
        btn_pause.Left = Me.Width - btn_pause.Width - 20
        btn_showbest.Left = Me.Width - btn_showbest.Width - 20
        btnsave.Left = Me.Width - btnsave.Width - 20
        cmdstop.Left = Me.Width - cmdstop.Width - 20
        btn_exit.Left = Me.Width - btn_exit.Width - 20

        'Set vertical placement
        txthit6.Top = Me.Height - txthit6.Height - 43
        Label13.Top = txthit6.Top - 24
        Text1.Top = Me.Height - 234
        Text2.Top = Me.Height - 234
        lblbeste.Top = Text1.Top - 18
        lblhuidig.Top = Text2.Top - 18

        'Listview
        lvlotto.Height = Me.Height - 290

    End Sub
End Class

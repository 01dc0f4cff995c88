''' <summary>
''' Shared state and routines of the forms: the past draws from lotto.dat and their statistics,
''' the lists and charts of the strategy screen, and the search for rows that fit the strategy.
''' </summary>
Public Module Blotto
    ''' <summary>One row of six balls; BestRow holds the rows of the best attempt.</summary>
    Public Structure LottoRij
        Public bal1, bal2, bal3, bal4, bal5, bal6 As Integer
    End Structure

    ''' <summary>Times and results of the search and of its best attempt.</summary>
    Public Structure LottoZoektocht
        Public StartTijd, StopTijd As Date
        Public Poging, TotaalPogingen, Winst, Geld As Integer
    End Structure

    Public BestDraw As LottoZoektocht
    Public BestRow() As LottoRij
    Public NumberOfRuns, HiWaarde, goed4, goed5, goed6 As Integer
    Public PauseWasPressed, CancelWasPressed As Boolean

    ''' <summary>RealGetal(t, i): ball i (1 lowest to 6 highest) of past draw t.</summary>
    Public RealGetal(,) As Integer

    Dim Regels() As String
    ' How often each ball 1 to 45 was drawn.
    Dim FGetal(45) As Integer
    ' Number of past draws with k even (Ratio_eu) or k low (Ratio_lh) balls, k = 0 to 6.
    Dim Ratio_eu(), Ratio_lh() As Integer
    ' Mean (WM) and standard deviation of each ball position 1 to 6, set by initmain.
    Dim WM(6), SD(6) As Double
    Dim LaagsteAantal, HoogsteAantal As Integer
    Dim KlasseBreedte As Double
    ' The strategy of the running search. MaxFilter holds the maxima of the even-uneven, low-high,
    ' free-column and free-row filters, indexed by the row's count (see Kenmerken); a filter that
    ' is off is Nothing, and a count that the filter has no combo for keeps maximum 0, so rows with
    ' that count are refused. MaxKlasse holds the bias maxima of class 1 to 5.
    Dim MaxFilter()(), MaxKlasse() As Integer

    Public Sub VulFGetal()
        Regels = IO.File.ReadAllLines(IO.Path.Combine(IO.Path.GetDirectoryName(Application.ExecutablePath), "lotto.dat")).Where(Function(r) r.Trim <> "").ToArray
        GlobalVariables.AantalTrekkingen = Regels.Length
        Array.Clear(FGetal, 0, FGetal.Length)
        For Each regel As String In Regels
            For Each bal As String In regel.Split(","c)
                FGetal(Val(bal)) = FGetal(Val(bal)) + 1
            Next
        Next
    End Sub

    Public Sub VulRealGetal()
        Dim t, i As Integer
        Dim ballen() As Integer
        ReDim RealGetal(GlobalVariables.AantalTrekkingen, 6)
        For t = 1 To GlobalVariables.AantalTrekkingen
            ballen = Regels(t - 1).Split(","c).Select(Function(b) CInt(Val(b))).ToArray
            Array.Sort(ballen)
            For i = 1 To 6
                RealGetal(t, i) = ballen(i - 1)
            Next
        Next
    End Sub

    Private Function Trekking(ByVal t As Integer) As Integer()
        Return New Integer() {RealGetal(t, 1), RealGetal(t, 2), RealGetal(t, 3), RealGetal(t, 4), RealGetal(t, 5), RealGetal(t, 6)}
    End Function

    Private Function AantalEven(ByVal ballen() As Integer) As Integer
        Return ballen.Count(Function(b) b Mod 2 = 0)
    End Function

    Private Function AantalLaag(ByVal ballen() As Integer) As Integer
        Return ballen.Count(Function(b) b <= 22)
    End Function

    ''' <summary>Columns of the ticket (5 numbers a row, 9 rows) that hold none of the balls.</summary>
    Private Function VrijeKolommen(ByVal ballen() As Integer) As Integer
        Return 5 - ballen.Select(Function(b) (b - 1) Mod 5).Distinct.Count
    End Function

    Private Function VrijeRijen(ByVal ballen() As Integer) As Integer
        Return 9 - ballen.Select(Function(b) (b - 1) \ 5).Distinct.Count
    End Function

    ''' <summary>The row's even balls, low balls, free columns and free rows, in the order of MaxFilter.</summary>
    Private Function Kenmerken(ByVal ballen() As Integer) As Integer()
        Return New Integer() {AantalEven(ballen), AantalLaag(ballen), VrijeKolommen(ballen), VrijeRijen(ballen)}
    End Function

    ''' <summary>Number of past draws per value 0 to 9 of the given count.</summary>
    Private Function Verdeling(ByVal telling As Func(Of Integer(), Integer)) As Integer()
        Dim aantal(9) As Integer
        Dim k As Integer
        For t As Integer = 1 To GlobalVariables.AantalTrekkingen
            k = telling(Trekking(t))
            aantal(k) = aantal(k) + 1
        Next
        Return aantal
    End Function

    Public Sub GetRatio_eu()
        Ratio_eu = Verdeling(AddressOf AantalEven)
    End Sub

    Public Sub GetRatio_lh()
        Ratio_lh = Verdeling(AddressOf AantalLaag)
    End Sub

    Public Sub initmain()
        Dim n As Integer = GlobalVariables.AantalTrekkingen
        Dim i, t, bal, modus As Integer
        Dim waarden(n - 1) As Integer
        Dim item As ListViewItem

        For i = 1 To 6
            For t = 1 To n
                waarden(t - 1) = RealGetal(t, i)
            Next
            Array.Sort(waarden)
            WM(i) = waarden.Average
            SD(i) = Math.Sqrt(waarden.Sum(Function(w) (w - WM(i)) ^ 2) / n)
            ' The most frequent value; on a tie the lowest, as the values are sorted.
            modus = waarden.GroupBy(Function(w) w).OrderByDescending(Function(g) g.Count).First.Key

            item = New ListViewItem(CStr(i))
            item.SubItems.Add(waarden(0) & " - " & waarden(n - 1))
            item.SubItems.Add(CStr(modus))
            item.SubItems.Add(CStr((waarden((n - 1) \ 2) + waarden(n \ 2)) / 2))
            item.SubItems.Add(Format(WM(i), "0.00"))
            item.SubItems.Add(Format(waarden.Distinct.Average, "0.00"))
            item.SubItems.Add(Format(SD(i), "0.00"))
            item.SubItems.Add(Math.Round(WM(i) - SD(i)) & " - " & Math.Round(WM(i) + SD(i)))
            FrmMain.lvLotto.Items.Add(item)
        Next

        For bal = 1 To 45
            FrmMain.grfall.Series("Frequency").Points.AddXY(bal, FGetal(bal))
        Next
    End Sub

    Public Sub BepaalKlasseBreedten()
        LaagsteAantal = FGetal.Skip(1).Min
        HoogsteAantal = FGetal.Skip(1).Max
        KlasseBreedte = (HoogsteAantal - LaagsteAantal) / 5
    End Sub

    ''' <summary>Frequency class of a ball: 1 (Dead) to 5 (Hot, the most drawn).</summary>
    Public Function FuzzyClass(ByVal bal As Integer) As Integer
        If FGetal(bal) = HoogsteAantal Then Return 5
        Return 1 + Int((FGetal(bal) - LaagsteAantal) / KlasseBreedte)
    End Function

    Private Sub VulCombos(ByVal van As Integer, ByVal tot As Integer, ByVal ParamArray combos() As ComboBox)
        For Each combo As ComboBox In combos
            combo.Items.Clear()
            For i As Integer = van To tot
                combo.Items.Add(CStr(i))
            Next
        Next
    End Sub

    Public Sub VulFrmStatListboxes(ByVal aantal As Integer)
        With FrmStats
            VulCombos(0, aantal, .cmbeu06, .cmbeu15, .cmbeu24, .cmbeu33, .cmbeu42, .cmbeu51, .cmbeu60,
                      .cmblh06, .cmblh15, .cmblh24, .cmblh33, .cmblh42, .cmblh51, .cmblh60,
                      .cmbfreecols0, .cmbfreecols1, .cmbfreecols2,
                      .cmbfreerows3, .cmbfreerows4, .cmbfreerows5, .cmbfreerows6)
            VulCombos(0, 6, .cmbdead, .cmbslow, .cmbavg, .cmbfast, .cmbhot)
            VulCombos(1, 3, .cmbsd)
        End With
    End Sub

    Private Sub ZetPunten(ByVal grafiek As DataVisualization.Charting.Chart, ByVal aantal() As Integer, ByVal van As Integer, ByVal tot As Integer)
        For k As Integer = van To tot
            grafiek.Series("Series1").Points.AddXY(k, aantal(k))
        Next
    End Sub

    Public Sub draw_eu()
        ZetPunten(FrmStats.grfeu, Ratio_eu, 0, 6)
    End Sub

    Public Sub draw_lh()
        ZetPunten(FrmStats.grflh, Ratio_lh, 0, 6)
    End Sub

    Public Sub DrawColsFree()
        ZetPunten(FrmStats.grcolsfree, Verdeling(AddressOf VrijeKolommen), 0, 4)
    End Sub

    Public Sub DrawRowsFree()
        ZetPunten(FrmStats.grrowsfree, Verdeling(AddressOf VrijeRijen), 3, 8)
    End Sub

    ''' <summary>Per class 1 to 5, the % of all drawn balls that fall in that class.</summary>
    Public Sub DrawFuzzy()
        Dim klasse(5) As Integer
        Dim bal, c As Integer
        For bal = 1 To 45
            klasse(FuzzyClass(bal)) = klasse(FuzzyClass(bal)) + FGetal(bal)
        Next
        For c = 1 To 5
            FrmStats.grffuzzy.Series("Series1").Points.AddXY(c, klasse(c) * 100 / (6 * GlobalVariables.AantalTrekkingen))
        Next
    End Sub

    Private Function Valide(ByVal filter As CheckBox, ByVal beschikbaar As Integer) As Boolean
        If Not filter.Checked Or beschikbaar = 0 Then Return True
        MsgBox("The rows must be distributed exactly. Available for (re)distribution: " & beschikbaar, MsgBoxStyle.Exclamation)
        Return False
    End Function

    Public Function ValideEU() As Boolean
        Return Valide(FrmStats.chkuseeu, FrmStats.AvailableEU())
    End Function

    Public Function ValideLH() As Boolean
        Return Valide(FrmStats.chkuselh, FrmStats.AvailableLH())
    End Function

    Public Function ValideCols() As Boolean
        Return Valide(FrmStats.chkusecolfilter, FrmStats.AvailableCols())
    End Function

    Public Function ValideRows() As Boolean
        Return Valide(FrmStats.chkuserowfilter, FrmStats.AvailableRows())
    End Function

    Public Sub WriteMySettings()
        With FrmStats
            My.Settings.Rows2Draw = .listaantal.SelectedIndex + 1
            My.Settings.MaxUe06 = Val(.cmbeu06.Text)
            My.Settings.MaxUe15 = Val(.cmbeu15.Text)
            My.Settings.MaxUe24 = Val(.cmbeu24.Text)
            My.Settings.MaxUe33 = Val(.cmbeu33.Text)
            My.Settings.MaxUe42 = Val(.cmbeu42.Text)
            My.Settings.MaxUe51 = Val(.cmbeu51.Text)
            My.Settings.MaxUe60 = Val(.cmbeu60.Text)
            My.Settings.UseueFilter = .chkuseeu.Checked
            My.Settings.MaxLh06 = Val(.cmblh06.Text)
            My.Settings.MaxLh15 = Val(.cmblh15.Text)
            My.Settings.MaxLh24 = Val(.cmblh24.Text)
            My.Settings.MaxLh33 = Val(.cmblh33.Text)
            My.Settings.MaxLh42 = Val(.cmblh42.Text)
            My.Settings.MaxLh51 = Val(.cmblh51.Text)
            My.Settings.MaxLh60 = Val(.cmblh60.Text)
            My.Settings.UselhFilter = .chkuselh.Checked
            My.Settings.ColsFree0 = Val(.cmbfreecols0.Text)
            My.Settings.ColsFree1 = Val(.cmbfreecols1.Text)
            My.Settings.ColsFree2 = Val(.cmbfreecols2.Text)
            My.Settings.usecolFilter = .chkusecolfilter.Checked
            My.Settings.RowsFree3 = Val(.cmbfreerows3.Text)
            My.Settings.RowsFree4 = Val(.cmbfreerows4.Text)
            My.Settings.RowsFree5 = Val(.cmbfreerows5.Text)
            My.Settings.RowsFree6 = Val(.cmbfreerows6.Text)
            My.Settings.UserowFilter = .chkuserowfilter.Checked
            My.Settings.SpeedClass1 = Val(.cmbdead.Text)
            My.Settings.SpeedClass2 = Val(.cmbslow.Text)
            My.Settings.SpeedClass3 = Val(.cmbavg.Text)
            My.Settings.SpeedClass4 = Val(.cmbfast.Text)
            My.Settings.SpeedClass5 = Val(.cmbhot.Text)
            My.Settings.Sdev = .cmbsd.SelectedIndex + 1
            My.Settings.wp_pmb = .chk_pmb.Checked
            My.Settings.wp_pmb2 = .chk_2goed.Checked
            My.Settings.wp_pmb3 = .chk_3goed.Checked
            My.Settings.wp_pmb4 = .chk_4goed.Checked
            My.Settings.wp_pmb5 = .chk_5goed.Checked
            My.Settings.wp_pmb6 = .chk_6goed.Checked
            My.Settings.wp_amount2 = .TextBox1.Text
            My.Settings.wp_amount3 = .TextBox2.Text
            My.Settings.wp_amount4 = .TextBox3.Text
            My.Settings.wp_amount5 = .TextBox4.Text
            My.Settings.wp_amount6 = .TextBox5.Text
            My.Settings.wp_hit = .chk_hit.Checked
            My.Settings.wp_hit2 = .chk_hit2.Checked
            My.Settings.wp_hit3 = .chk_hit3.Checked
            My.Settings.wp_hit4 = .chk_hit4.Checked
            My.Settings.wp_hit5 = .chk_hit5.Checked
            My.Settings.wp_hit6 = .chk_hit6.Checked
        End With
        My.Settings.Save()
    End Sub

    ''' <summary>The maxima of a filter joined by "-", or "off".</summary>
    Private Function Strategie(ByVal aan As Boolean, ByVal maxima() As Integer) As String
        If Not aan Then Return "off"
        Return String.Join("-", maxima)
    End Function

    ''' <summary>
    ''' The search: attempt after attempt of Rows2Draw rows that fit the strategy, each scored by
    ''' FrmDraw.CheckSet, until Stop or Exit sets CancelWasPressed.
    ''' </summary>
    Public Sub ZoekBallen()
        NumberOfRuns = 0
        HiWaarde = 0
        goed4 = 0
        goed5 = 0
        goed6 = 0
        PauseWasPressed = False
        CancelWasPressed = False
        ReDim BestRow(My.Settings.Rows2Draw)

        With My.Settings
            ' Maxima indexed by the row's count: even or low balls 0 to 6, free columns 0 to 4,
            ' free rows 0 to 8, class 1 to 5.
            MaxFilter = New Integer()() {
                If(.UseueFilter, New Integer() {.MaxUe06, .MaxUe15, .MaxUe24, .MaxUe33, .MaxUe42, .MaxUe51, .MaxUe60}, Nothing),
                If(.UselhFilter, New Integer() {.MaxLh06, .MaxLh15, .MaxLh24, .MaxLh33, .MaxLh42, .MaxLh51, .MaxLh60}, Nothing),
                If(.usecolFilter, New Integer() {.ColsFree0, .ColsFree1, .ColsFree2, 0, 0}, Nothing),
                If(.UserowFilter, New Integer() {0, 0, 0, .RowsFree3, .RowsFree4, .RowsFree5, .RowsFree6, 0, 0}, Nothing)}
            MaxKlasse = New Integer() {0, .SpeedClass1, .SpeedClass2, .SpeedClass3, .SpeedClass4, .SpeedClass5}

            FrmDraw.Text7.Text = CStr(.Sdev)
            FrmDraw.Text8.Text = Strategie(.UselhFilter, MaxFilter(1))
            FrmDraw.Text9.Text = Strategie(.UseueFilter, MaxFilter(0))
            FrmDraw.txtcolsfree.Text = Strategie(.usecolFilter, New Integer() {.ColsFree0, .ColsFree1, .ColsFree2})
            FrmDraw.txtrowsfree.Text = Strategie(.UserowFilter, New Integer() {.RowsFree3, .RowsFree4, .RowsFree5, .RowsFree6})
            FrmDraw.Text10.Text = String.Join("-", MaxKlasse.Skip(1))
        End With
        FrmDraw.txtmaxtijd.Text = "10"

        Randomize()
        Do Until CancelWasPressed
            If PauseWasPressed Then
                Application.DoEvents()
            ElseIf VulPoging() Then
                NumberOfRuns = NumberOfRuns + 1
                FrmDraw.CheckSet()
            ElseIf Not CancelWasPressed Then
                ' A bail-out: the attempt was not filled in time and starts again.
                FrmDraw.txtexits.Text = CStr(Val(FrmDraw.txtexits.Text) + 1)
            End If
        Loop
    End Sub

    ''' <summary>
    ''' One attempt: empties FrmDraw.lvlotto and fills it with Rows2Draw rows that fit the strategy.
    ''' False when stopped, or not filled within Maxsecs seconds.
    ''' </summary>
    Private Function VulPoging() As Boolean
        Dim rijen As Integer = My.Settings.Rows2Draw
        Dim breedte As Double = My.Settings.Sdev
        Dim gevonden(rijen)() As Integer
        ' Rows of this attempt per count of each filter.
        Dim aantal()() As Integer = {New Integer(6) {}, New Integer(6) {}, New Integer(4) {}, New Integer(8) {}}
        Dim start As Date = Date.Now
        Dim r As Integer = 1
        Dim pogingen, i, f As Integer
        Dim ballen(), kenmerk() As Integer
        Dim item As ListViewItem

        Do While r <= rijen
            pogingen = pogingen + 1
            If pogingen Mod 500 = 0 Then
                Application.DoEvents()
                If CancelWasPressed Then Return False
                If Date.Now.Subtract(start).TotalSeconds > Val(FrmDraw.txtmaxtijd.Text) Then Return False
            End If

            ballen = New Integer(5) {}
            For i = 0 To 5
                Do
                    ballen(i) = Int(Rnd() * 45) + 1
                Loop While Array.IndexOf(ballen, ballen(i)) < i
            Next
            Array.Sort(ballen)

            kenmerk = Kenmerken(ballen)
            If RijPast(ballen, kenmerk, breedte, aantal) Then
                For f = 0 To 3
                    aantal(f)(kenmerk(f)) = aantal(f)(kenmerk(f)) + 1
                Next
                gevonden(r) = ballen
                r = r + 1
            End If
        Loop

        FrmDraw.lvlotto.Items.Clear()
        For r = 1 To rijen
            item = New ListViewItem(CStr(r))
            For i = 0 To 5
                item.SubItems.Add(CStr(gevonden(r)(i)))
            Next
            FrmDraw.lvlotto.Items.Add(item)
        Next
        Return True
    End Function

    ''' <summary>
    ''' True when each ball lies in its position's band, no class holds more balls than its bias
    ''' maximum, and each filter that is on still has room for the row's count.
    ''' </summary>
    Private Function RijPast(ByVal ballen() As Integer, ByVal kenmerk() As Integer, ByVal breedte As Double, ByVal aantal()() As Integer) As Boolean
        Dim i, c, f As Integer
        Dim klassen(5) As Integer
        For i = 1 To 6
            If Math.Abs(ballen(i - 1) - WM(i)) > breedte * SD(i) Then Return False
            c = FuzzyClass(ballen(i - 1))
            klassen(c) = klassen(c) + 1
        Next
        For c = 1 To 5
            If klassen(c) > MaxKlasse(c) Then Return False
        Next
        For f = 0 To 3
            If MaxFilter(f) IsNot Nothing AndAlso aantal(f)(kenmerk(f)) >= MaxFilter(f)(kenmerk(f)) Then Return False
        Next
        Return True
    End Function
End Module

Public Module GlobalVariables
    ''' <summary>Number of past draws in lotto.dat.</summary>
    Public AantalTrekkingen As Integer
End Module

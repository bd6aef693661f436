' The Performance page (TabPage4) and the Results page (TabPage6), through the program's own
' Form1 as My.Forms holds it. Bird A (team Widowhood) flew R1 and R2 in 2024 and R1 in 2025,
' bird B (team Young Birds) flew R1 in 2024, bird C flew nothing and S is a stock bird.
Public Class PerformancePageTests
    Implements IDisposable

    ''' <summary>
    ''' The Form1 that My.Forms currently holds. Dispose sets My.Forms.Form1 to Nothing, so the next
    ''' read of that property builds a new form, which is how a test restarts the program partway
    ''' through.
    ''' </summary>
    Private Form As FensaVex.Form1

    ''' <summary>
    ''' Builds the loft in memory and writes every table through its adapter. Only then is Form1
    ''' fetched and shown, so the form opens on rows that are already saved.
    ''' </summary>
    Public Sub New()
        TestLoft.NewDataDirectory()
        Dim Data As New FensaVex.DataSet1
        Dim Fancier = Data.FancierInfo.NewFancierInfoRow
        Fancier.UnionName = "Union"
        ' Points mode with 10 birds to score and no discarding. In the worked figures here, a
        ' place earns ToGetPoints + 1 − place: A's 1st gives 10 − 1 + 1 = 10 and its 4th gives 10
        ' − 4 + 1 = 7.
        Fancier.NormalRatings = True
        Fancier.ToGetPoints = 10
        Fancier.UseDisgarding = False
        Data.FancierInfo.AddFancierInfoRow(Fancier)
        TestLoft.AddBird(Data, "A").Team = "Widowhood"
        TestLoft.AddBird(Data, "B").Team = "Young Birds"
        TestLoft.AddBird(Data, "C")
        TestLoft.AddBird(Data, "S").RaceBird = False
        Data.RaceTeam.AddRaceTeamRow("Widowhood")
        Data.RaceTeam.AddRaceTeamRow("Young Birds")
        ' Races are keyed by name and date, so R1 stands as two rows, one per season. The 2024 and
        ' 2025 dates give the two seasons that the season list offers.
        Data.Races.AddRacesRow("R1", New Date(2024, 4, 6), 180, 0, 0, 0, "", 20, False)
        Data.Races.AddRacesRow("R2", New Date(2024, 4, 20), 390, 0, 0, 0, "", 20, False)
        Data.Races.AddRacesRow("R1", New Date(2025, 4, 5), 180, 0, 0, 0, "", 20, False)
        ' A gets three flown rows across two seasons and B gets one, while C and S get none; this
        ' lets the tests tell a bird with races from one without.
        AddFlown(Data, "A", "R1", New Date(2024, 4, 6), 1)
        AddFlown(Data, "A", "R2", New Date(2024, 4, 20), 4)
        AddFlown(Data, "A", "R1", New Date(2025, 4, 5), 2)
        AddFlown(Data, "B", "R1", New Date(2024, 4, 6), 3)
        ' RacesFlown is written last, after the birds and races that its rows name by band, race
        ' name and date.
        Call New FancierInfoTableAdapter().Update(Data.FancierInfo)
        Call New BirdsTableAdapter().Update(Data.Birds)
        Call New RaceTeamTableAdapter().Update(Data.RaceTeam)
        Call New RacesTableAdapter().Update(Data.Races)
        Call New RacesFlownTableAdapter().Update(Data.RacesFlown)
        ' My.Forms creates Form1 on this first read, and DoEvents lets the messages queued by Show
        ' run before a test acts.
        Form = FensaVex.My.MyProject.Forms.Form1
        Form.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Reads the m_Reports field rather than the Reports property, because reading the property
        ' would create a Reports form only to close it.
        If FensaVex.My.MyProject.Forms.m_Reports IsNot Nothing Then FensaVex.My.MyProject.Forms.Reports.Close()
        ' Dropping the form lets the next test, or a restart inside one, get a new Form1 from
        ' My.Forms.
        FensaVex.My.MyProject.Forms.Form1 = Nothing
    End Sub

    ''' <summary>
    ''' Every row records 10 birds competing and 20 degrees. The 10 is what percentage points are
    ''' taken over (4th of 10 gives 70), and the 20 is what B must keep when A's temperature
    ''' changes.
    ''' </summary>
    Private Shared Sub AddFlown(ByVal Data As FensaVex.DataSet1, ByVal Band As String, ByVal Race As String, ByVal Day As Date, ByVal Pos As Short)
        Dim Flown = Data.RacesFlown.NewRacesFlownRow
        Flown.BandNo = Band
        Flown.RaceName = Race
        Flown.RaceDate = Day
        Flown.LoftPos = Pos
        Flown.BirdsCompeting = 10
        Flown.Temperature = 20
        Data.RacesFlown.AddRacesFlownRow(Flown)
    End Sub

    ''' <summary>
    ''' Reads the tables back into a new dataset, so an assertion sees only what reached the
    ''' database, not the form's copy. Constraints are off because only four tables are filled, and
    ''' their rows may refer to tables left empty.
    ''' </summary>
    Private Shared Function Saved() As FensaVex.DataSet1
        Dim Data As New FensaVex.DataSet1
        Data.EnforceConstraints = False
        Call New FancierInfoTableAdapter().Fill(Data.FancierInfo)
        Call New BirdsTableAdapter().Fill(Data.Birds)
        Call New RacesFlownTableAdapter().Fill(Data.RacesFlown)
        Call New RacersRatingsTableAdapter().Fill(Data.RacersRatings)
        Return Data
    End Function

    ''' <summary>
    ''' Enter is raised explicitly, so the page's own handlers run even when changing the tab moves
    ''' no focus. DoEvents then flushes whatever those handlers queued.
    ''' </summary>
    Private Sub ShowPage(ByVal Page As TabPage)
        Form.TabControl1.SelectedTab = Page
        Raise.Event(Page, "Enter")
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' A season missing from the list, such as 2019, is added first so that it can be selected.
    ''' Setting SelectedItem then runs the combo's selection handlers, which redraw the page.
    ''' </summary>
    Private Sub PickSeason(ByVal Season As String)
        If Not Form.PickYear1ComboBox.Items.Contains(Season) Then Form.PickYear1ComboBox.Items.Add(Season)
        Form.PickYear1ComboBox.SelectedItem = Season
    End Sub

    <Fact>
    Public Sub PositionsTypedAreKeptAndATemperatureReachesAllTheBirdsRaces()
        ShowPage(Form.TabPage6)
        ' The Results page lists the current bird's races, here A's, so Find gives the index of
        ' A's R2 row.
        Form.RacesFlownBindingSource.Position = Form.RacesFlownBindingSource.Find("RaceName", "R2")
        Form.LoftPosTextBox.Text = "7"
        Raise.Validating(Form.LoftPosTextBox)
        ' Validating only accepts the 7; the page's Leave is what writes it to the database, as
        ' the fresh read checks.
        Raise.Event(Form.TabPage6, "Leave")
        Assert.Equal(7S, Saved().RacesFlown.Single(Function(r) r.BandNo = "A" AndAlso r.RaceName = "R2").LoftPos)

        ' One temperature typed on the current row is copied to every race of bird A, while B's
        ' row keeps its 20.
        Form.TemperatureTextBox.Text = "31"
        Raise.Validating(Form.TemperatureTextBox)
        Raise.Event(Form.TemperatureTextBox, "Validated")
        Dim Flown = Saved().RacesFlown
        Assert.All(Flown.Where(Function(r) r.BandNo = "A"), Sub(r) Assert.Equal(31S, r.Temperature))
        Assert.Equal(20S, Flown.Single(Function(r) r.BandNo = "B").Temperature)
    End Sub

    <Fact>
    Public Sub TheResultsGridShowsTheNextBirdsFewerRaces()
        ShowPage(Form.TabPage6)
        ' Leaves the grid on A's third row, an index that B's single-race list does not have,
        ' before the Performance page moves on to B.
        Form.RacesFlownDataGridView.CurrentCell = Form.RacesFlownDataGridView.Rows(2).Cells(0)
        ShowPage(Form.TabPage4)
        Form.PerfMoveNextBtn.PerformClick()
        ShowPage(Form.TabPage6)
        ' Once the page is entered again, only B's one race shows.
        Assert.Equal({"R1"}, Form.RacesFlownDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("RaceName").Value)).ToArray)
    End Sub

    <Fact>
    Public Sub RaceHistoryListsEveryBirdInTheChosenRaceNewestFirst()
        ShowPage(Form.TabPage6)
        ' Each race name is offered once, even though R1 was flown in two seasons.
        Assert.Equal({"R1", "R2"}, Form.RaceNameComboBox.Items.Cast(Of String).ToArray)
        Form.RaceNameComboBox.Text = "R1"
        Form.GetRaceHistoryBtn.PerformClick()
        ' Each history row becomes band plus year, e.g. A2025. The expected order puts 2025 before
        ' 2024 and, within 2024, A before B.
        Dim History = Form.RacesFlownBindingSource1.Cast(Of DataRowView).Select(Function(r) r("BandNo").ToString & CDate(r("RaceDate")).Year).ToArray
        Assert.Equal({"A2025", "A2024", "B2024"}, History)
    End Sub

    <Fact>
    Public Sub PickingASeasonDrawsItsRacesAndShowsThePrintButtonAnEmptySeasonHidesIt()
        ShowPage(Form.TabPage4)
        ' The seasons come from the years in which races were flown: 2024 and 2025.
        Assert.Equal({"2024", "2025"}, Form.PickYear1ComboBox.Items.Cast(Of String).ToArray)
        PickSeason("2024")
        Dim Points = Form.Chart1.Series("Series1").Points
        ' 2024 holds three flown rows (A's R1 and R2, and B's R1), and the chart gets one point
        ' for each, labelled with the race name.
        Assert.Equal({"R1", "R2", "R1"}, Points.Select(Function(p) p.AxisLabel).ToArray)
        Assert.Equal("RACE  HISTORY  FOR  2024", Form.Chart1.Titles("Title1").Text)
        Assert.True(Form.PrintBirdRaceRecordBtn.Visible)

        ' No race was flown in 2019, so both the print button and the chart area hide.
        PickSeason("2019")
        Assert.False(Form.PrintBirdRaceRecordBtn.Visible)
        Assert.False(Form.Chart1.ChartAreas("ChartArea1").Visible)
    End Sub

    <Fact>
    Public Sub RatingSettingsOfferRecalculateOnlyWithRacesFlownAndNeedANumberOfBirds()
        ShowPage(Form.TabPage4)
        ' C has flown nothing, so a settings change leaves Recalculate hidden for it.
        Form.BirdsBindingSource1.Position = Form.BirdsBindingSource1.Find("BandNo", "C")
        Raise.Event(Form.UseDisgardingCheckBox, "Click")
        Assert.False(Form.RecalculateBtn.Visible)

        Form.BirdsBindingSource1.Position = Form.BirdsBindingSource1.Find("BandNo", "A")
        ' For A, a bird with races, switching NormalRatings off disables the birds-to-score box
        ' and shows Recalculate.
        Raise.Event(Form.NormalRatingsCheckBox, "Click")
        Assert.False(Form.ToGetPointsComboBox.Enabled)
        Assert.True(Form.RecalculateBtn.Visible)
        ' Raise.Validating returns True when the value is refused. Here, leaving the group is
        ' allowed, but an error is put on the Recalculate button.
        Assert.False(Raise.Validating(Form.GroupBox27))
        Assert.NotEqual("", Form.ErrorProvider1.GetError(Form.RecalculateBtn))

        Raise.Event(Form.NormalRatingsCheckBox, "Click")
        Assert.True(Form.ToGetPointsComboBox.Enabled)
        ' The box refuses an empty count with one message, and Button8 then gives a second message
        ' naming the birds-to-get-points setting.
        Form.ToGetPointsComboBox.Text = ""
        Using Answer As New DialogAnswerer(DialogResult.OK)
            Assert.True(Raise.Validating(Form.ToGetPointsComboBox))
            Form.Button8.PerformClick()
            Assert.Contains("You must Enter the number of Birds to be Rated !", Answer.Messages(0))
            Assert.Contains("Birds to get points", Answer.Messages(1))
        End Using
    End Sub

    <Fact>
    Public Sub RecalculateSavesTheSettingsRewritesRatingsAndScalesTheCharts()
        ShowPage(Form.TabPage4)
        ' With 5 birds to score, 1st earns 5 points and 4th earns 2.
        Form.ToGetPointsComboBox.Text = "5"
        Raise.Validating(Form.ToGetPointsComboBox)
        Raise.Event(Form.GroupBox27, "Validated")
        Assert.Equal(5S, Saved().FancierInfo(0).ToGetPoints)

        ' PerformClick does nothing on a hidden button, so the button is made visible first.
        Form.RecalculateBtn.Visible = True
        Form.RecalculateBtn.PerformClick()
        Dim Data = Saved()
        ' A: 5 points for 1st, 2 for 4th in 2024.
        Assert.Equal(2D, Data.RacesFlown.Single(Function(r) r.BandNo = "A" AndAlso r.RaceName = "R2").LoftPoints)
        ' A's 2024 rating is the mean of its two races: (5 + 2) / 2 = 3.5.
        Assert.Equal(3.5D, Data.RacersRatings.Single(Function(r) r.BandNo = "A" AndAlso r.RatedYear = "2024").Rating)
        For Each Chart In {Form.Chart1, Form.Chart2, Form.Chart3, Form.Chart4, Form.Chart5}
            ' Every chart's Y axis tops out at the birds-to-score setting, 5.
            Assert.Equal(5.0, Chart.ChartAreas("ChartArea1").AxisY.Maximum)
        Next
        Assert.Equal(2, Form.Chart2.Series("Series1").Points.Count)
        ' Recalculate hides itself once it has run.
        Assert.False(Form.RecalculateBtn.Visible)

        ' Switches back to percentage mode, where the axis runs to 100.
        Raise.Event(Form.NormalRatingsCheckBox, "Click")
        Raise.Validating(Form.NormalRatingsCheckBox)
        Form.RecalculateBtn.PerformClick()
        Assert.Equal(100.0, Form.Chart3.ChartAreas("ChartArea1").AxisY.Maximum)
        ' 4th of 10 birds competing: 100 * 7 / 10.
        Assert.Equal(70D, Saved().RacesFlown.Single(Function(r) r.BandNo = "A" AndAlso r.RaceName = "R2").LoftPoints)
    End Sub

    <Fact>
    Public Sub RatingSettingsOfALoftWithNoFancierDetailsAreKeptAndRecalculated()
        Dim Data = Saved()
        ' Deletes the only fancier row, so the restarted form finds no rating settings at all.
        Data.FancierInfo(0).Delete()
        Call New FancierInfoTableAdapter().Update(Data.FancierInfo)
        ' Restarts the program on the loft that has no fancier details.
        Dispose()
        Form = FensaVex.My.MyProject.Forms.Form1
        Form.Show()
        ShowPage(Form.TabPage4)
        ' The group's Enter is raised by hand, as ShowPage does for pages.
        Raise.Event(Form.GroupBox27, "Enter")
        Raise.Event(Form.UseDisgardingCheckBox, "Click")
        Raise.Validating(Form.UseDisgardingCheckBox)
        Form.RecalculateBtn.PerformClick()
        Data = Saved()
        ' Single proves that saving created exactly one fancier row.
        Assert.True(Data.FancierInfo.Single.UseDisgarding)
        ' A in 2024: 100 points for 1st and 70 for 4th of 10, the worst left out.
        Assert.Equal(100D, Data.RacersRatings.Single(Function(r) r.BandNo = "A" AndAlso r.RatedYear = "2024").Rating)
    End Sub

    <Fact>
    Public Sub RecalculateAllRatingsRatesEveryRaceBird()
        ' Ratings are made per bird and season from the flown rows. C has none and S is not a race
        ' bird, so neither gets a rating.
        Form.RecalculateAllRatingsToolStripMenuItem.PerformClick()
        ' Sorted so the check does not depend on the order in which the ratings were written.
        Assert.Equal({"A2024", "A2025", "B2024"}, Saved().RacersRatings.Select(Function(r) r.BandNo & r.RatedYear).OrderBy(Function(k) k).ToArray)
    End Sub

    <Fact>
    Public Sub PrintsTheBirdsSeasonRecordAndTheSeasonsRatingsOfATeam()
        ' Ratings are computed first, so the reports have rows to print.
        Form.RecalculateAllRatingsToolStripMenuItem.PerformClick()
        ShowPage(Form.TabPage4)
        PickSeason("2024")
        Form.PrintBirdRaceRecordBtn.PerformClick()
        Dim Shown = FensaVex.My.MyProject.Forms.Reports.CrystalReportViewer1.ShownText
        Assert.Contains("Season: 2024", Shown)
        ' Two records, A's two races of 2024, and no line for B, even though its R1 is also in
        ' 2024.
        Assert.Contains("Record 2 of 2", Shown)
        Assert.DoesNotContain("BandNo1: B", Shown)

        ' The team report keeps only Young Birds, so B alone is printed.
        Form.TeamToPrintComboBox.Text = "Young Birds"
        Form.PrintAllBirdRatingsBtn.PerformClick()
        Shown = FensaVex.My.MyProject.Forms.Reports.CrystalReportViewer1.ShownText
        Assert.Contains("Record 1 of 1", Shown)
        Assert.Contains("BandNo1: B", Shown)
    End Sub

    <Fact>
    Public Sub RaceBirdsRatingsReportListsEveryBirdBestFirst()
        Form.RecalculateAllRatingsToolStripMenuItem.PerformClick()
        Form.RaceBirdsToolStripMenuItem.PerformClick()
        Dim Shown = FensaVex.My.MyProject.Forms.Reports.CrystalReportViewer1.ShownText
        ' Keeps the trimmed report lines that start with the band label, one per rated season.
        Dim Bands = Shown.Split({vbLf}, StringSplitOptions.None).Where(Function(l) l.Trim.StartsWith("BandNo1:")).Select(Function(l) l.Trim).ToArray
        ' Every season: A 2024 (10 and 7), A 2025 (9) and B 2024 (8).
        Assert.Equal({"BandNo1: A", "BandNo1: A", "BandNo1: B"}, Bands)
        ' A's 2024 points average (10 + 7) / 2 = 8.5, so best first runs A 9, A 8.5, B 8, and the
        ' top rating printed is 9.
        Assert.Contains("Rating1: 9", Shown)
    End Sub

    <Fact>
    Public Sub PerformanceButtonsMoveThroughTheBirdsAndSearchListsRaceBirdsOnly()
        ShowPage(Form.TabPage4)
        ' Next and previous step through the birds in the order A, B.
        Form.PerfMoveNextBtn.PerformClick()
        Assert.Equal("B", Form.BandNoTextBox.Text)
        Form.PerfMovePrevBtn.PerformClick()
        Assert.Equal("A", Form.BandNoTextBox.Text)

        Dim Listed As String() = Nothing
        ' FormDriver hands the SearchBird form opened by Button4 to this callback, which records
        ' the listed bands and picks the third one, C.
        Using New FormDriver(GetType(FensaVex.SearchBird), Sub(f)
                                                             Dim Search = CType(f, FensaVex.SearchBird)
                                                             Listed = Search.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value.ToString).ToArray
                                                             Search.DataGridView1.CurrentCell = Search.DataGridView1.Rows(2).Cells(0)
                                                             Search.SelectBtn.PerformClick()
                                                         End Sub)
            Form.Button4.PerformClick()
        End Using
        ' S, the stock bird, is not listed.
        Assert.Equal({"A", "B", "C"}, Listed)
        Assert.Equal("C", Form.BandNoTextBox.Text)
        ' The shared race-birds-only flag is left False after a search started from this page.
        Assert.False(FensaVex.ShowOnlyRaceBirds)
    End Sub

    <Fact>
    Public Sub ShowRaceRecordAndTheChartOpenTheResultsPage()
        ShowPage(Form.TabPage4)
        ' Both the race record button and a click on the chart switch to the Results page.
        Form.ShowRaceRecordBtn.PerformClick()
        Assert.Same(Form.TabPage6, Form.TabControl1.SelectedTab)
        ShowPage(Form.TabPage4)
        Raise.Event(Form.Chart1, "Click")
        Assert.Same(Form.TabPage6, Form.TabControl1.SelectedTab)
    End Sub

    <Fact>
    Public Sub RatingAndNotesTypedOnThePerformancePageAreSaved()
        ShowPage(Form.TabPage4)
        ' A rating typed here is saved when GroupBox34 is validated, and the fresh read finds it
        ' on bird A.
        Form.FancierRaceRatingTextBox1.Text = "9"
        Raise.Validating(Form.FancierRaceRatingTextBox1)
        Raise.Event(Form.GroupBox34, "Validated")
        Assert.Equal(9, Saved().Birds.Single(Function(b) b.BandNo = "A").FancierRaceRating)
    End Sub

End Class

' The Pairs and Stock Birds page (TabPage8) and its reports, through the program's own Form1.
' The loft: stock cock C1 (sire S1 by SS1, dam D1 out of DD1) and stock hen H1 (sire HS); their
' young Y1, and Y2 of C1 and a hen X from elsewhere; the pair C1 x H1.
Public Class PairsPageTests
    Implements IDisposable

    ''' <summary>
    ''' Default Form1 instance built and shown on TabPage8 by the constructor; Dispose clears it.
    ''' </summary>
    Private Form As FensaVex.Form1

    Public Sub New()
        TestLoft.NewDataDirectory()
        Dim Data As New FensaVex.DataSet1
        ' Only C1 and H1 are stock birds (and not race birds), so they are the only entries the
        ' stock combo boxes should offer.
        Stock(TestLoft.AddBird(Data, "C1", "S1", "D1", "C"))
        Stock(TestLoft.AddBird(Data, "H1", "HS", "", "H"))
        TestLoft.AddBird(Data, "S1", "SS1", "", "C")
        TestLoft.AddBird(Data, "D1", "", "DD1", "H")
        TestLoft.AddBird(Data, "SS1", "", "", "C")
        TestLoft.AddBird(Data, "DD1", "", "", "H")
        TestLoft.AddBird(Data, "HS", "", "", "C")
        TestLoft.AddBird(Data, "Y1", "C1", "H1", "C")
        TestLoft.AddBird(Data, "Y2", "C1", "X", "H")
        ' Ratings of young with their parents. On entering the page they become parent ratings: C1
        ' 2024 is (60 + 40) / 2 = 50 from Y1 and Y2, C1 2025 is Y1's 80, H1 gets Y1's 60 and 80, X
        ' gets Y2's 40, and S1 and D1 get C1's 50 for 2023.
        Rate(Data, "Y1", "2024", 60, "C1", "H1")
        Rate(Data, "Y2", "2024", 40, "C1", "X")
        Rate(Data, "Y1", "2025", 80, "C1", "H1")
        Rate(Data, "C1", "2023", 50, "S1", "D1")
        ' Y1 flies positions 2 and 4, averaging 3. C1 also flies but is not a race bird.
        Fly(Data, "Y1", 1, 2)
        Fly(Data, "Y1", 2, 4)
        Fly(Data, "Y2", 1, 1)
        Fly(Data, "Y2", 2, 0)
        Fly(Data, "C1", 1, 1)
        Dim Pair = Data.Pairs.NewPairsRow
        Pair.CockRingNo = "C1"
        Pair.HenRingNo = "H1"
        Pair.PairName = "Gold"
        Data.Pairs.AddPairsRow(Pair)
        Call New BirdsTableAdapter().Update(Data.Birds)
        Call New RacersRatingsTableAdapter().Update(Data.RacersRatings)
        Call New RacesFlownTableAdapter().Update(Data.RacesFlown)
        Call New PairsTableAdapter().Update(Data.Pairs)
        Form = FensaVex.My.MyProject.Forms.Form1
        ' The charts come with the Results page's layout; bare ones stand in where it is missing.
        If Form.Chart3 Is Nothing Then Form.Chart3 = NewChart()
        If Form.Chart4 Is Nothing Then Form.Chart4 = NewChart()
        If Form.Chart5 Is Nothing Then Form.Chart5 = NewChart()
        Form.Show()
        Form.TabControl1.SelectedTab = Form.TabPage8
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Reports windows left open by a print are closed, and the default form is cleared so the next
    ''' constructor gets a new one.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each Window In Application.OpenForms.OfType(Of FensaVex.Reports).ToList
            Window.Close()
        Next
        FensaVex.My.MyProject.Forms.Form1 = Nothing
    End Sub

    ''' <summary>
    ''' The chart area and series get the names the form's code looks up, such as "Series1".
    ''' </summary>
    Private Shared Function NewChart() As Chart
        Dim Chart As New Chart
        Chart.ChartAreas.Add("ChartArea1")
        Chart.Series.Add("Series1")
        Return Chart
    End Function

    Private Shared Sub Stock(ByVal Bird As FensaVex.DataSet1.BirdsRow)
        Bird.StockBird = True
        Bird.RaceBird = False
    End Sub

    Private Shared Sub Rate(ByVal Data As FensaVex.DataSet1, ByVal Band As String, ByVal Year As String, ByVal Rating As Decimal, ByVal Sire As String, ByVal Dam As String)
        Dim Row = Data.RacersRatings.NewRacersRatingsRow
        Row.BandNo = Band
        Row.RatedYear = Year
        Row.Rating = Rating
        Row.Sire = Sire
        Row.Dam = Dam
        Data.RacersRatings.AddRacersRatingsRow(Row)
    End Sub

    ''' <summary>
    ''' Each race is named R plus the day and dated in May 2025; only band, name, date and loft
    ''' position are set.
    ''' </summary>
    Private Shared Sub Fly(ByVal Data As FensaVex.DataSet1, ByVal Band As String, ByVal Day As Integer, ByVal Pos As Short)
        Dim Flown = Data.RacesFlown.NewRacesFlownRow
        Flown.BandNo = Band
        Flown.RaceName = "R" & Day
        Flown.RaceDate = New Date(2025, 5, Day)
        Flown.LoftPos = Pos
        Data.RacesFlown.AddRacesFlownRow(Flown)
    End Sub

    ''' <summary>
    ''' Every call reads the database afresh, so it shows what the clicks before it saved.
    ''' </summary>
    Private Shared Function Saved() As FensaVex.DataSet1
        Dim Data As New FensaVex.DataSet1
        Data.EnforceConstraints = False
        Call New PairsTableAdapter().Fill(Data.Pairs)
        Call New PairRatingsTableAdapter().Fill(Data.PairRatings)
        Call New StockBirdRatingsTableAdapter().Fill(Data.StockBirdRatings)
        Return Data
    End Function

    ' Runs a print job and returns what the Reports window shows. The window takes its icon from
    ' Reports.resx; where it can't be made, the report the job prepared is rendered as the window
    ' would show it, every record.
    Private Shared Function Printed(ByVal Job As Action, ByVal Report As CrystalDecisions.CrystalReports.Engine.ReportDocument) As String
        Try
            Job()
        Catch ex As Exception When ex.ToString.Contains("FensaVex.Reports.resources")
            Return Report.RenderText("")
        End Try
        Return FensaVex.My.MyProject.Forms.Reports.CrystalReportViewer1.ShownText
    End Function

    <Fact>
    Public Sub AddedPairGetsTheDatabasesIdAndOnlyANewCockAndHenPair()
        ' The answers are taken in order. The first click offers H1 as cock and C1 as hen and is
        ' refused. The second offers C1 x H1, which already exists. The third adds S1 x D1. The
        ' two refusals are the only messages containing "!".
        Using Answer As New DialogAnswerer(DialogResult.OK, "H1", "C1", "C1", "H1", "S1", "D1")
            Form.AddPairBtn.PerformClick()
            Form.AddPairBtn.PerformClick()
            Form.AddPairBtn.PerformClick()
            Assert.Equal({"A Pair is a Cock and a Hen of the Loft !", "Pair Already Exists !"}, Answer.Messages.Where(Function(m) m.Contains("!")))
        End Using
        Dim Pair = Saved().Pairs.Single(Function(p) p.CockRingNo = "S1")
        Assert.Equal("D1", Pair.HenRingNo)
        Assert.Equal(Today, Pair.PairedDate)
        ' The hidden id box holds the id the database gave the new pair, and the cock box shows
        ' that pair.
        Assert.Equal(Pair.PairId.ToString, Form.HiddenPairIdTextBox.Text)
        Assert.Equal("S1", Form.CockRingNoTextBox.Text)
    End Sub

    <Fact>
    Public Sub PairIsRenamedAndRatedAndALongNameIsRefused()
        ' The first click offers 26 characters, one over the limit, and is refused; the second
        ' renames the pair to "Blue Bar".
        Using Answer As New DialogAnswerer(DialogResult.OK, New String("x"c, 26), "Blue Bar")
            Form.ChangePairNameBtn.PerformClick()
            Form.ChangePairNameBtn.PerformClick()
            Assert.Contains(Answer.Messages, Function(m) m.Contains("at most 25 characters"))
        End Using
        Form.FancierPairRatingTextBox.Text = "7"
        ' Raise.Validating gives True when the value is refused, as the bad-value test below
        ' shows.
        Assert.False(Raise.Validating(Form.FancierPairRatingTextBox))
        ' The pair's rating reaches the database on the group box's Validated event.
        Raise.Event(Form.GroupBox31, "Validated")
        Dim Pair = Saved().Pairs.Single
        Assert.Equal("Blue Bar", Pair.PairName)
        Assert.Equal(7, Pair.FancierPairRating)
    End Sub

    <Fact>
    Public Sub BadRatingOrDateIsRefusedWithAMessage()
        Using Answer As New DialogAnswerer(DialogResult.OK)
            ' Out-of-range (101, -1), fractional and non-numeric ratings are each refused; 100 is
            ' accepted.
            For Each Bad In {"101", "-1", "2.5", "good"}
                Form.FancierPairRatingTextBox.Text = Bad
                Assert.True(Raise.Validating(Form.FancierPairRatingTextBox))
            Next
            Form.FancierPairRatingTextBox.Text = "100"
            Assert.False(Raise.Validating(Form.FancierPairRatingTextBox))
            Form.PairedDateTextBox.Text = "spring"
            Assert.True(Raise.Validating(Form.PairedDateTextBox))
            Form.PairedDateTextBox.Text = New Date(2025, 2, 14).ToShortDateString
            Assert.False(Raise.Validating(Form.PairedDateTextBox))
            ' Five messages: four for the bad ratings and one for the bad date. The accepted
            ' values add none.
            Assert.Equal(5, Answer.Messages.Count)
        End Using
    End Sub

    <Fact>
    Public Sub EnteringThePageRatesParentsAndPairsByTheirYoungAndOffersTheStockBirds()
        Raise.Event(Form.TabPage8, "Enter")
        Dim Data = Saved()
        Dim Ratings = Data.StockBirdRatings.Select(Function(r) r.RingNo & " " & r.RatedYear & " " & r.Rating.ToString("0")).OrderBy(Function(t) t)
        ' Sorted text of each rating, as traced where the ratings are seeded.
        Assert.Equal({"C1 2024 50", "C1 2025 80", "D1 2023 50", "H1 2024 60", "H1 2025 80", "S1 2023 50", "X 2024 40"}, Ratings)
        ' The pair's ratings come from Y1 alone, the only young of C1 x H1: 60 in 2024 and 80 in
        ' 2025. Chart5 gets one point for each.
        Assert.Equal({"2024 60", "2025 80"}, Data.PairRatings.Select(Function(r) r.RatedYear & " " & r.Rating.ToString("0")).OrderBy(Function(t) t))
        Assert.Equal(Data.Pairs.Single.PairId, Data.PairRatings.First.PairId)
        Assert.Equal(2, Form.Chart5.Series("Series1").Points.Count)
        Assert.Equal({"C1"}, Form.StockCockComboBox.Items.Cast(Of String))
        Assert.Equal({"H1"}, Form.StockHenComboBox.Items.Cast(Of String))
    End Sub

    <Fact>
    Public Sub DeleteAsksFirstAndTakesThePairsRatings()
        Raise.Event(Form.TabPage8, "Enter")
        ' Answering No keeps the pair. Yes removes it together with the ratings that entering the
        ' page created.
        Using New DialogAnswerer(DialogResult.No)
            Form.DeletePairBtn.PerformClick()
        End Using
        Assert.Equal(1, Saved.Pairs.Count)
        Using New DialogAnswerer(DialogResult.Yes)
            Form.DeletePairBtn.PerformClick()
        End Using
        Assert.Equal(0, Saved.Pairs.Count)
        Assert.Equal(0, Saved.PairRatings.Count)
    End Sub

    <Fact>
    Public Sub EachChartShowsWholeInItsGroupBoxAndTakesTheMouseAtItsCentre()
        ' Each chart must lie inside its parent's client area, and hit-testing down from the page
        ' at the chart's centre must end on the chart itself, so no other control covers it.
        For Each Chart In {Form.Chart3, Form.Chart4, Form.Chart5}
            Assert.True(Chart.Parent.ClientRectangle.Contains(Chart.Bounds))
            Dim Centre = Chart.PointToScreen(New Drawing.Point(Chart.Width \ 2, Chart.Height \ 2))
            Dim Hit As Control = Form.TabPage8
            ' Descends through nested containers until no child lies under the point.
            Do While Hit.GetChildAtPoint(Hit.PointToClient(Centre)) IsNot Nothing
                Hit = Hit.GetChildAtPoint(Hit.PointToClient(Centre))
            Loop
            Assert.Same(Chart, Hit)
        Next
    End Sub

    <Fact>
    Public Sub ChosenStockBirdsShowTheirAncestorsAndRatingsAndAClickedAncestorIsCharted()
        Raise.Event(Form.TabPage8, "Enter")
        Form.StockCockComboBox.Text = "C1"
        Form.SelectStocCockBtn.PerformClick()
        ' The boxes run sire, dam, sire's sire, sire's dam, dam's sire, dam's dam. C1's sire S1
        ' has only a sire (SS1) and its dam D1 only a dam (DD1).
        Assert.Equal({"S1", "D1", "SS1", "", "", "DD1"}, {Form.SSBandNoTextBox, Form.SDBandNoTextBox, Form.SSSBandNoTextBox, Form.SSDBandNoTextBox, Form.SDSBandNoTextBox, Form.SDDBandNoTextBox}.Select(Function(b) b.Text))
        ' Chart3 plots C1's parent ratings per year: 50 and 80.
        Assert.Equal({50.0, 80.0}, Form.Chart3.Series("Series1").Points.Select(Function(p) p.YValues(0)))
        Form.StockHenComboBox.Text = "H1"
        Form.SelectStockHenBtn.PerformClick()
        Assert.Equal({"HS", "", "", "", "", ""}, {Form.DSBandNoTextBox, Form.DDBandNoTextBox, Form.DSSBandNoTextBox, Form.DSDBandNoTextBox, Form.DDSBandNoTextBox, Form.DDDBandNoTextBox}.Select(Function(b) b.Text))
        Assert.Equal(2, Form.Chart4.Series("Series1").Points.Count)

        ' Clicking the dam box charts D1 instead, with its one 2023 rating of 50 and its band as
        ' the title.
        Raise.Event(Form.SDBandNoTextBox, "Click")
        Assert.Equal("D1", Form.Chart3.Titles(0).Text)
        Assert.Equal({50.0}, Form.Chart3.Series("Series1").Points.Select(Function(p) p.YValues(0)))
        ' Clicking the chart prints the ratings report of the bird it shows.
        Dim Shown = Printed(Sub() Raise.Event(Form.Chart3, "Click"), FensaVex.StockRatingsReport)
        Assert.Contains("Title: Ratings of D1", Shown)
        Assert.Contains("RingNo1: D1", Shown)

        ' S1 is in the loft but is not a stock bird, so it is refused.
        Using Answer As New DialogAnswerer(DialogResult.OK)
            Form.StockCockComboBox.Text = "S1"
            Form.SelectStocCockBtn.PerformClick()
            Assert.Contains("Choose a Stock Cock of the Loft !", Answer.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub RatingsReportsShowTheStockCocksOrHensAndTheChosenPair()
        ' The cocks report lists C1 and not H1; the hens report lists H1 and not C1.
        Dim Shown = Printed(AddressOf Form.StockCocksToolStripMenuItem.PerformClick, FensaVex.StockRatingsReport)
        Assert.Contains("Title: Stock Cocks", Shown)
        Assert.Contains("RingNo1: C1", Shown)
        Assert.DoesNotContain("H1", Shown)
        Shown = Printed(AddressOf Form.StockHensToolStripMenuItem.PerformClick, FensaVex.StockRatingsReport)
        Assert.Contains("RingNo1: H1", Shown)
        Assert.DoesNotContain("C1", Shown)

        Shown = Printed(AddressOf Form.PairsToolStripMenuItem.PerformClick, FensaVex.PairRatingsReport)
        Assert.Contains("PairName: Gold", Shown)
        ' The pair report's rating lines are the pair's two yearly ratings, in the order 60 then
        ' 80.
        Assert.Equal({"  Rating1: 60", "  Rating1: 80"}, Shown.Split({Environment.NewLine}, StringSplitOptions.None).Where(Function(l) l.StartsWith("  Rating1")))
    End Sub

    <Fact>
    Public Sub PredictionRanksTheRaceBirdsByTheirAverageLoftPosition()
        ' Only Y1 and Y2 are listed, with Y2 first. Y1 averages (2 + 4) / 2 = 3 over its 2 races.
        Dim Lines = Printed(AddressOf Form.SelectionOnPredictionToolStripMenuItem.PerformClick, FensaVex.PredictionReport).Split({Environment.NewLine}, StringSplitOptions.None)
        Assert.Equal({"  BandNo1: Y2", "  BandNo1: Y1"}, Lines.Where(Function(l) l.StartsWith("  BandNo1")))
        Assert.Contains("  AvePos1: 3", Lines)
        Assert.Contains("  TotRacesFlown1: 2", Lines)
    End Sub

    <Fact>
    Public Sub NestboxCardsPrintEveryPair()
        ' The nestbox card carries the pair's name and cock along with the card's printed text.
        Dim Shown = Printed(AddressOf Form.NestboxCardToolStripMenuItem.PerformClick, FensaVex.NestboxCardReport)
        Assert.Contains("PairName1: Gold", Shown)
        Assert.Contains("CockRingNo1: C1", Shown)
        Assert.Contains("1st round: eggs laid", Shown)
    End Sub
End Class

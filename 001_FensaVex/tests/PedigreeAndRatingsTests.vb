' Form1's GetPedigree and ReUpdateRatings.
Public Class PedigreeAndRatingsTests

    ''' <summary>
    ''' Form1 is built without being shown and given a fresh DataSet1, a band box and the two race
    ''' adapters before GetPedigree or ReUpdateRatings runs.
    ''' </summary>
    Private Shared Function NewForm() As FensaVex.Form1
        TestLoft.NewDataDirectory()
        Dim Form As New FensaVex.Form1
        Form.DataSet1 = New FensaVex.DataSet1
        Form.BandNoTextBox = New TextBox
        Form.RacesFlownTableAdapter = New RacesFlownTableAdapter
        Form.RacersRatingsTableAdapter = New RacersRatingsTableAdapter
        Return Form
    End Function

    <Fact>
    Public Sub GetPedigreeFillsKnownAncestorsAndLeavesUnknownOnesEmpty()
        Dim Form = NewForm()
        Dim Data = Form.DataSet1
        TestLoft.AddBird(Data, "CHILD", "SIRE", "DAM")
        TestLoft.AddBird(Data, "SIRE", "SS", "")
        TestLoft.AddBird(Data, "DAM", "SS", "DD", "H")
        TestLoft.AddBird(Data, "SS", "", "SSD", "C")
        TestLoft.AddBird(Data, "DD", "", "", "H")
        ' SSSS is given a row beforehand, and the test expects GetPedigree to leave it empty.
        Data.SSSS.ImportRow(Data.Birds(0))
        Form.BandNoTextBox.Text = "CHILD"

        Form.GetPedigree()

        ' SS is both the sire's sire and the dam's sire.
        Assert.Equal("SIRE", Data.S(0).BandNo)
        Assert.Equal("DAM", Data.D(0).BandNo)
        Assert.Equal("SS", Data.SS(0).BandNo)
        Assert.Equal("SS", Data.DS(0).BandNo)
        Assert.Equal("DD", Data.DD(0).BandNo)
        ' SSD is named as a dam but is not in the loft; SD has no band at all.
        Assert.Equal(0, Data.SSD.Count)
        Assert.Equal(0, Data.SD.Count)
        Assert.Equal(0, Data.SSSS.Count)
    End Sub

    ''' <summary>
    ''' Races are named R plus the day of the year, so each date gives a different race name. Field
    ''' is the number of birds competing.
    ''' </summary>
    Private Shared Sub AddFlown(ByVal Data As FensaVex.DataSet1, ByVal Band As String, ByVal Day As Date, ByVal Pos As Short, ByVal Field As Integer)
        Dim Flown = Data.RacesFlown.NewRacesFlownRow
        Flown.BandNo = Band
        Flown.RaceName = "R" & Day.DayOfYear
        Flown.RaceDate = Day
        Flown.LoftPos = Pos
        Flown.BirdsCompeting = Field
        Data.RacesFlown.AddRacesFlownRow(Flown)
    End Sub

    ''' <summary>
    ''' Bird A flies three 2024 races in fields of 20 (positions 1, 5 and 12) and one 2025 race in a
    ''' field of 4 (position 2). Ten birds get points, and Normal and Discard pick the scheme and
    ''' whether the worst race is dropped.
    ''' </summary>
    Private Shared Function RatingsLoft(ByVal Normal As Boolean, ByVal Discard As Boolean) As FensaVex.Form1
        Dim Form = NewForm()
        Dim Data = Form.DataSet1
        Dim Fancier = Data.FancierInfo.NewFancierInfoRow
        Fancier.UnionName = "Union"
        Fancier.NormalRatings = Normal
        Fancier.ToGetPoints = 10
        Fancier.UseDisgarding = Discard
        Data.FancierInfo.AddFancierInfoRow(Fancier)
        TestLoft.AddBird(Data, "A", "PA", "MA")
        AddFlown(Data, "A", New Date(2024, 5, 1), 1, 20)
        AddFlown(Data, "A", New Date(2024, 5, 8), 5, 20)
        AddFlown(Data, "A", New Date(2024, 5, 15), 12, 20)
        AddFlown(Data, "A", New Date(2025, 5, 1), 2, 4)
        Form.ReUpdateRatings()
        Return Form
    End Function

    ''' <summary>
    ''' Reads the saved ratings back from the database; Single expects exactly one row for the year.
    ''' </summary>
    Private Shared Function SavedRating(ByVal Year As String) As FensaVex.DataSet1.RacersRatingsRow
        Dim Saved As New FensaVex.DataSet1
        Saved.EnforceConstraints = False
        Dim Adapter As New RacersRatingsTableAdapter
        Adapter.Fill(Saved.RacersRatings)
        Return Saved.RacersRatings.Single(Function(r) r.RatedYear = Year)
    End Function

    <Fact>
    Public Sub NormalRatingsGivePointsToTheFirstToGetPoints()
        Dim Form = RatingsLoft(True, False)
        ' 10, 6 and 0 (12th of 10 to get points) in 2024; 9 in 2025.
        Assert.Equal({10D, 6D, 0D, 9D}, Form.DataSet1.RacesFlown.Select(Function(r) r.LoftPoints).ToArray)
        Dim Rating = SavedRating("2024")
        ' 2024 is (10 + 6 + 0) / 3 = 16/3, about 5.333, compared to 3 places. It counts 3 races
        ' and takes the sire from the bird's row.
        Assert.Equal(16D / 3, Rating.Rating, 3)
        Assert.Equal(CShort(3), Rating.RacesFlown)
        Assert.Equal("PA", Rating.Sire)
        Assert.Equal(9D, SavedRating("2025").Rating)
    End Sub

    <Fact>
    Public Sub FieldRatingsScaleTheFieldTo100AndDiscardingDropsTheWorstRace()
        Dim Form = RatingsLoft(False, True)
        ' 100 * (20 - 1 + 1) / 20 = 100, 80, 45; 100 * 3 / 4 = 75.
        Assert.Equal({100D, 80D, 45D, 75D}, Form.DataSet1.RacesFlown.Select(Function(r) r.LoftPoints).ToArray)
        ' Discarding drops 45, leaving (100 + 80) / 2 = 90.
        Assert.Equal(90D, SavedRating("2024").Rating)
        ' A single race is never discarded.
        Assert.Equal(75D, SavedRating("2025").Rating)
    End Sub

End Class

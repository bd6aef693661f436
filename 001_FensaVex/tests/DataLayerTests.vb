' The data layer: a new database made from the schema, and table adapters' round trips.
Public Class DataLayerTests

    <Fact>
    Public Sub NewDatabaseIsCreatedFromTheSchema()
        ' The database file must appear in the folder this call returns.
        Dim Folder = TestLoft.NewDataDirectory()
        Dim Data As New FensaVex.DataSet1
        ' After the first Fill, the file exists and RaceTeam is empty.
        Call New RaceTeamTableAdapter().Fill(Data.RaceTeam)
        Assert.True(File.Exists(Path.Combine(Folder, "EldaVexData.sdf")))
        Assert.Equal(0, Data.RaceTeam.Count)
    End Sub

    <Fact>
    Public Sub BirdsRoundTrip()
        TestLoft.NewDataDirectory()
        Dim Data As New FensaVex.DataSet1
        Dim Adapter As New BirdsTableAdapter
        ' AddBird puts the row into Data.Birds. Update then writes it.
        Dim Bird = TestLoft.AddBird(Data, "ZA 24 1")
        Bird.HatchDate = New Date(2024, 3, 5)
        Bird.FotoBird = New Byte() {1, 2, 3}
        Adapter.Update(Data.Birds)

        ' A second DataSet reads back, so the checks compare against the database and not against
        ' rows still held by the first.
        Dim Read As New FensaVex.DataSet1
        Adapter.Fill(Read.Birds)
        Assert.Equal("ZA 24 1", Read.Birds(0).BandNo)
        Assert.Equal(New Date(2024, 3, 5), Read.Birds(0).HatchDate)
        ' The byte array survives the round trip byte for byte.
        Assert.Equal(New Byte() {1, 2, 3}, Read.Birds(0).FotoBird)

        Read.Birds(0).BirdName = "Storm"
        Adapter.Update(Read.Birds)
        ' Filling Data again must show the name saved through Read, so the row is the one written
        ' to the database.
        Adapter.Fill(Data.Birds)
        Assert.Equal("Storm", Data.Birds(0).BirdName)

        Data.Birds(0).Delete()
        Adapter.Update(Data.Birds)
        ' Read held a row before this Fill, and it must not survive, so the count checks the
        ' database alone.
        Adapter.Fill(Read.Birds)
        Assert.Equal(0, Read.Birds.Count)
    End Sub

    <Fact>
    Public Sub RacesFlownRoundTrip()
        TestLoft.NewDataDirectory()
        Dim Data As New FensaVex.DataSet1
        ' Constraints are off, so this row goes in though Birds has no row at all.
        Data.EnforceConstraints = False
        Dim Adapter As New RacesFlownTableAdapter
        Dim Flown = Data.RacesFlown.NewRacesFlownRow
        Flown.BandNo = "ZA 24 1"
        Flown.RaceName = "Kimberley"
        Flown.RaceDate = New Date(2024, 6, 1)
        ' Three decimal places, to check the column keeps them.
        Flown.Velocity = 1234.567D
        Flown.LoftPos = 2
        Flown.Nom = True
        Data.RacesFlown.AddRacesFlownRow(Flown)
        Adapter.Update(Data.RacesFlown)

        Dim Read As New FensaVex.DataSet1
        Read.EnforceConstraints = False
        Adapter.Fill(Read.RacesFlown)
        Assert.Equal(1234.567D, Read.RacesFlown(0).Velocity)
        ' LoftPos is a Short, so the expected value is a Short for Assert.Equal to match.
        Assert.Equal(CShort(2), Read.RacesFlown(0).LoftPos)
        Assert.True(Read.RacesFlown(0).Nom)

        Read.RacesFlown(0).LoftPos = 5
        Adapter.Update(Read.RacesFlown)
        Adapter.Fill(Data.RacesFlown)
        Assert.Equal(CShort(5), Data.RacesFlown(0).LoftPos)

        Data.RacesFlown(0).Delete()
        Adapter.Update(Data.RacesFlown)
        Adapter.Fill(Read.RacesFlown)
        Assert.Equal(0, Read.RacesFlown.Count)
    End Sub

End Class

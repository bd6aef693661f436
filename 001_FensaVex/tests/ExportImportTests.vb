' Birds and their races exported to XML and imported back (ExportBirdButton, ImportBirdButton).
Public Class ExportImportTests
    Implements IDisposable

    ''' <summary>
    ''' The program's default Form1 instance. Export, Dispose and the loops in the last test set the
    ''' default to Nothing, so the next Open builds and shows a new form.
    ''' </summary>
    Private Form As FensaVex.Form1
    ''' <summary>
    ''' Data directory made in the constructor. Export writes Loft.xml here, and the races go beside
    ''' it as "Loft Races.xml". ImportInto's second NewDataDirectory call discards its result, so
    ''' this folder keeps the exported files.
    ''' </summary>
    Private Folder As String
    ''' <summary>
    ''' Messages collected while the last ImportInto ran, kept so a test can read them after the
    ''' answerer is gone.
    ''' </summary>
    Private Messages As List(Of String)

    ''' <summary>
    ''' Selecting TabPage2 and pumping DoEvents lets the form finish showing and switching tabs
    ''' before any button is clicked.
    ''' </summary>
    Private Sub Open()
        Form = FensaVex.My.MyProject.Forms.Form1
        Form.Show()
        Form.TabControl1.SelectedTab = Form.TabPage2
        Application.DoEvents()
    End Sub

    Public Sub New()
        Folder = TestLoft.NewDataDirectory()
    End Sub

    ''' <summary>
    ''' SWunlocked is reset because ImportInto sets it; the trial test never sets it and relies on
    ''' it being False.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        FensaVex.Module1.SWunlocked = False
        FensaVex.My.MyProject.Forms.Form1 = Nothing
    End Sub

    ''' <summary>
    ''' Builds two birds and one race for the first bird with constraints off, then writes the birds
    ''' and the races through their table adapters, birds first.
    ''' </summary>
    Private Shared Sub SeedLoft()
        Dim Data As New FensaVex.DataSet1
        Data.EnforceConstraints = False
        Dim Bird = TestLoft.AddBird(Data, "ZA 24 1", "ZA 20 5", "ZA 20 6", "C")
        Bird.BirdName = "Storm"
        Bird.Team = "Widowhood"
        TestLoft.AddBird(Data, "ZA 24 2", "", "", "H").GenNotes = "A good hen"
        Dim Flown = Data.RacesFlown.NewRacesFlownRow
        Flown.BandNo = "ZA 24 1"
        Flown.RaceName = "Kimberley"
        Flown.RaceDate = New Date(2024, 6, 1)
        Flown.Velocity = 1234.5D
        Flown.LoftPos = 3
        Flown.Nom = True
        Data.RacesFlown.AddRacesFlownRow(Flown)
        Call New BirdsTableAdapter().Update(Data.Birds)
        Call New RacesFlownTableAdapter().Update(Data.RacesFlown)
    End Sub

    ''' <summary>
    ''' Starts a new data directory so the import lands in an empty store, then shows a fresh form,
    ''' unlocks it and answers the open dialog with File. It returns what the database now holds,
    ''' read back through new adapters rather than the form's DataSet1.
    ''' </summary>
    Private Function ImportInto(ByVal File As String) As FensaVex.DataSet1
        TestLoft.NewDataDirectory()
        Open()
        ' Without this the import stops at the trial message and reads nothing, as the first test
        ' shows.
        FensaVex.Module1.SWunlocked = True
        Using Answer As New DialogAnswerer(DialogResult.OK, File)
            Form.ImportBirdButton.PerformClick()
            Messages = Answer.Messages
        End Using
        Dim Saved As New FensaVex.DataSet1
        Saved.EnforceConstraints = False
        Call New BirdsTableAdapter().Fill(Saved.Birds)
        Call New RacesFlownTableAdapter().Fill(Saved.RacesFlown)
        Return Saved
    End Function

    ''' <summary>
    ''' The save dialog is answered with Folder\Loft.xml. Clearing the default form afterwards makes
    ''' ImportInto's Open build a new one instead of reusing the exporting form.
    ''' </summary>
    Private Function Export() As String
        Dim File = Path.Combine(Folder, "Loft.xml")
        Using New DialogAnswerer(DialogResult.OK, File)
            Form.ExportBirdButton.PerformClick()
        End Using
        FensaVex.My.MyProject.Forms.Form1 = Nothing
        Return File
    End Function

    <Fact>
    Public Sub ImportInATrialShowsTheTrialMessageAndReadsNothing()
        SeedLoft()
        Open()
        ' The single message is the trial notice, and the form still holds only the two seeded
        ' birds it shows, so nothing was imported.
        Using Answer As New DialogAnswerer(DialogResult.OK)
            Form.ImportBirdButton.PerformClick()
            Assert.Contains("Trial Version", Answer.Messages.Single)
        End Using
        Assert.Equal(2, Form.DataSet1.Birds.Count)
    End Sub

    <Fact>
    Public Sub AnExportedLoftImportsBackWhole()
        SeedLoft()
        Open()
        Dim File = Export()
        ' The races are written to a second file named from the first.
        Assert.True(IO.File.Exists(Path.Combine(Folder, "Loft Races.xml")))

        Dim Saved = ImportInto(File)
        Assert.Equal({"ZA 24 1", "ZA 24 2"}, Saved.Birds.Select(Function(b) b.BandNo).ToArray)
        Dim Storm = Saved.Birds(0)
        Assert.Equal("Storm", Storm.BirdName)
        Assert.Equal("ZA 20 5", Storm.Sire)
        Assert.Equal("Widowhood", Storm.Team)
        Assert.True(Storm.RaceBird)
        Assert.Equal("A good hen", Saved.Birds(1).GenNotes)
        Dim Flown = Saved.RacesFlown.Single
        Assert.Equal(New Date(2024, 6, 1), Flown.RaceDate)
        Assert.Equal(1234.5D, Flown.Velocity)
        Assert.Equal(CShort(3), Flown.LoftPos)
        Assert.True(Flown.Nom)
    End Sub

    <Fact>
    Public Sub BirdsWithoutARacesFileImportAlone()
        SeedLoft()
        Open()
        Dim File = Export()
        ' With the races file gone, the birds still import and no races come in.
        IO.File.Delete(Path.Combine(Folder, "Loft Races.xml"))
        Dim Saved = ImportInto(File)
        Assert.Equal(2, Saved.Birds.Count)
        Assert.Equal(0, Saved.RacesFlown.Count)
    End Sub

    <Fact>
    Public Sub ARowThatCannotBeAddedIsSkipped()
        SeedLoft()
        Open()
        Dim File = Export()
        ' The same bird twice: the second can't be added and the rest comes in.
        Dim Text = IO.File.ReadAllText(File)
        ' Indexes of the first two <Birds> elements. The text between them, the whole first bird,
        ' is inserted again before the second. For example, with starts at 50 and 400, the 350
        ' characters from 50 go in at 400, so ZA 24 1 appears twice.
        Dim First = Text.IndexOf("<Birds>")
        Dim Second = Text.IndexOf("<Birds>", First + 1)
        IO.File.WriteAllText(File, Text.Insert(Second, Text.Substring(First, Second - First)))
        Dim Saved = ImportInto(File)
        ' The duplicate is skipped, and both birds and the race are still saved.
        Assert.Equal(2, Saved.Birds.Count)
        Assert.Equal(1, Saved.RacesFlown.Count)
    End Sub

    <Fact>
    Public Sub FieldsLeftOutOfABirdOrARaceImportEmpty()
        SeedLoft()
        Open()
        Dim File = Export()
        Dim Birds = IO.File.ReadAllText(File)
        ' Storm has a name, so the first empty <BirdName /> belongs to ZA 24 2, which now has no
        ' BirdName element.
        IO.File.WriteAllText(File, Birds.Remove(Birds.IndexOf("<BirdName />"), "<BirdName />".Length))
        Dim RacesFile = Path.Combine(Folder, "Loft Races.xml")
        Dim Races = IO.File.ReadAllText(RacesFile)
        ' The first whole <RacesFlown> element. Its length is the index of the closing tag plus
        ' that tag's length minus the start index.
        Dim Race = Races.Substring(Races.IndexOf("<RacesFlown>"), Races.IndexOf("</RacesFlown>") + "</RacesFlown>".Length - Races.IndexOf("<RacesFlown>"))
        ' A copy for ZA 24 2 is appended with no Weather or Velocity element.
        IO.File.WriteAllText(RacesFile, Races.Replace(Race, Race & Race.Replace("ZA 24 1", "ZA 24 2").Replace("<Weather />", "").Replace("<Velocity>1234.5</Velocity>", "")))
        Dim Saved = ImportInto(File)
        ' Import still completes: the missing bird name comes in as an empty string, and both
        ' races are saved.
        Assert.Equal("Import Completed !", Messages.Last)
        Assert.Equal("", Saved.Birds(1).BirdName)
        Assert.Equal(2, Saved.RacesFlown.Count)
    End Sub

    <Fact>
    Public Sub AFileThatCannotBeOpenedOrReadStopsItsPartWithTheMessage()
        SeedLoft()
        Open()
        Dim File = Export()
        Dim RacesFile = Path.Combine(Folder, "Loft Races.xml")
        Dim Loft = IO.File.ReadAllText(File)
        ' Each file in turn is held open with FileShare.None so the import can't open it. A locked
        ' birds file brings in no birds; a locked races file still lets both birds in, but no
        ' races.
        For Each Locked In {File, RacesFile}
            FensaVex.My.MyProject.Forms.Form1 = Nothing
            Using New FileStream(Locked, FileMode.Open, FileAccess.ReadWrite, FileShare.None)
                Dim Saved = ImportInto(File)
                Assert.Equal(If(Locked = File, 0, 2), Saved.Birds.Count)
                Assert.Empty(Saved.RacesFlown)
            End Using
            Assert.NotEqual("Import Completed !", Messages.Last)
        Next

        For Each Broken In {File, RacesFile}
            FensaVex.My.MyProject.Forms.Form1 = Nothing
            ' The birds file is restored on each pass because the first pass overwrote it with
            ' broken XML.
            IO.File.WriteAllText(File, Loft)
            ' Unclosed elements make the read fail partway.
            IO.File.WriteAllText(Broken, "<Loft><Birds>")
            Dim Saved = ImportInto(File)
            Assert.Equal(If(Broken = File, 0, 2), Saved.Birds.Count)
            Assert.NotEqual("Import Completed !", Messages.Last)
            ' The reader let the file go.
            Call New FileStream(Broken, FileMode.Open, FileAccess.ReadWrite, FileShare.None).Dispose()
        Next
    End Sub
End Class

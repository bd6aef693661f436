' The Race Entry page (TabPage5), through the program's own Form1 as My.Forms holds it; the live
' basketing service is its stand-in (stubs/LiveServer) on 127.0.0.1.
Public Class RaceEntryPageTests
    Implements IDisposable

    ''' <summary>
    ''' Form1 as My.Forms holds it. Dispose drops it, so the next read builds a new one.
    ''' </summary>
    Private Form As FensaVex.Form1
    ''' <summary>
    ''' A snapshot of the three live settings, taken before any test changes them. Settings1.Default
    ''' is one shared instance, so Dispose writes these values back for the tests that follow.
    ''' </summary>
    Private ReadOnly Settings As String() = {FensaVex.Settings1.Default.LiveID, FensaVex.Settings1.Default.LiveToken, FensaVex.Settings1.Default.LiveURL}

    ''' <summary>
    ''' Three SAPRA race birds, all abbreviated SA (two from year 24, one from 23), and one ZA bird
    ''' that is not a race bird, plus a single race, Kroonstad, at 152.5. Both tables are written
    ''' before Form1 is shown, and the click on the races grid makes Kroonstad the race that entries
    ''' go to.
    ''' </summary>
    Public Sub New()
        TestLoft.NewDataDirectory()
        Dim Data As New FensaVex.DataSet1
        AddBird(Data, "SAPRA", "24", 101, "SA")
        AddBird(Data, "SAPRA", "24", 102, "SA")
        AddBird(Data, "SAPRA", "23", 103, "SA")
        AddBird(Data, "ZA", "24", 104, "ZA").RaceBird = False
        ' #5/4/2024# is month first in Visual Basic, so the race is on 4 May 2024.
        Data.Races.AddRacesRow("Kroonstad", #5/4/2024#, 152.5D, 0, 0, 0, "", 0, False)
        Call New BirdsTableAdapter().Update(Data.Birds)
        Call New RacesTableAdapter().Update(Data.Races)
        Form = FensaVex.My.MyProject.Forms.Form1
        Form.Show()
        Form.TabControl1.SelectedTab = Form.TabPage5
        Raise.Event(Form.RacesDataGridView1, "Click")
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        FensaVex.Settings1.Default.LiveID = Settings(0)
        FensaVex.Settings1.Default.LiveToken = Settings(1)
        FensaVex.Settings1.Default.LiveURL = Settings(2)
        FensaVex.My.MyProject.Forms.Form1 = Nothing
    End Sub

    ''' <summary>
    ''' Builds the band as letters, year and number joined by single spaces, e.g. SAPRA 24 101,
    ''' which is the text the entry page finds birds by. The number is stored both as text and as a
    ''' value, and passing Nothing leaves LettersAbrev null.
    ''' </summary>
    Private Shared Function AddBird(ByVal Data As FensaVex.DataSet1, ByVal Letters As String, ByVal Year As String, ByVal No As Integer, ByVal Abrev As String) As FensaVex.DataSet1.BirdsRow
        Dim Bird = Data.Birds.NewBirdsRow
        Bird.RingLetters = Letters
        Bird.RingYear = Year
        Bird.RingNo = No.ToString
        Bird.RingNoVal = No
        Bird.BandNo = Letters & " " & Year & " " & No
        If Abrev IsNot Nothing Then Bird.LettersAbrev = Abrev
        Bird.BirdColour = "BC"
        Bird.Sex = "C"
        Bird.RaceBird = True
        Bird.NotInLoft = False
        Data.Birds.AddBirdsRow(Bird)
        Return Bird
    End Function

    ''' <summary>
    ''' A fresh read of RacesFlown, so assertions see what the form saved rather than its in-memory
    ''' rows.
    ''' </summary>
    Private Shared Function Saved() As FensaVex.DataSet1.RacesFlownDataTable
        Dim Data As New FensaVex.DataSet1
        Call New RacesFlownTableAdapter().Fill(Data.RacesFlown)
        Return Data.RacesFlown
    End Function

    Private Sub PickBird(ByVal Band As String)
        ' Find gives the band's index in the form's bird list, which makes that bird the current
        ' one to enter.
        Form.BirdsBindingSource1.Position = Form.BirdsBindingSource1.Find("BandNo", Band)
    End Sub

    <Fact>
    Public Sub EntersBirdsWithNominationAndPoolsListsCountsAndRefusesTheSameBirdTwice()
        Assert.Equal("152.5", Form.RaceDistanceLabel2.Text)
        PickBird("SAPRA 24 101")
        Form.EnterInRaceBtn.PerformClick()
        ' These ticks go to 101's new entry, which is later read back with Nom and Pool1 set but
        ' not Pool2.
        Raise.Event(Form.NomCheckBox, "Click")
        Form.Pool1CheckBox.Checked = True
        Raise.Validating(Form.Pool1CheckBox)
        Form.Button13.PerformClick()
        ' The band is typed in lower case, yet SAPRA 24 102 is the band saved.
        Form.TextBox2.Text = "sapra 24 102"
        Form.Button16.PerformClick()
        ' Pool2 is ticked on 102's entry before GroupBox23 is validated.
        Form.Pool2CheckBox.Checked = True
        Raise.Validating(Form.Pool2CheckBox)
        Raise.Event(Form.GroupBox23, "Validated")
        Using New FormDriver(GetType(FensaVex.SearchBird), Sub(f)
                                                             Dim Search = CType(f, FensaVex.SearchBird)
                                                             ' Row 0 of the search gives SAPRA 23 103, the third
                                                             ' band saved.
                                                             Search.DataGridView1.CurrentCell = Search.DataGridView1.Rows(0).Cells(0)
                                                             Search.SelectBtn.PerformClick()
                                                         End Sub)
            Form.SearchForEntryBtn.PerformClick()
        End Using
        Form.EnterInRaceBtn.PerformClick()
        Using Answer As New DialogAnswerer(DialogResult.OK)
            ' Entering 101 a second time gives one message and adds no row.
            PickBird("SAPRA 24 101")
            Form.EnterInRaceBtn.PerformClick()
            Assert.Equal({"Bird Already Entered"}, Answer.Messages.ToArray)
        End Using

        ' Three entries, shown in the grid and counted in the total box.
        Assert.Equal(3, Form.DataGridView1.Rows.Count)
        Assert.Equal("3", Form.TotBirdsEnteredTxt.Text)
        Dim Entries = Saved().OrderBy(Function(r) r.BandNo).ToList
        Assert.Equal({"SAPRA 23 103", "SAPRA 24 101", "SAPRA 24 102"}, Entries.Select(Function(r) r.BandNo).ToArray)
        ' Each entry carries the race's name, date and distance and the bird's ring letters.
        Assert.True(Entries.All(Function(r) r.RaceName = "Kroonstad" AndAlso r.RaceDate = #5/4/2024# AndAlso r.Distance = 152.5D AndAlso r.RingLetters = "SAPRA"))
        ' Sorted by band, index 1 is SAPRA 24 101 and index 2 is SAPRA 24 102.
        Assert.True(Entries(1).Nom AndAlso Entries(1).Pool1 AndAlso Not Entries(1).Pool2)
        Assert.True(Not Entries(2).Nom AndAlso Entries(2).Pool2)
    End Sub

    <Fact>
    Public Sub ARaceAddedToALoftThatHadNoneTakesEntries()
        ' Deletes the only race and restarts, so the entry page is first visited with no race at
        ' all, and a race is then added on the Races page.
        Dim Data As New FensaVex.DataSet1
        Call New RacesTableAdapter().Fill(Data.Races)
        Data.Races(0).Delete()
        Call New RacesTableAdapter().Update(Data.Races)
        Dispose()
        Form = FensaVex.My.MyProject.Forms.Form1
        Form.Show()
        Form.TabControl1.SelectedTab = Form.TabPage5
        ' Bethlehem is added with whatever date the picker holds.
        Form.TabControl1.SelectedTab = Form.TabPage3
        Form.RaceNameTxt.Text = "Bethlehem"
        Form.Button9.PerformClick()
        Form.TabControl1.SelectedTab = Form.TabPage5
        ' Button17 enters the three race birds; ZA is not a race bird.
        Form.Button17.PerformClick()
        Assert.Equal(3, Saved().Count)
        ' The grid lists the entries sorted by band.
        Assert.Equal({"SAPRA 23 103", "SAPRA 24 101", "SAPRA 24 102"}, Form.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)).ToArray)
        Assert.Equal("3", Form.TotBirdsEnteredTxt.Text)
    End Sub

    <Fact>
    Public Sub EntryNeedsARaceAndFindNeedsABirdOfTheLoft()
        ' Blanking the race name label is enough for entry to refuse, and ZA 99 1 matches no bird,
        ' so both clicks end in messages and nothing is saved.
        Form.RaceNameLabel2.Text = ""
        Form.TextBox2.Text = "ZA 99 1"
        Using Answer As New DialogAnswerer(DialogResult.OK)
            Form.EnterInRaceBtn.PerformClick()
            Form.Button15.PerformClick()
            Assert.Equal({"Select a Race first !", "Bird ZA 99 1 not found !"}, Answer.Messages.ToArray)
        End Using
        Assert.Empty(Saved())
    End Sub

    <Fact>
    Public Sub AfterTheLastRaceIsDeletedEntryAsksForARace()
        ' Deleting needs CheckBox1 ticked and a Yes to the question.
        Form.TabControl1.SelectedTab = Form.TabPage3
        Form.CheckBox1.Checked = True
        Using New DialogAnswerer(DialogResult.Yes)
            Form.DeleteRaceBtn.PerformClick()
        End Using
        Form.TabControl1.SelectedTab = Form.TabPage5
        PickBird("SAPRA 24 101")
        Using Answer As New DialogAnswerer(DialogResult.OK)
            ' With the last race gone, both manual entry and the live download ask for a race
            ' first.
            Form.EnterInRaceBtn.PerformClick()
            Form.AddFomLiveButton.PerformClick()
            Assert.Equal({"Select a Race first !", "Select a Race first !"}, Answer.Messages.ToArray)
        End Using
        Assert.Empty(Saved())
    End Sub

    <Fact>
    Public Sub EnterAllTakesTheRaceBirdsAndRemoveAsksFirst()
        ' Button17 enters the race birds: the three SAPRA bands, but not ZA.
        Form.Button17.PerformClick()
        Assert.Equal({"SAPRA 23 103", "SAPRA 24 101", "SAPRA 24 102"}, Saved().Select(Function(r) r.BandNo).OrderBy(Function(b) b).ToArray)
        ' With No to the question, neither removal happens.
        Using New DialogAnswerer(DialogResult.No)
            Form.Button12.PerformClick()
            Form.Button19.PerformClick()
        End Using
        Assert.Equal(3, Saved().Count)
        Using New DialogAnswerer(DialogResult.Yes)
            ' With Yes, Button12 removes one entry and Button19 removes the rest, and the total
            ' drops to 0.
            Form.Button12.PerformClick()
            Assert.Equal(2, Saved().Count)
            Form.Button19.PerformClick()
        End Using
        Assert.Empty(Saved())
        Assert.Equal("0", Form.TotBirdsEnteredTxt.Text)
    End Sub

    <Fact>
    Public Sub BirdsInRaceIsAWholeNumberWrittenToEveryEntry()
        Form.Button17.PerformClick()
        ' "many" is refused with a whole-number message. 2500 passes, and its Validated writes
        ' 2500 to every entry.
        Form.BirdsInRaceTxt.Text = "many"
        Using Answer As New DialogAnswerer(DialogResult.OK)
            Assert.True(Raise.Validating(Form.BirdsInRaceTxt))
            Assert.Contains("whole number", Answer.Messages.Single)
        End Using
        Form.BirdsInRaceTxt.Text = "2500"
        Assert.False(Raise.Validating(Form.BirdsInRaceTxt))
        Raise.Event(Form.BirdsInRaceTxt, "Validated")
        Assert.True(Saved().All(Function(r) r.BirdsCompeting = 2500))
        ' After the box is cleared, clicking the race brings 2500 back into it.
        Form.BirdsInRaceTxt.Text = ""
        Raise.Event(Form.RacesDataGridView1, "Click")
        Assert.Equal("2500", Form.BirdsInRaceTxt.Text)
    End Sub

    <Fact>
    Public Sub PrintsTheRaceEntryForm()
        Form.Button17.PerformClick()
        ' Button14 prints one record per entry, three in all.
        Form.Button14.PerformClick()
        Dim Shown = FensaVex.My.MyProject.Forms.Reports.CrystalReportViewer1.ShownText
        ' This class's Dispose does not close Reports, so the test closes it here.
        FensaVex.My.MyProject.Forms.Reports.Close()
        Assert.Contains("Record 3 of 3", Shown)
        Assert.Contains("BandNo1: SAPRA 24 102", Shown)
        Assert.Contains("RaceName1: Kroonstad", Shown)
    End Sub

    <Fact>
    Public Sub SearchListsRaceBirdsOnlyWhileTickedOnThePageAndTheBirdsRacesHide()
        Dim Listed = 0
        ' Leaving the page clears the shared race-birds-only flag even with CheckBox2 ticked.
        ' Entering sets it again from the tick, so the search lists only the three race birds.
        Form.CheckBox2.Checked = True
        Raise.Event(Form.TabPage5, "Leave")
        Assert.False(FensaVex.ShowOnlyRaceBirds)
        Raise.Event(Form.TabPage5, "Enter")
        Using New FormDriver(GetType(FensaVex.SearchBird), Sub(f)
                                                             Listed = CType(f, FensaVex.SearchBird).DataGridView1.Rows.Count
                                                             f.Close()
                                                         End Sub)
            Form.SearchForEntryBtn.PerformClick()
        End Using
        Assert.Equal(3, Listed)
        ' Unticking CheckBox3 hides the second grid.
        Form.CheckBox3.Checked = False
        Assert.False(Form.DataGridView2.Visible)
    End Sub

    <Fact>
    Public Sub RingLetterSettingsSetEachLettersAbbreviation()
        ' The settings list each set of ring letters once: SAPRA and ZA.
        Using New FormDriver(GetType(FensaVex.RingLetterSettings), Sub(f)
                                                                      Dim Settings = CType(f, FensaVex.RingLetterSettings)
                                                                      Assert.Equal({"SAPRA", "ZA"}, Settings.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)).ToArray)
                                                                      ' The abbreviation is typed in lower case and saved
                                                                      ' in upper case on every SAPRA bird, while the ZA
                                                                      ' bird keeps its own.
                                                                      Settings.DataGridView1.Rows(0).Cells(1).Value = "sp"
                                                                      Settings.SaveBtn.PerformClick()
                                                                  End Sub)
            Form.BradedexRingLetterSettingsToolStripMenuItem1.PerformClick()
        End Using
        Dim Data As New FensaVex.DataSet1
        Call New BirdsTableAdapter().Fill(Data.Birds)
        Assert.Equal({"SP", "SP", "SP", "ZA"}, Data.Birds.OrderBy(Function(b) b.BandNo).Select(Function(b) b.LettersAbrev).ToArray)
    End Sub

    ''' <summary>A basketing file of the loft (id 77, token T1) for the race's week: flights 12 and 1.</summary>
    Private Shared Function ServeBasketing(Optional ByVal Ending As String = vbCrLf & "END" & vbCrLf) As LiveServer.BasketingService
        ' Each call gets its own temp root holding a folder named for loft id 77 with its token
        ' file. The service is given the root, the folder above 77.
        Dim Folder = Path.Combine(Path.GetTempPath(), "FensaVexLive" & Guid.NewGuid.ToString("N"), "77")
        Directory.CreateDirectory(Folder)
        File.WriteAllText(Path.Combine(Folder, "token"), "T1")
        ' Each basketing line is fixed width: two spaces and 01, the two-digit year, the letters
        ' padded to 4, the band padded to 7, then fixed text. The letters are the abbreviation SA,
        ' not SAPRA.
        Dim Line = Function(Year As String, Letters As String, Band As String) "  01" & Year & Letters.PadRight(4) & Band.PadRight(7) & "C" & Space(24) & "BC"
        ' Flight 1 holds SA 24 101 and 102, which match loft birds, and SA 24 999, SA 24 103 and
        ' ZA 24 101, which do not; the loft's 103 is from year 23, the only bird of flight 12.
        ' Ending closes the file, by default with an END line.
        File.WriteAllText(Path.Combine(Folder, "2024-05-03 basketing.txt"), String.Join(vbCrLf,
            "FLIGHT NUMBER 12", Line("23", "SA", "103"),
            "FLIGHT NUMBER 1", Line("24", "SA", "101"), Line("24", "SA", "102"), Line("24", "SA", "999"), Line("24", "SA", "103"), Line("24", "ZA", "101")) & Ending)
        ' Port 0 lets the system pick a free port, and the listener is stopped at once so the
        ' service can bind that port.
        Dim Free As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        Free.Start()
        Dim Port = CType(Free.LocalEndpoint, Net.IPEndPoint).Port
        Free.Stop()
        ' Points the program's live settings at the local service, with the id and token that the
        ' folder holds.
        FensaVex.Settings1.Default.LiveURL = "http://127.0.0.1:" & Port
        FensaVex.Settings1.Default.LiveID = "77"
        FensaVex.Settings1.Default.LiveToken = "T1"
        Return New LiveServer.BasketingService(Port, Path.GetDirectoryName(Folder))
    End Function

    <Fact>
    Public Sub AddFromLiveEntersTheLoftsMatchingBirdsOfTheFlightAndSkipsTheOthers()
        Using ServeBasketing()
            ' Race number 1 picks flight 1, so only its two matching birds are entered.
            Form.RaceNoNumericUpDown.Value = 1
            Form.AddFomLiveButton.PerformClick()
        End Using
        Assert.Equal({"SAPRA 24 101", "SAPRA 24 102"}, Saved().Select(Function(r) r.BandNo).OrderBy(Function(b) b).ToArray)
        Assert.Equal("2", Form.TotBirdsEnteredTxt.Text)
    End Sub

    <Fact>
    Public Sub LiveEndsWithTheCodesMessage()
        Using Server = ServeBasketing(), Answer As New DialogAnswerer(DialogResult.OK)
            ' Four clicks, each ending in its own message: the wrong token is rejected, an empty
            ' token and then an empty id are reported in that order, and a bird without an
            ' abbreviation asks for the ring letter settings.
            FensaVex.Settings1.Default.LiveToken = "wrong"
            Form.AddFomLiveButton.PerformClick()
            FensaVex.Settings1.Default.LiveToken = ""
            Form.AddFomLiveButton.PerformClick()
            FensaVex.Settings1.Default.LiveID = ""
            Form.AddFomLiveButton.PerformClick()
            FensaVex.Settings1.Default.LiveID = "77"
            FensaVex.Settings1.Default.LiveToken = "T1"
            ' The change is made only on the form's in-memory copy of the first bird.
            Form.DataSet1.Birds.First.SetLettersAbrevNull()
            Form.AddFomLiveButton.PerformClick()
            Assert.Equal(4, Answer.Messages.Count)
            Assert.Contains("Invalid token", Answer.Messages(0))
            Assert.Equal("Bradedex Live User Token not set !", Answer.Messages(1))
            Assert.Equal("Bradedex Live UserId not set !", Answer.Messages(2))
            Assert.Contains("Bradedex Ring Letter Settings", Answer.Messages(3))
        End Using
        ' None of the clicks entered a bird.
        Assert.Empty(Saved())
    End Sub

    <Fact>
    Public Sub AFlightRunningToTheLastLineOfTheDownloadIsEntered()
        ' Without the END line, flight 1 runs to the end of the file, and its two birds are still
        ' entered.
        Using ServeBasketing("")
            Form.RaceNoNumericUpDown.Value = 1
            Form.AddFomLiveButton.PerformClick()
        End Using
        Assert.Equal(2, Saved().Count)
    End Sub

    <Fact>
    Public Sub AnEntryTheDatabaseRefusesIsDroppedAndTheNextOnesAreSaved()
        ' The same bird entered in the race meanwhile by another copy of the program.
        Dim Other As New FensaVex.DataSet1
        ' The partly filled row is accepted without the dataset's constraint checks.
        Other.EnforceConstraints = False
        Dim Entry = Other.RacesFlown.NewRacesFlownRow
        Entry.BandNo = "SAPRA 24 101"
        Entry.RaceName = "Kroonstad"
        Entry.RaceDate = #5/4/2024#
        Other.RacesFlown.AddRacesFlownRow(Entry)
        ' The database now already holds SAPRA 24 101 for this race.
        Call New RacesFlownTableAdapter().Update(Other.RacesFlown)
        Using Server = ServeBasketing(), Answer As New DialogAnswerer(DialogResult.OK)
            Form.RaceNoNumericUpDown.Value = 1
            ' The download's 101 collides with the row written above. These steps end with two
            ' messages, and the saved entries are the three SAPRA bands.
            Form.AddFomLiveButton.PerformClick()
            Form.Button17.PerformClick()
            Form.RacesRacesFlownBindingSource.Position = Form.RacesRacesFlownBindingSource.Find("BandNo", "SAPRA 24 102")
            ' An edit on 102 made after the refused row still reaches the database.
            Raise.Event(Form.NomCheckBox, "Click")
            Assert.Equal(2, Answer.Messages.Count)
        End Using
        Assert.Equal({"SAPRA 23 103", "SAPRA 24 101", "SAPRA 24 102"}, Saved().Select(Function(r) r.BandNo).OrderBy(Function(b) b).ToArray)
        Assert.True(Saved().Single(Function(r) r.BandNo = "SAPRA 24 102").Nom)
    End Sub
End Class

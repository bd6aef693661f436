' The Races page (TabPage3), through the program's own Form1 as My.Forms holds it.
Public Class RacesPageTests
    Implements IDisposable

    ''' <summary>
    ''' Form1 as My.Forms holds it. Dispose drops it, so a restart gets a new form.
    ''' </summary>
    Private Form As FensaVex.Form1

    ''' <summary>
    ''' Starts on an empty data directory and opens the third tab, the Races page.
    ''' </summary>
    Public Sub New()
        TestLoft.NewDataDirectory()
        Form = FensaVex.My.MyProject.Forms.Form1
        Form.Show()
        Form.TabControl1.SelectedIndex = 2
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        FensaVex.My.MyProject.Forms.Form1 = Nothing
    End Sub

    ''' <summary>
    ''' A fresh read of the races and flown rows, independent of the form.
    ''' </summary>
    Private Shared Function Saved() As FensaVex.DataSet1
        Dim Data As New FensaVex.DataSet1
        Call New RacesTableAdapter().Fill(Data.Races)
        Call New RacesFlownTableAdapter().Fill(Data.RacesFlown)
        Return Data
    End Function

    ''' <summary>
    ''' An empty Distance leaves the distance box blank. Button9 adds a race from whatever the boxes
    ''' hold.
    ''' </summary>
    Private Sub AddRace(ByVal Name As String, ByVal Day As Date, Optional ByVal Distance As String = "")
        Form.RaceNameTxt.Text = Name
        Form.RaceDateTimePicker.Value = Day
        Form.DistanceTxt.Text = Distance
        Form.Button9.PerformClick()
    End Sub

    ' Seeds two races of one name in two seasons, each with a bird flown, and starts afresh.
    Private Sub SeedTwoSeasons()
        Dim Data As New FensaVex.DataSet1
        Data.Races.AddRacesRow("Kimberley", #5/4/2024#, 450, 0, 0, 0, "", 0, False)
        Data.Races.AddRacesRow("Kimberley", #5/3/2025#, 450, 0, 0, 0, "", 0, False)
        ' Each pair is a band and the date of the Kimberley race it flew.
        For Each Flown In {("ZA 24 1", #5/4/2024#), ("ZA 25 9", #5/3/2025#)}
            Dim Row = Data.RacesFlown.NewRacesFlownRow
            Row.BandNo = Flown.Item1
            Row.RaceName = "Kimberley"
            Row.RaceDate = Flown.Item2
            Data.RacesFlown.AddRacesFlownRow(Row)
        Next
        Call New RacesTableAdapter().Update(Data.Races)
        Call New RacesFlownTableAdapter().Update(Data.RacesFlown)
        ' Restarts so that the new form loads the seeded rows.
        Dispose()
        Form = FensaVex.My.MyProject.Forms.Form1
        Form.Show()
        Form.TabControl1.SelectedIndex = 2
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub AddedRacesAreListedAndStayAfterARestart()
        AddRace("Kroonstad", #4/5/2025#, "212.5")
        AddRace("Bloemfontein", #4/12/2025#)
        Assert.Equal(2, Form.RacesDataGridView.Rows.Count)
        ' Adding a race clears the name box for the next one.
        Assert.Equal("", Form.RaceNameTxt.Text)
        Dispose()
        Form = FensaVex.My.MyProject.Forms.Form1
        Form.Show()
        Application.DoEvents()
        ' After the restart the races come back in the order they were added, and the typed 212.5
        ' is kept as the distance.
        Assert.Equal({"Kroonstad", "Bloemfontein"}, Form.RacesDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value.ToString).ToArray)
        Assert.Equal(212.5D, Saved().Races.FindByRaceNameRaceDate("Kroonstad", #4/5/2025#).RaceDistance)
    End Sub

    <Fact>
    Public Sub AnEmptyNameABadValueAndATwiceAddedRaceAreRefused()
        Using Answer As New DialogAnswerer(DialogResult.OK)
            ' A name of one space is refused as empty, text in the distance box as not a number,
            ' and the second identical name and date as already existing; only the first valid add
            ' is saved.
            AddRace(" ", #4/5/2025#)
            AddRace("Kroonstad", #4/5/2025#, "abc")
            AddRace("Kroonstad", #4/5/2025#)
            AddRace("Kroonstad", #4/5/2025#)
            Assert.Equal({"Enter the Race Name !", "Race Distance must be a number !", "Race Already Exists !"}, Answer.Messages.Select(Function(m) m.Trim).ToArray)
        End Using
        Assert.Equal(1, Saved().Races.Count)
    End Sub

    <Fact>
    Public Sub EachBoxRefusesWhatItsColumnCantHold()
        AddRace("Kroonstad", #4/5/2025#)
        Using Answer As New DialogAnswerer(DialogResult.OK)
            ' Each box gets a value its column cannot hold (256 is over 255, 40000 is over 32767,
            ' 51 characters is over 50) and must refuse it. It must then accept 12, which fits
            ' them all, and each refusal gives one message, nine in all.
            Dim Cases As (Box As Control, Bad As String)() = {(Form.DistanceTxt, "abc"), (Form.NomFeeTxt, "1e9"), (Form.AmountPerBirdTxt, "ten"),
                (Form.UnderSchemeTxt, "256"), (Form.TextBox3, "-1"), (Form.TextBox4, "x"), (Form.TextBox5, "x"), (Form.TextBox6, "40000"),
                (Form.WeatherComboBox, New String("w"c, 51))}
            For Each Item In Cases
                Item.Box.Text = Item.Bad
                Assert.True(Raise.Validating(Item.Box), Item.Box.Name)
                Item.Box.Text = "12"
                Assert.False(Raise.Validating(Item.Box), Item.Box.Name)
            Next
            Assert.Contains("Birds Under Scheme must be a whole number from 0 to 255 !", Answer.Messages.Select(Function(m) m.Trim))
            Assert.Contains("Temperature must be a whole number from -32768 to 32767 !", Answer.Messages.Select(Function(m) m.Trim))
            Assert.Contains("Weather must be at most 50 characters !", Answer.Messages.Select(Function(m) m.Trim))
            Assert.Equal(9, Answer.Messages.Count)
        End Using
    End Sub

    <Fact>
    Public Sub RaceDayIsSavedAndATypedWeatherJoinsTheList()
        AddRace("Kroonstad", #4/5/2025#)
        ' TextBox6 is the temperature box, as the saved 24 shows. ValidateChildren runs validation
        ' on every box before Button10 saves.
        Form.TextBox6.Focus()
        Form.TextBox6.Text = "24"
        Form.ValidateChildren()
        Form.Button10.PerformClick()
        Assert.Equal(24S, Saved().Races(0).Temperature)
        Form.WeatherComboBox.Text = "Fog"
        Form.ValidateChildren()
        ' A weather not yet in the list is added to it on Validated and saved with the race.
        Raise.Event(Form.WeatherComboBox, "Validated")
        Assert.Contains("Fog", Form.WeatherComboBox.Items.Cast(Of String))
        Assert.Equal("Fog", Saved().Races(0).Weather)
    End Sub

    <Fact>
    Public Sub DeleteWaitsForTheTickAsksFirstAndTakesTheFlownRows()
        SeedTwoSeasons()
        ' Delete stays disabled until CheckBox1 is ticked.
        Assert.False(Form.DeleteRaceBtn.Enabled)
        Form.CheckBox1.Checked = True
        Using New DialogAnswerer(DialogResult.No)
            Form.DeleteRaceBtn.PerformClick()
        End Using
        Assert.Equal(2, Saved().Races.Count)
        Using New DialogAnswerer(DialogResult.Yes)
            ' Yes deletes the current race, the 2024 one, together with its flown row. The 2025
            ' race and its bird stay, and the button is disabled again.
            Form.DeleteRaceBtn.PerformClick()
        End Using
        Dim Data = Saved()
        Assert.Equal(#5/3/2025#, Data.Races.Single.RaceDate)
        Assert.Equal("ZA 25 9", Data.RacesFlown.Single.BandNo)
        Assert.False(Form.DeleteRaceBtn.Enabled)
    End Sub

    <Fact>
    Public Sub EnteringOffersTheWeathersUsedAndLeavingSavesEdits()
        SeedTwoSeasons()
        ' The weather is set directly on the current row. Entering the page adds it to the list,
        ' and leaving the page saves it.
        CType(Form.RacesBindingSource.Current, DataRowView)("Weather") = "Drizzle"
        Raise.Event(Form.TabPage3, "Enter")
        Assert.Contains("Drizzle", Form.WeatherComboBox.Items.Cast(Of String))
        Raise.Event(Form.TabPage3, "Leave")
        Assert.Equal("Drizzle", Saved().Races.FindByRaceNameRaceDate("Kimberley", #5/4/2024#).Weather)
    End Sub

    <Fact>
    Public Sub PrintShowsTheSelectedRacesBirdsInTheReportsWindow()
        SeedTwoSeasons()
        ' Position 1 is the 2025 race, whose only flown bird is ZA 25 9.
        Form.RacesBindingSource.Position = 1
        Form.PrintRaceRprtBtn.PerformClick()
        Dim Shown = FensaVex.My.MyProject.Forms.Reports.CrystalReportViewer1.ShownText
        FensaVex.My.MyProject.Forms.Reports.Close()
        Assert.Contains("BandNo1: ZA 25 9", Shown)
        Assert.DoesNotContain("ZA 24 1", Shown)
    End Sub
End Class

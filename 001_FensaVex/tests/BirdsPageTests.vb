' The Birds page (TabPage1), through the program's own Form1 as My.Forms holds it.
Public Class BirdsPageTests
    Implements IDisposable

    ''' <summary>
    ''' This is the My.Forms default instance. Dispose sets it to Nothing, which disposes it, so the
    ''' next test's constructor gets a fresh Form1.
    ''' </summary>
    Private Form As FensaVex.Form1
    Private Folder As String

    ''' <summary>
    ''' Three birds are saved before the form is shown: ZA 24 1, a cock in the Widowhood team; ZA 24
    ''' 2, a hen; and ZA 24 3, a cock. Colour BC and team Widowhood are added so that validation
    ''' accepts them. DoEvents lets the form's load run before any test acts.
    ''' </summary>
    Public Sub New()
        Folder = TestLoft.NewDataDirectory()
        Dim Data As New FensaVex.DataSet1
        TestLoft.AddBird(Data, "ZA 24 1", "", "", "C").Team = "Widowhood"
        TestLoft.AddBird(Data, "ZA 24 2", "", "", "H")
        TestLoft.AddBird(Data, "ZA 24 3", "", "", "C")
        Data.BirdColour.AddBirdColourRow("BC")
        Data.RaceTeam.AddRaceTeamRow("Widowhood")
        Call New BirdsTableAdapter().Update(Data.Birds)
        Call New BirdColourTableAdapter().Update(Data.BirdColour)
        Call New RaceTeamTableAdapter().Update(Data.RaceTeam)
        Form = FensaVex.My.MyProject.Forms.Form1
        Form.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        FensaVex.My.MyProject.Forms.Form1 = Nothing
    End Sub

    ''' <summary>
    ''' The rows are read back through a new DataSet and adapter, so assertions see what reached
    ''' storage rather than the form's in-memory rows.
    ''' </summary>
    Private Shared Function Saved() As FensaVex.DataSet1.BirdsDataTable
        Dim Data As New FensaVex.DataSet1
        Call New BirdsTableAdapter().Fill(Data.Birds)
        Return Data.Birds
    End Function

    <Fact>
    Public Sub ShowsTheFirstBirdAndMovesThroughTheLoft()
        Assert.Equal("ZA 24 1", Form.BandNoTextBox.Text)
        Form.NextBtn.PerformClick()
        Assert.Equal("ZA 24 2", Form.BandNoTextBox.Text)
        Form.PreviousBtn.PerformClick()
        Assert.Equal("ZA 24 1", Form.BandNoTextBox.Text)
    End Sub

    <Fact>
    Public Sub AddedBirdIsSavedAndABadBandIsRefused()
        ' The first Add takes ZA 25 7 and the second takes "nonsense", which brings up the
        ' band-format message, leaving the form on ZA 25 7.
        Using Answer As New DialogAnswerer(DialogResult.OK, "ZA 25 7", "nonsense")
            Form.AddBirdBtn.PerformClick()
            Form.AddBirdBtn.PerformClick()
            Assert.Contains(Answer.Messages, Function(m) m.Contains("letters, year and number, e.g."))
        End Using
        Assert.Equal("ZA 25 7", Form.BandNoTextBox.Text)
        Form.BirdNameTextBox.Text = "Rocket"
        Form.ValidateChildren()
        ' Changing tab must save the pending name, because Saved reads from storage. The band ZA
        ' 25 7 gives RingNoVal 7, its last part.
        Form.TabControl1.SelectedIndex = 1
        Application.DoEvents()
        Dim Bird = Saved().Single(Function(b) b.BandNo = "ZA 25 7")
        Assert.Equal("Rocket", Bird.BirdName)
        Assert.Equal(7, Bird.RingNoVal)
    End Sub

    <Fact>
    Public Sub DeleteAsksFirst()
        ' Answering No leaves all three rows, and Yes removes ZA 24 1, the bird then shown.
        Using New DialogAnswerer(DialogResult.No)
            Form.DeleteBirdBtn.PerformClick()
        End Using
        Assert.Equal(3, Saved.Count)
        Using New DialogAnswerer(DialogResult.Yes)
            Form.DeleteBirdBtn.PerformClick()
        End Using
        Assert.False(Saved.Any(Function(b) b.BandNo = "ZA 24 1"))
    End Sub

    <Fact>
    Public Sub SearchesSetSireAndDamAndTheListsHoldCocksAndHens()
        ' Position 2 is ZA 24 3. In the cock list sorted by band its first row is ZA 24 1, and ZA
        ' 24 2 is the only hen, so the Dam search picks it without choosing a cell.
        Form.BirdsBindingSource1.Position = 2
        Using New FormDriver(GetType(FensaVex.SearchBird), Sub(f)
                                                             Dim Search = CType(f, FensaVex.SearchBird)
                                                             Search.DataGridView1.CurrentCell = Search.DataGridView1.Rows(0).Cells(0)
                                                             Search.SelectBtn.PerformClick()
                                                         End Sub)
            Form.SearchSireBtn.PerformClick()
        End Using
        Using New FormDriver(GetType(FensaVex.SearchBird), Sub(f) CType(f, FensaVex.SearchBird).SelectBtn.PerformClick())
            Form.SearchDamBtn.PerformClick()
        End Using
        Assert.Equal({"ZA 24 1", "ZA 24 2"}, {Form.CocksComboBox.Text, Form.HensComboBox.Text})
        Raise.Validating(Form.CocksComboBox)
        Raise.Validating(Form.HensComboBox)
        Form.Button2.PerformClick()
        Dim Bird = Saved().Single(Function(b) b.BandNo = "ZA 24 3")
        Assert.Equal("ZA 24 1", Bird.Sire)
        Assert.Equal("ZA 24 2", Bird.Dam)

        ' ZA 24 3 is a cock but is current, so it is not offered as its own sire. The lists hold
        ' only ZA 24 1 and ZA 24 2.
        Raise.Event(Form.CocksComboBox, "DropDown")
        Assert.Equal({"ZA 24 1"}, Form.CocksComboBox.Items.Cast(Of String).ToArray)
        Raise.Event(Form.HensComboBox, "DropDown")
        Assert.Equal({"ZA 24 2"}, Form.HensComboBox.Items.Cast(Of String).ToArray)
    End Sub

    <Fact>
    Public Sub PhotoLoadsEnlargesAndDeletes()
        ' The width of 40 proves the 40 by 30 picture written here is the one loaded.
        Dim Picture = Path.Combine(Folder, "bird.png")
        Using Bitmap As New Drawing.Bitmap(40, 30)
            Bitmap.Save(Picture, Drawing.Imaging.ImageFormat.Png)
        End Using
        Using New DialogAnswerer(DialogResult.OK, Picture)
            Form.Button1.PerformClick()
        End Using
        Assert.Equal(40, Form.PictureBox1.Image.Width)
        Assert.NotNull(Saved().Single(Function(b) b.BandNo = "ZA 24 1").FotoBird)

        Dim Enlarged As Drawing.Image = Nothing
        Using New FormDriver(GetType(FensaVex.Photo), Sub(f)
                                                        Enlarged = CType(f, FensaVex.Photo).PictureBox1.Image
                                                        f.Close()
                                                    End Sub)
            Raise.Event(Form.PictureBox1, "Click")
        End Using
        ' Assert.Same checks that the Photo window is handed the very Image object, not a copy.
        Assert.Same(Form.PictureBox1.Image, Enlarged)

        Form.DeletePhoto1Btn.PerformClick()
        Assert.Null(Form.PictureBox1.Image)
        Assert.True(Saved().Single(Function(b) b.BandNo = "ZA 24 1").IsFotoBirdNull)
    End Sub

    <Fact>
    Public Sub AFileThatIsNotAPictureLeavesThePhotoAndSaysSo()
        Dim NotAPicture = Path.Combine(Folder, "bird.txt")
        File.WriteAllText(NotAPicture, "Blue Bar cock")
        Using Answer As New DialogAnswerer(DialogResult.OK, NotAPicture)
            Form.Button1.PerformClick()
            Assert.Contains(Answer.Messages, Function(m) m.Contains("is not a picture"))
        End Using
        Assert.Null(Form.PictureBox1.Image)
        ' Form.DataSet1 is checked instead of Saved, because a refused file must leave even the
        ' in-memory row without a photo.
        Assert.True(Form.DataSet1.Birds.Single(Function(b) b.BandNo = "ZA 24 1").IsFotoBirdNull)
    End Sub

    <Fact>
    Public Sub StockBirdClearsTeamAndLocksReasonOutOfLoftUnlocksIt()
        Form.TeamComboBox.Text = "Widowhood"
        Form.StockBirdRadioButton.Checked = True
        Assert.Equal("", Form.TeamComboBox.Text)
        Assert.True(Form.NotInLoftReasonTextBox.ReadOnly)
        Form.NotInLoftRadioButton.Checked = True
        ' The reason box is read-only except while Not in loft is chosen.
        Assert.False(Form.NotInLoftReasonTextBox.ReadOnly)
    End Sub

    ' Only the chosen button is validated, as when the user clicks it and then Save.
    <Fact>
    Public Sub TheStatusChosenIsTheOneSavedWithTheTeamItCleared()
        ' Each pass saves one status and expects exactly that one flag set. After the first pass,
        ' Stock bird has cleared Widowhood, so Team stays empty even for the race bird.
        For Each Chosen In {Form.StockBirdRadioButton, Form.NotInLoftRadioButton, Form.RaceBirdRadioButton}
            Chosen.PerformClick()
            Raise.Validating(Chosen)
            Form.Button2.PerformClick()
            Dim Bird = Saved().Single(Function(b) b.BandNo = "ZA 24 1")
            Assert.Equal({Chosen Is Form.StockBirdRadioButton, Chosen Is Form.RaceBirdRadioButton, Chosen Is Form.NotInLoftRadioButton}, {Bird.StockBird, Bird.RaceBird, Bird.NotInLoft})
            Assert.Equal("", Bird("Team").ToString)
        Next
    End Sub

    <Fact>
    Public Sub ValidatingRefusesWithAMessage()
        Using Answer As New DialogAnswerer(DialogResult.OK)
            Form.BirdColourComboBox.Text = "PINK"
            ' Raise.Validating returns True when the value is refused. The five refusals are PINK
            ' as colour, ZA 24 2 (a hen) as cock, ZA 24 3 (a cock) as hen, Nobody as team, and
            ' Widowhood for a stock bird, each with one message.
            Assert.True(Raise.Validating(Form.BirdColourComboBox))
            Form.BirdColourComboBox.Text = "BC"
            Assert.False(Raise.Validating(Form.BirdColourComboBox))

            Form.CocksComboBox.Text = "ZA 24 2"
            Assert.True(Raise.Validating(Form.CocksComboBox))
            Form.CocksComboBox.Text = "ZA 24 3"
            Assert.False(Raise.Validating(Form.CocksComboBox))
            Form.HensComboBox.Text = "ZA 24 3"
            Assert.True(Raise.Validating(Form.HensComboBox))

            Form.RaceBirdRadioButton.Checked = True
            Form.TeamComboBox.Text = "Nobody"
            Assert.True(Raise.Validating(Form.TeamComboBox))
            Form.TeamComboBox.Text = "Widowhood"
            Assert.False(Raise.Validating(Form.TeamComboBox))
            Form.StockBirdRadioButton.Checked = True
            Form.TeamComboBox.Text = "Widowhood"
            Assert.True(Raise.Validating(Form.TeamComboBox))
            Assert.Equal(5, Answer.Messages.Count)
        End Using
    End Sub

    <Fact>
    Public Sub SexIsUpperCasedAndANewStrainJoinsTheList()
        ' Leave trims and upper-cases the sex, so " h" becomes "H". After validation the new
        ' strain Janssen is stored in BirdStrain.
        Form.SexTextBox.Text = " h"
        Raise.Event(Form.SexTextBox, "Leave")
        Assert.Equal("H", Form.SexTextBox.Text)
        Form.StrainComboBox.Text = "Janssen"
        Form.ValidateChildren()
        Raise.Event(Form.StrainComboBox, "Validated")
        Dim Strains As New FensaVex.DataSet1
        Call New BirdStrainTableAdapter().Fill(Strains.BirdStrain)
        Assert.NotNull(Strains.BirdStrain.FindByStrain("Janssen"))
        Assert.Equal("H", Saved().Single(Function(b) b.BandNo = "ZA 24 1").Sex)
    End Sub

    <Fact>
    Public Sub ChangedBandIsFollowedByYoungAndRaces()
        ' ZA 24 3 is given sire ZA 24 1 only in memory, and the band of ZA 24 1 then changes to ZA
        ' 20 11. After the save, the young bird's Sire follows the change and RingNoVal becomes
        ' 11.
        Form.BirdsBindingSource1.Position = 2
        CType(Form.BirdsBindingSource1.Current, DataRowView)("Sire") = "ZA 24 1"
        Form.BirdsBindingSource1.Position = 0
        Form.BirdNameTextBox.Text = "Rocket"
        Raise.Validating(Form.BirdNameTextBox)
        Using New DialogAnswerer(DialogResult.OK, "ZA 20 11")
            Form.ChangeBandNoBtn.PerformClick()
        End Using
        Assert.Equal("ZA 20 11", Form.BandNoTextBox.Text)
        Raise.Validating(Form.BandNoTextBox)
        Form.Button2.PerformClick()
        Dim Birds = Saved()
        Assert.Equal("ZA 20 11", Birds.Single(Function(b) b.BandNo = "ZA 24 3").Sire)
        Assert.Equal(11, Birds.Single(Function(b) b.BandNo = "ZA 20 11").RingNoVal)
    End Sub

    ' The Settings page's lists keep a current row of their own.
    <Fact>
    Public Sub SettingsListsLeaveTheBirdsValuesAsTheyWere()
        Form.TabControl1.SelectedTab = Form.TabPage2
        For Each L In {(Form.NewBirdColourTxt, Form.AddColourBtn, Form.BirdColourDataGridView), (Form.NewEyeColourTxt, Form.AddEyeColourBtn, Form.EyeColourDataGridView),
                       (Form.NewStrainTxt, Form.AddStrainBtn, Form.BirdStrainDataGridView), (Form.NewTeamTxt, Form.AddTeamBtn, Form.RaceTeamDataGridView)}
            ' ZZ is added to each list and the grid's current cell is moved onto it. The bird must
            ' still save its original BC, empty eye colour, empty strain and Widowhood.
            L.Item1.Text = "ZZ"
            L.Item2.PerformClick()
            L.Item3.CurrentCell = L.Item3.Rows(L.Item3.RowCount - 1).Cells(0)
        Next
        Form.TabControl1.SelectedTab = Form.TabPage1
        Form.ValidateChildren()
        Form.Button2.PerformClick()
        Dim Bird = Saved().Single(Function(b) b.BandNo = "ZA 24 1")
        Assert.Equal({"BC", "", "", "Widowhood"}, {Bird.BirdColour, Bird("EyeColour").ToString, Bird("Strain").ToString, Bird.Team})
    End Sub
End Class

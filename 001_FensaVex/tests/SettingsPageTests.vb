' The Settings page (TabPage2) and the File and Tools menus, through the program's own Form1.
Public Class SettingsPageTests
    Implements IDisposable

    ''' <summary>
    ''' The program's default Form1 instance, created and shown by the constructor; Dispose sets it
    ''' to Nothing so the next test's constructor gets a new one.
    ''' </summary>
    Private Form As FensaVex.Form1
    ''' <summary>
    ''' Snapshot of every setting, keyed "1" or "2" plus the setting name, so a name used in both
    ''' Settings1 and Settings2 doesn't collide.
    ''' </summary>
    Private ReadOnly Kept As New Dictionary(Of String, Object)

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets its own data directory. The
    ''' order matters: the DataDirectory is set before any connection, the seed row is saved before
    ''' Form1 exists, and the form loads last so it reads that database.
    ''' </summary>
    Public Sub New()
        TestLoft.NewDataDirectory()
        For Each Setting As Configuration.SettingsProperty In FensaVex.Settings1.Default.Properties
            Kept("1" & Setting.Name) = FensaVex.Settings1.Default(Setting.Name)
        Next
        For Each Setting As Configuration.SettingsProperty In FensaVex.Settings2.Default.Properties
            Kept("2" & Setting.Name) = FensaVex.Settings2.Default(Setting.Name)
        Next
        Dim Data As New FensaVex.DataSet1
        ' One bird colour, "BC", is saved first; later assertions expect exactly this row to
        ' remain after adds, deletes and restores.
        Data.BirdColour.AddBirdColourRow("BC")
        Call New BirdColourTableAdapter().Update(Data.BirdColour)
        Form = FensaVex.My.MyProject.Forms.Form1
        Form.Show()
        ' Selecting the Settings page and pumping messages makes its controls shown before any
        ' test works them.
        Form.TabControl1.SelectedTab = Form.TabPage2
        Application.DoEvents()
    End Sub

    ' The settings file is the user's and shared by every run: the old values go back.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Mono keeps a font or colour dialog's window open (hidden, modal) until the dialog goes.
        Form.FontDialog1.Dispose()
        Form.ColorDialog1.Dispose()
        ' Assigning Nothing to a My.Forms default instance disposes it, so neither form carries
        ' over into the next test.
        FensaVex.My.MyProject.Forms.Form1 = Nothing
        FensaVex.My.MyProject.Forms.SpecialContactInfo = Nothing
        ' Tests change settings that the program saves to the user's file; writing the snapshot
        ' back and saving restores that file for later runs.
        For Each Setting As Configuration.SettingsProperty In FensaVex.Settings1.Default.Properties
            FensaVex.Settings1.Default(Setting.Name) = Kept("1" & Setting.Name)
        Next
        For Each Setting As Configuration.SettingsProperty In FensaVex.Settings2.Default.Properties
            FensaVex.Settings2.Default(Setting.Name) = Kept("2" & Setting.Name)
        Next
        FensaVex.Settings1.Default.Save()
        FensaVex.Settings2.Default.Save()
    End Sub

    ''' <summary>
    ''' Fills fresh tables through new adapters straight from the database, not from the form's
    ''' DataSet1, so assertions see only what was actually written.
    ''' </summary>
    Private Shared Function Saved() As FensaVex.DataSet1
        Dim Data As New FensaVex.DataSet1
        Call New BirdColourTableAdapter().Fill(Data.BirdColour)
        Call New EyeColourTableAdapter().Fill(Data.EyeColour)
        Call New BirdStrainTableAdapter().Fill(Data.BirdStrain)
        Call New RaceTeamTableAdapter().Fill(Data.RaceTeam)
        Call New FancierInfoTableAdapter().Fill(Data.FancierInfo)
        Return Data
    End Function

    ' A setting as a new instance reads it from the user's settings file, as after a restart.
    Private Shared Function InFile(ByVal Settings As Configuration.ApplicationSettingsBase, ByVal Name As String) As Object
        ' CreateInstance with True also accepts a non-public constructor. The Object result is
        ' late-bound, which lets callers read .Size or .ToArgb directly.
        Return CType(Activator.CreateInstance(Settings.GetType, True), Configuration.ApplicationSettingsBase)(Name)
    End Function

    ' Text typed into a bound box, which its binding takes when the box is left.
    Private Shared Sub Typed(ByVal Box As TextBox, ByVal Text As String)
        Box.Text = Text
        ' The Cancel result is ignored here; the tests only need the binding to take the text.
        Raise.Validating(Box)
    End Sub

    ' Works Mono's font dialog (picks a size from its list) or colour dialog (clicks a base colour),
    ' then OK.
    Private Shared Function DialogChoosing(ByVal Choose As Action(Of Form)) As FormDriver
        ' Mono's font and colour dialogs run as this non-public nested form type, found by
        ' reflection. FormDriver then waits for a visible form of exactly this type.
        Dim Kind = GetType(CommonDialog).GetNestedType("DialogForm", Reflection.BindingFlags.NonPublic)
        Return New FormDriver(Kind, Sub(f)
                                        Choose(f)
                                        ' OK is clicked only after Choose, so the dialog returns
                                        ' the choice just made.
                                        f.Controls.OfType(Of Button).First(Function(b) b.Text = "OK").PerformClick()
                                    End Sub)
    End Function

    Private Shared Function FontSize(ByVal Size As String) As FormDriver
        Return DialogChoosing(Sub(f)
                                  Dim Sizes = f.Controls.OfType(Of ListBox).First
                                  ' The first ListBox is taken as the size list. For "12" it
                                  ' selects the item whose text is "12"; a size not listed gives
                                  ' index -1, which leaves nothing selected.
                                  Sizes.SelectedIndex = Sizes.Items.Cast(Of Object).ToList.FindIndex(Function(i) i.ToString = Size)
                              End Sub)
    End Function

    Private Shared Function BaseColour(ByVal Index As Integer) As FormDriver
        ' Index picks a child of the base colour grid; the test only relies on it differing from
        ' the current heading colour.
        Return DialogChoosing(Sub(f) Raise.Event(f.Controls.Cast(Of Control).First(Function(c) c.GetType.Name = "BaseColorControl").Controls(Index), "Click"))
    End Function

    <Fact>
    Public Sub EachListAddsAndDeletesAndTheBirdsPageOffersIt()
        ' Each tuple holds the entry box, the Add button, the Delete button, the Birds page combo,
        ' the text typed, and the text expected after Leave. For example, " rc" is expected to
        ' become "RC", and "Pearl " to become "Pearl".
        Dim Lists = {(Form.NewBirdColourTxt, Form.AddColourBtn, Form.DelColourBtn, Form.BirdColourComboBox, " rc", "RC"),
                     (Form.NewEyeColourTxt, Form.AddEyeColourBtn, Form.DelEyeColourBtn, Form.EyeColourComboBox, "Pearl ", "Pearl"),
                     (Form.NewStrainTxt, Form.AddStrainBtn, Form.DelStrainBtn, Form.StrainComboBox, " Janssen", "Janssen"),
                     (Form.NewTeamTxt, Form.AddTeamBtn, Form.DelTeamBtn, Form.TeamComboBox, "Widowhood", "Widowhood")}
        For Each L In Lists
            L.Item1.Text = L.Item5
            Raise.Event(L.Item1, "Leave")
            Assert.Equal(L.Item6, L.Item1.Text)
            L.Item2.PerformClick()
            ' The combo's items are DataRowViews whose first column is the entry.
            Assert.Contains(L.Item6, L.Item4.Items.Cast(Of DataRowView).Select(Function(r) r(0).ToString))
        Next
        Dim Data = Saved()
        Assert.NotNull(Data.BirdColour.FindByBirdColour("RC"))
        Assert.NotNull(Data.EyeColour.FindByEyeColour("Pearl"))
        Assert.NotNull(Data.BirdStrain.FindByStrain("Janssen"))
        Assert.NotNull(Data.RaceTeam.FindByTeamName("Widowhood"))

        ' The Delete buttons run in the same order the entries were added.
        For Each L In Lists
            L.Item3.PerformClick()
        Next
        Data = Saved()
        ' Only the seeded "BC" may remain, and the other three tables must be back to empty.
        Assert.Equal({"BC"}, Data.BirdColour.Select(Function(r) r.BirdColour).ToArray)
        Assert.Equal(0, Data.EyeColour.Count + Data.BirdStrain.Count + Data.RaceTeam.Count)
    End Sub

    <Fact>
    Public Sub AnEmptyOrRepeatedEntryIsRefused()
        ' The first Add runs with an empty box. "bc" is then expected to become "BC" on Leave, so
        ' it duplicates the seed; both message texts are captured in order.
        Using Answer As New DialogAnswerer(DialogResult.OK)
            Form.AddColourBtn.PerformClick()
            Form.NewBirdColourTxt.Text = "bc"
            Raise.Event(Form.NewBirdColourTxt, "Leave")
            Form.AddColourBtn.PerformClick()
            Assert.Equal({"Type the new entry first !", "BC is already in the list !"}, Answer.Messages.ToArray)
        End Using
        Assert.Equal(1, Saved().BirdColour.Count)
    End Sub

    <Fact>
    Public Sub ANewLoftsFancierDetailsAndPoolsAreSaved()
        ' Enter and Validated on the group box bracket the edits, as focus moving in and out
        ' would. The save is expected to happen on Validated.
        Raise.Event(Form.GroupBox9, "Enter")
        Typed(Form.UnionNameTextBox, "Gauteng Union")
        Typed(Form.ClubNameTextBox, "Pretoria Club")
        Raise.Event(Form.GroupBox9, "Validated")
        Raise.Event(Form.GroupBox15, "Enter")
        Typed(Form.TownTextBox, "Pretoria")
        Typed(Form.Pool1NameTextBox, "Pool A")
        Typed(Form.Pool1ValTextBox, "10.5")
        Raise.Event(Form.GroupBox15, "Validated")
        ' Single checks that the new loft ends up with exactly one fancier row.
        Dim Fancier = Saved().FancierInfo.Single
        Assert.Equal("Gauteng Union", Fancier.UnionName)
        Assert.Equal("Pretoria Club", Fancier.ClubName)
        Assert.Equal("Pretoria", Fancier.Town)
        Assert.Equal("Pool A", Fancier.Pool1Name)
        Assert.Equal(10.5D, Fancier.Pool1Val)
    End Sub

    <Fact>
    Public Sub TheLoftNameTypedIsSavedAndOnTheNextNestboxCard()
        Raise.Event(Form.GroupBox10, "Enter")
        Typed(Form.TextBox1, "Blue Sky Loft")
        Raise.Event(Form.GroupBox10, "Validated")
        Assert.Equal("Blue Sky Loft", Saved().FancierInfo.Single.FancierName)
        Form.NestboxCardToolStripMenuItem.PerformClick()
        ' The report's text is read before Close, since closing disposes the Reports form.
        Dim Shown = FensaVex.My.MyProject.Forms.Reports.CrystalReportViewer1.ShownText
        FensaVex.My.MyProject.Forms.Reports.Close()
        Assert.Contains("LoftName: Blue Sky Loft", Shown)
    End Sub

    <Fact>
    Public Sub BackupExportAndChipringFileEachOfferTheirOwnFileAfterTheOthers()
        Dim Folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "FensaVexSave" & Guid.NewGuid.ToString("N"))).FullName
        ' A first export with OK leaves SaveFileDialog1 set to another name, so the loop below
        ' shows that each job sets its own name rather than keeping the last one.
        Using New DialogAnswerer(DialogResult.OK, Path.Combine(Folder, "Loft.xml"))
            Form.ExportBirdButton.PerformClick()
        End Using
        Dim Offered As New List(Of String)
        ' Each job is cancelled, so nothing is written. After each, the shared dialog's name,
        ' extension and filter are recorded.
        For Each Job In New Action() {AddressOf Form.BackupDatabaseToolStripMenuItem.PerformClick, AddressOf Form.CreateChipringFileToolStripMenuItem.PerformClick, AddressOf Form.ExportBirdButton.PerformClick}
            Using New DialogAnswerer(DialogResult.Cancel)
                Job()
            End Using
            Offered.Add(Form.SaveFileDialog1.FileName & " " & Form.SaveFileDialog1.DefaultExt & " " & Form.SaveFileDialog1.Filter)
        Next
        Assert.Equal({"EldaVexData Backup.sdf sdf EldaVex database|*.sdf|All files|*.*", "Chipring.csv csv csv files (*.csv)|*.csv", "Birds.xml xml xml files (*.xml)|*.xml"}, Offered)
    End Sub

    <Fact>
    Public Sub LayoutFontsAndColoursAreKeptForThePrintedPedigree()
        ' The current heading colour, kept so the test can prove the colour dialog changed it.
        Dim Heading = FensaVex.Settings1.Default.HeadingColour
        Form.RadioButton2.Checked = True
        ' The driver must exist before the click, because the click blocks in the modal dialog
        ' while the driver's timer ticks inside its message loop.
        Using FontSize("12")
            Form.Button20.PerformClick()
        End Using
        Using BaseColour(3)
            Form.Button21.PerformClick()
        End Using
        ' The ratio of the second notes font to the first before the change. If they were 10 and
        ' 8, the ratio is 0.8, and after choosing 16 the second font should be 12.8 to one decimal
        ' place.
        Dim Notes2 = FensaVex.Settings1.Default.PedNotesFont2.Size / FensaVex.Settings1.Default.PedNotesFont1.Size
        Using FontSize("16")
            Form.PedigreeNotesToolStripMenuItem1.PerformClick()
        End Using
        Assert.Equal(12.0F, Form.Label22.Font.Size)
        Dim Chosen = Form.Label23.BackColor
        Assert.NotEqual(Heading.ToArgb, Chosen.ToArgb)

        Dim S1 = FensaVex.Settings1.Default
        ' RadioButton2 is expected to have stored Pedigree as 1.
        Assert.Equal(1, InFile(FensaVex.Settings2.Default, "Pedigree"))
        Assert.Equal(12.0F, InFile(S1, "LoftNameFont2").Size)
        Assert.Equal(Chosen.ToArgb, InFile(S1, "HeadingColour").ToArgb)
        Assert.Equal(16.0F, InFile(S1, "PedNotesFont1").Size)
        Assert.Equal(16 * Notes2, InFile(S1, "PedNotesFont2").Size, 1)
    End Sub

    <Fact>
    Public Sub SloganAndSpecialContactAreKept()
        Form.SloganTextBox.Text = "Bred to win"
        Raise.Event(Form.SloganTextBox, "Leave")
        ' The contact window is filled after Button25's click has returned, so the test does not
        ' wait on it.
        Form.Button25.PerformClick()
        Dim Contact = FensaVex.My.MyProject.Forms.SpecialContactInfo
        Contact.SpecialContactTextBox.Text = "J Smith, 1 Loft Rd"
        Contact.SpecialEmailTextBox.Text = "js@example.com"
        Contact.OKBtn.PerformClick()
        Assert.Equal("Bred to win", InFile(FensaVex.Settings2.Default, "Slogan"))
        Assert.Equal("J Smith, 1 Loft Rd", InFile(FensaVex.Settings2.Default, "SpecialContact"))
        Assert.Equal("js@example.com", InFile(FensaVex.Settings2.Default, "SpecialEmail"))
    End Sub

    <Fact>
    Public Sub LiveIdAndTokenAreKept()
        Form.LiveIdTextBox.Text = "loft77"
        ' The spaces are expected to be trimmed before the token is saved.
        Form.LiveTokenTextBox.Text = " tok-1 "
        Raise.Event(Form.GroupBox38, "Validated")
        Assert.Equal("loft77", InFile(FensaVex.Settings1.Default, "LiveID"))
        Assert.Equal("tok-1", InFile(FensaVex.Settings1.Default, "LiveToken"))
        ' Update from Live is expected to save a changed ID as well.
        Form.LiveIdTextBox.Text = "loft78"
        Form.UpdateFromLiveButton.PerformClick()
        Assert.Equal("loft78", InFile(FensaVex.Settings1.Default, "LiveID"))
    End Sub

    <Fact>
    Public Sub BackupIsRestoredAndCompactingKeepsTheData()
        Dim Backup = Path.Combine(Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "FensaVexBackup" & Guid.NewGuid.ToString("N"))).FullName, "Backup.sdf")
        Using New DialogAnswerer(DialogResult.OK, Backup)
            Form.BackupDatabaseToolStripMenuItem.PerformClick()
        End Using
        Assert.True(File.Exists(Backup))
        ' After the backup a second colour is added, so the database then holds two rows.
        Form.NewBirdColourTxt.Text = "RC"
        Form.AddColourBtn.PerformClick()
        ' Answering No to the restore must leave both rows; Yes must bring back only "BC", in the
        ' database and in the form's own DataSet1.
        Using New DialogAnswerer(DialogResult.No, Backup)
            Form.RestoreDatabaseToolStripMenuItem1.PerformClick()
        End Using
        Assert.Equal(2, Saved().BirdColour.Count)
        Using New DialogAnswerer(DialogResult.Yes, Backup)
            Form.RestoreDatabaseToolStripMenuItem1.PerformClick()
        End Using
        Assert.Equal({"BC"}, Saved().BirdColour.Select(Function(r) r.BirdColour).ToArray)
        Assert.Equal({"BC"}, Form.DataSet1.BirdColour.Select(Function(r) r.BirdColour).ToArray)
        Using Answer As New DialogAnswerer(DialogResult.OK)
            Form.CompactDatabaseToolStripMenuItem.PerformClick()
            Assert.Equal({"Database Compacted !"}, Answer.Messages.ToArray)
        End Using
        ' Compacting must keep the restored data unchanged.
        Assert.Equal({"BC"}, Saved().BirdColour.Select(Function(r) r.BirdColour).ToArray)
    End Sub

    <Fact>
    Public Sub AnActivationKeyIsKeptAndTheImportStillRefusesAsInATrial()
        ' The key is typed into the input box. It must be stored as UnlockCode, yet SWunlocked
        ' stays False and the import still shows the trial refusal.
        Using New DialogAnswerer(DialogResult.OK, "ABCD-1234")
            Form.ActivationToolStripMenuItem.PerformClick()
        End Using
        Assert.Equal("ABCD-1234", Saved().FancierInfo.Single.UnlockCode)
        Assert.False(FensaVex.SWunlocked)
        Using Answer As New DialogAnswerer(DialogResult.OK)
            Form.ImportBirdButton.PerformClick()
            Assert.Contains("Not allowed with a Trial Version", Answer.Messages.Single)
        End Using
    End Sub
End Class

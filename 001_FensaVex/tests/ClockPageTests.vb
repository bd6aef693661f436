' The Clock page (TabPage7), through the program's own Form1 as My.Forms holds it.
Public Class ClockPageTests
    Implements IDisposable

    ''' <summary>
    ''' Every test chooses this clock. The load button's caption is built from it, and a file whose
    ''' A1 names another clock is refused.
    ''' </summary>
    Private Const Clock As String = "Bradedex M1"
    ''' <summary>
    ''' Field initializers run before the constructor body, so this holds the setting as it was
    ''' before the constructor changed it, and Dispose can put it back.
    ''' </summary>
    Private ReadOnly OldClock As String = FensaVex.Settings2.Default.ClockUsed
    ''' <summary>
    ''' Set only by ShowForm, so a test must call ShowForm before touching Form.
    ''' </summary>
    Private Form As FensaVex.Form1

    Public Sub New()
        ' xUnit builds a new instance for each test, so each test runs against a new data
        ' directory of its own.
        TestLoft.NewDataDirectory()
        ' With a clock already chosen, ShowForm raises no warning. The first test blanks it to see
        ' the warning.
        FensaVex.Settings2.Default.ClockUsed = Clock
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList takes a copy first, because closing a form changes Application.OpenForms while it
        ' is being walked.
        For Each Shown In Application.OpenForms.OfType(Of FensaVex.Reports).ToList
            Shown.Close()
        Next
        ' Assigning Nothing disposes the default Form1, so the next access to My.Forms builds a
        ' new one. The first test relies on this to act out a restart.
        FensaVex.My.MyProject.Forms.Form1 = Nothing
        ' Puts back and saves the value read at construction, so the stored setting is left as it
        ' was found.
        FensaVex.Settings2.Default.ClockUsed = OldClock
        FensaVex.Settings2.Default.Save()
    End Sub

    ' Shows Form1 on the Clock page (a button works only where it can be seen).
    Private Sub ShowForm()
        Form = FensaVex.My.MyProject.Forms.Form1
        Form.Show()
        ' Lets the form's Load work, and any message it shows, run before the page is switched.
        Application.DoEvents()
        Form.TabControl1.SelectedTab = Form.TabPage7
        ' Lets the page switch finish so the page's controls are shown before a test clicks them.
        Application.DoEvents()
    End Sub

    ' Two races in the database: event 1 (birds A and B) and event 2 (bird C).
    Private Shared Sub SeedTwoRaces()
        Dim Data As New FensaVex.DataSet1
        ' Event numbers 1 and 2. The delete test checks that event 2 survives by this number.
        Dim One = Data.M1RacesFlown.AddM1RacesFlownRow("Race", #5/3/2025#, 1)
        Dim Two = Data.M1RacesFlown.AddM1RacesFlownRow("Race", #5/10/2025#, 2)
        ' The last argument is the race's row, which ties each bird to its race: two birds to
        ' event 1 and one to event 2.
        Data.M1RaceInfo.AddM1RaceInfoRow("ZA 24 1", "5/3/2025", "10:11:12", "BC", "C", 1, One)
        Data.M1RaceInfo.AddM1RaceInfoRow("ZA 24 2", "5/3/2025", "10:15:00", "BB", "H", 2, One)
        Data.M1RaceInfo.AddM1RaceInfoRow("ZA 24 3", "5/10/2025", "11:00:00", "BC", "C", 1, Two)
        ' Races are written before the birds whose rows point at them.
        Call New M1RacesFlownTableAdapter().Update(Data.M1RacesFlown)
        Call New M1RaceInfoTableAdapter().Update(Data.M1RaceInfo)
    End Sub

    Private Shared Function Saved() As FensaVex.DataSet1
        ' Reads both tables into a new DataSet1, so assertions see what reached the database
        ' rather than what the form holds in memory.
        Dim Data As New FensaVex.DataSet1
        Call New M1RacesFlownTableAdapter().Fill(Data.M1RacesFlown)
        Call New M1RaceInfoTableAdapter().Fill(Data.M1RaceInfo)
        Return Data
    End Function

    ' A race file as the clock writes it (the layout Form1.Clock.vb describes).
    Private Shared Function ClockFile(ByVal ClockName As String, ByVal EventNo As Integer, ParamArray Bands() As String) As String
        ' A GUID name keeps each generated file apart from every other.
        Dim FileName = Path.Combine(Path.GetTempPath(), Guid.NewGuid.ToString("N") & ".xlsx")
        Using Book As New ClosedXML.Excel.XLWorkbook
            Dim Sheet = Book.AddWorksheet("Race")
            ' A1 carries the clock name. Passing a different or blank name lets tests build files
            ' the program must refuse.
            Sheet.Cell(1, 1).Value = ClockName
            Sheet.Cell(2, 1).Value = "Event No"
            Sheet.Cell(2, 2).Value = EventNo
            Sheet.Cell(3, 1).Value = "Race Type"
            Sheet.Cell(3, 2).Value = "Race"
            Sheet.Cell(4, 1).Value = "Date Flown"
            Sheet.Cell(4, 2).Value = #6/7/2025#
            ' The headings go on row 6, leaving row 5 blank, and the birds follow from row 7.
            Dim Headings = {"Band No", "Clock Date", "Clock Time", "Colour", "Sex", "Position"}
            For Column = 1 To 6
                Sheet.Cell(6, Column).Value = Headings(Column - 1)
            Next
            ' Bird i gets clock time 9:30+i:05 and position i+1. For example, the second band (i =
            ' 1) gets 09:31:05 and position 2, which the load test checks.
            For i = 0 To Bands.Length - 1
                Sheet.Cell(7 + i, 1).Value = Bands(i)
                Sheet.Cell(7 + i, 2).Value = "2025/06/07"
                Sheet.Cell(7 + i, 3).Value = New TimeSpan(9, 30 + i, 5)
                ' The cell holds a TimeSpan shown as hh:mm:ss. The load test expects the saved
                ' ClockTime to be that text.
                Sheet.Cell(7 + i, 3).Style.NumberFormat.Format = "hh:mm:ss"
                Sheet.Cell(7 + i, 4).Value = "BC"
                Sheet.Cell(7 + i, 5).Value = "C"
                Sheet.Cell(7 + i, 6).Value = i + 1
            Next
            Book.SaveAs(FileName)
        End Using
        Return FileName
    End Function

    <Fact>
    Public Sub ANewUserIsWarnedAndTheChosenClockNamesTheLoadButton()
        ' A blank clock makes the form behave as on a first run, so the warning is expected during
        ' ShowForm.
        FensaVex.Settings2.Default.ClockUsed = ""
        Using Answer As New DialogAnswerer(DialogResult.OK)
            ShowForm()
            Assert.Contains(Answer.Messages, Function(m) m.Contains("you have to select the clock you use !"))
        End Using
        ' Index 0 must be the test's clock, since the next line expects choosing it to store it in
        ' ClockUsed.
        Form.UserClockComboBox.SelectedIndex = 0
        Assert.Equal(Clock, FensaVex.Settings2.Default.ClockUsed)

        ' After a restart the page shows the saved clock, with no warning.
        FensaVex.My.MyProject.Forms.Form1 = Nothing
        ' This builds a new Form1, because the old one was dropped just above. With ClockUsed now
        ' stored, no message may appear.
        Using Answer As New DialogAnswerer(DialogResult.OK)
            ShowForm()
            Assert.Empty(Answer.Messages)
        End Using
        Assert.Equal(Clock, Form.UserClockComboBox.Text)
        ' The caption embeds the chosen clock's name.
        Assert.Equal("Load New Race Data From Bradedex M1 XL File", Form.UpdateM1HistoryBtn.Text)
    End Sub

    <Fact>
    Public Sub LoadsARaceAndItsBirdsFromTheClocksFileOnlyOnce()
        ShowForm()
        ' A race file for event 7 with two birds.
        Dim FileName = ClockFile(Clock, 7, "ZA 25 10", "ZA 25 11")
        ' The answerer is handed OK and the file's name. The rows checked below must come from
        ' that file.
        Using New DialogAnswerer(DialogResult.OK, FileName)
            Form.UpdateM1HistoryBtn.PerformClick()
        End Using
        Dim Data = Saved()
        Dim Race = Data.M1RacesFlown.Single
        ' EventNo is a Short, so it is compared as 7S. A boxed Integer 7 would not equal a boxed
        ' Short 7.
        Assert.Equal({7S, #6/7/2025#, "Race"}, New Object() {Race.EventNo, Race.DateFlown, Race.RaceType})
        Dim Bird = Data.M1RaceInfo.Single(Function(b) b.BandNo = "ZA 25 11")
        ' Position goes through CStr so the whole bird fits one String array.
        Assert.Equal({"2025/06/07", "09:31:05", "BC", "C", "2"}, {Bird.ClockDate, Bird.ClockTime, Bird.Colour, Bird.Sex, CStr(Bird.Position)})
        Assert.Equal("7", Form.HiddenEventNoTextBox.Text)
        ' Lets the grid catch up with its binding before its rows are read.
        Application.DoEvents()
        Assert.Equal({"ZA 25 10", "ZA 25 11"}, Form.M1RaceInfoDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)).ToArray)

        ' The same file again: event 7 is already saved, so it is refused. Both the database and
        ' the form's DataSet keep one race and two birds.
        Using Answer As New DialogAnswerer(DialogResult.OK, FileName)
            Form.UpdateM1HistoryBtn.PerformClick()
            Assert.Contains(Answer.Messages, Function(m) m.Contains("Event 7 has already been loaded."))
        End Using
        ' Saved is called again here and reads the database afresh.
        Assert.Equal(2, Saved.M1RaceInfo.Count)
        Assert.Equal(1, Form.DataSet1.M1RacesFlown.Count)
    End Sub

    <Fact>
    Public Sub AValueItsColumnCantHoldLoadsNothingAndSaysSo()
        ShowForm()
        Dim FileName = ClockFile(Clock, 7, "ZA 25 10", "ZA 25 11")
        Using Book As New ClosedXML.Excel.XLWorkbook(FileName)
            ' Row 8 column D is the Colour cell of the second bird, the only bad value in the
            ' file.
            Book.Worksheet(1).Cell(8, 4).Value = "Blue Bar"
            Book.Save()
        End Using
        Using Answer As New DialogAnswerer(DialogResult.OK, FileName)
            Form.UpdateM1HistoryBtn.PerformClick()
            Assert.Contains(Answer.Messages, Function(m) m.Contains("Colour"))
        End Using
        ' Even the valid first bird is not kept, in the form's DataSet or in the database, so a
        ' file loads whole or not at all.
        Assert.Equal(0, Form.DataSet1.M1RacesFlown.Count + Form.DataSet1.M1RaceInfo.Count)
        Assert.Equal(0, Saved.M1RacesFlown.Count + Saved.M1RaceInfo.Count)
    End Sub

    <Fact>
    Public Sub AFileThatIsNotTheClocksOrNoClockChosenLoadsNothing()
        ShowForm()
        Dim OtherClock = ClockFile("Another Clock", 8, "ZA 25 10")
        ' A text file, not a workbook. It gets the same refusal as the file naming another clock.
        Dim NotAWorkbook = Path.Combine(Path.GetTempPath(), Guid.NewGuid.ToString("N") & ".txt")
        File.WriteAllText(NotAWorkbook, "10:11:12 ZA 25 10")
        For Each FileName In {OtherClock, NotAWorkbook}
            Using Answer As New DialogAnswerer(DialogResult.OK, FileName)
                Form.UpdateM1HistoryBtn.PerformClick()
                Assert.Contains(Answer.Messages, Function(m) m.Contains("This is not a Bradedex M1 XL File !"))
            End Using
        Next

        FensaVex.Settings2.Default.ClockUsed = ""
        ' With no clock chosen, the warning is the only message, even for a file whose A1 is blank
        ' too. The clock check therefore comes before the file is judged.
        Using Answer As New DialogAnswerer(DialogResult.OK, ClockFile("", 9, "ZA 25 10"))
            Form.UpdateM1HistoryBtn.PerformClick()
            Assert.Equal({"you have to select the clock you use !"}, Answer.Messages.ToArray)
        End Using
        ' None of the three refused files left a race behind.
        Assert.Equal(0, Saved.M1RacesFlown.Count)
    End Sub

    <Fact>
    Public Sub DeleteAsksFirstThenRemovesTheSelectedRaceWithItsBirds()
        SeedTwoRaces()
        ShowForm()
        ' Position 0 is event 1: after the delete, only event 2 remains.
        Form.M1RacesFlownBindingSource.Position = 0
        ' Answering No to the question leaves both races saved.
        Using New DialogAnswerer(DialogResult.No)
            Form.Button26.PerformClick()
        End Using
        Assert.Equal(2, Saved.M1RacesFlown.Count)

        Using New DialogAnswerer(DialogResult.Yes)
            Form.Button26.PerformClick()
        End Using
        ' Event 1 is gone along with both its birds, ZA 24 1 and ZA 24 2. Only event 2 and its
        ' bird ZA 24 3 remain.
        Dim Data = Saved()
        Assert.Equal(2S, Data.M1RacesFlown.Single.EventNo)
        Assert.Equal("ZA 24 3", Data.M1RaceInfo.Single.BandNo)
        Application.DoEvents()
        ' The grid now lists the birds of event 2, the only race left.
        Assert.Equal({"ZA 24 3"}, Form.M1RaceInfoDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)).ToArray)
    End Sub

    <Fact>
    Public Sub PrintsTheWholeHistoryOrTheSelectedRace()
        SeedTwoRaces()
        ShowForm()
        ' Reading My.Forms.Reports creates the report form if needed, so the viewer is at hand
        ' before printing.
        Dim Viewer = FensaVex.My.MyProject.Forms.Reports.CrystalReportViewer1
        Form.PrintM1HistoryRprtBtn.PerformClick()
        Assert.True(FensaVex.My.MyProject.Forms.Reports.Visible)
        ' Three records: every bird of both races.
        Assert.Equal(3, Viewer.ShownReport.RecordCount)
        Assert.Contains("BandNo1: ZA 24 3", Viewer.ShownText)

        Form.M1RacesFlownBindingSource.Position = 0
        ' With event 1 selected, Button6 prints that race alone, so ZA 24 3 of event 2 must be
        ' absent.
        Form.Button6.PerformClick()
        Assert.Contains("BandNo1: ZA 24 2", Viewer.ShownText)
        Assert.DoesNotContain("ZA 24 3", Viewer.ShownText)
    End Sub

    <Fact>
    Public Sub HowToLoadShowsTheClockFilesLayoutAndHidesItAgain()
        ShowForm()
        ' Button18 toggles the layout text, so the second click hides it again.
        Form.Button18.PerformClick()
        Assert.True(Form.RichTextBox1.Visible)
        Assert.Contains("A1: the clock's name, as chosen above (Bradedex M1)", Form.RichTextBox1.Text)
        Form.Button18.PerformClick()
        Assert.False(Form.RichTextBox1.Visible)
    End Sub
End Class

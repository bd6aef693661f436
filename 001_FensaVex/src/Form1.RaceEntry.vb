' The Race Entry page (TabPage5): the birds entered in a race, by hand or from the live basketing
' service (Form1.5.vb).
Partial Public Class Form1

    Friend WithEvents EntryBandCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents EntryColourCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents EntrySexCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents EntryTeamCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents EntrySpecialCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents BirdsInRaceCaptionLabel As System.Windows.Forms.Label

    ''' <summary>
    ''' Shows the race picked in the list on the labels that the entries take their race from, and
    ''' its birds competing; with no race they are empty.
    ''' </summary>
    Private Sub RacesDataGridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RacesDataGridView1.Click
        RaceNameLabel2.Text = ""
        RaceDateLabel2.Text = ""
        RaceDistanceLabel2.Text = ""
        BirdsInRaceTxt.Text = ""
        If RacesBindingSource.Current Is Nothing Then Exit Sub
        Dim Race = CType(CType(RacesBindingSource.Current, DataRowView).Row, DataSet1.RacesRow)
        RaceNameLabel2.Text = Race.RaceName
        RaceDateLabel2.Text = Race.RaceDate.ToShortDateString
        RaceDistanceLabel2.Text = If(Race.IsRaceDistanceNull, 0D, Race.RaceDistance).ToString
        For Each Entry As DataRowView In RacesRacesFlownBindingSource
            If Val(Entry("BirdsCompeting").ToString) > 0 Then BirdsInRaceTxt.Text = Entry("BirdsCompeting").ToString
        Next
    End Sub

    Private Sub RacesRacesFlownBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles RacesRacesFlownBindingSource.ListChanged
        TotBirdsEnteredTxt.Text = RacesRacesFlownBindingSource.Count.ToString
    End Sub

    Private Sub SaveEntries()
        Try
            RacesRacesFlownBindingSource.EndEdit()
            RacesFlownTableAdapter.Update(DataSet1.RacesFlown)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Enters the bird in the race on the labels and makes it the current entry; a bird entered
    ''' already is refused.
    ''' </summary>
    Private Sub EnterBird(ByVal Band As String)
        If RaceNameLabel2.Text = "" Then
            MsgBox("Select a Race first !")
            Exit Sub
        End If
        Dim Bird = DataSet1.Birds.FirstOrDefault(Function(b) b.RowState <> DataRowState.Deleted AndAlso b("BandNo").ToString = Band)
        If Bird Is Nothing Then Exit Sub
        Dim Entry = DataSet1.RacesFlown.NewRacesFlownRow
        For Each Column In {"BandNo", "RingNo", "RingLetters", "RingYear", "BirdColour", "Sex", "Team"}
            Entry(Column) = Bird(Column)
        Next
        Entry("Special") = Bird("SpecialNote")
        Entry.RaceName = RaceNameLabel2.Text
        Entry.RaceDate = CDate(RaceDateLabel2.Text)
        Entry.Distance = CDec(RaceDistanceLabel2.Text)
        Entry.Nom = False
        Entry.Pool1 = False
        Entry.Pool2 = False
        Entry.Pool3 = False
        Entry.Pool4 = False
        Entry.Pool5 = False
        Entry.Pool6 = False
        Try
            DataSet1.RacesFlown.AddRacesFlownRow(Entry)
        Catch ex As ConstraintException
            MsgBox("Bird Already Entered")
            Exit Sub
        End Try
        SaveEntries()
        RacesRacesFlownBindingSource.Position = RacesRacesFlownBindingSource.Find("BandNo", Entry.BandNo)
        ' An entry the database refused leaves the table, so that later saves don't retry it.
        If Entry.RowState = DataRowState.Added Then Entry.RejectChanges()
    End Sub

    Private Sub EnterInRaceBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnterInRaceBtn.Click
        EnterBird(HiddenBandNoTextBox.Text)
    End Sub

    Private Sub SearchForEntryBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchForEntryBtn.Click
        SearchBird.ShowDialog()
    End Sub

    ''' <summary>Moves the bird list to the band typed in TextBox2.</summary>
    Private Function FindBird() As Boolean
        Dim Position = BirdsBindingSource1.Find("BandNo", TextBox2.Text.Trim)
        If Position < 0 Then
            MsgBox("Bird " & TextBox2.Text & " not found !")
            Return False
        End If
        BirdsBindingSource1.Position = Position
        Return True
    End Function

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        FindBird()
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        If FindBird() Then EnterBird(HiddenBandNoTextBox.Text)
    End Sub

    ''' <summary>Enters every race bird of the loft not entered yet.</summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Dim Entered = RacesRacesFlownBindingSource.Cast(Of DataRowView).Select(Function(r) r("BandNo").ToString).ToList
        For Each Bird In DataSet1.Birds.Where(Function(b) b.RowState <> DataRowState.Deleted AndAlso b("RaceBird").Equals(True) AndAlso Not b("NotInLoft").Equals(True)).ToList
            If Not Entered.Contains(Bird.BandNo) Then EnterBird(Bird.BandNo)
        Next
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        If RacesRacesFlownBindingSource.Count = 0 Then Exit Sub
        If MsgBox("Are You Sure you want to remove all " & RacesRacesFlownBindingSource.Count & " entries of " & RaceNameLabel2.Text & " ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            For Each Entry In RacesRacesFlownBindingSource.Cast(Of DataRowView).ToList
                Entry.Row.Delete()
            Next
            SaveEntries()
        End If
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        If RacesRacesFlownBindingSource.Current Is Nothing Then Exit Sub
        If MsgBox("Are You Sure you want to remove " & BandNoTextBox1.Text & " from the race ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            RacesRacesFlownBindingSource.RemoveCurrent()
            SaveEntries()
        End If
    End Sub

    ''' <summary>The current entry's team, special note, nomination and pools are saved.</summary>
    Private Sub GroupBox23_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox23.Validated, Button13.Click
        SaveEntries()
    End Sub

    ''' <summary>A nomination is written to the entry and saved as soon as it is ticked.</summary>
    Private Sub NomCheckBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NomCheckBox.Click
        If RacesRacesFlownBindingSource.Current Is Nothing Then Exit Sub
        NomCheckBox.DataBindings("Checked").WriteValue()
        SaveEntries()
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        ShowOnlyRaceBirds = CheckBox2.Checked
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        DataGridView2.Visible = CheckBox3.Checked
    End Sub

    Private Sub BirdsInRaceTxt_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles BirdsInRaceTxt.Validating
        Dim Birds As Integer
        If BirdsInRaceTxt.Text <> "" AndAlso Not (Integer.TryParse(BirdsInRaceTxt.Text, Birds) AndAlso Birds > 0) Then
            MsgBox("Birds In Race must be a whole number !")
            e.Cancel = True
        End If
    End Sub

    ''' <summary>The birds competing are written to each of the race's entries.</summary>
    Private Sub BirdsInRaceTxt_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles BirdsInRaceTxt.Validated, Button11.Click
        Dim Birds As Integer
        If Not Integer.TryParse(BirdsInRaceTxt.Text, Birds) OrElse Birds <= 0 Then Exit Sub
        For Each Entry As DataRowView In RacesRacesFlownBindingSource
            Entry("BirdsCompeting") = Birds
        Next
        SaveEntries()
    End Sub

    ''' <summary>The race's entry form: its entries with their nominations and pools.</summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Dim Entries = DataSet1.RacesFlown.Clone
        For Each Entry As DataRowView In RacesRacesFlownBindingSource
            Entries.ImportRow(Entry.Row)
        Next
        RaceEntryFormRprt.SetDataSource(Entries)
        ShowReport(RaceEntryFormRprt)
    End Sub

    ''' <summary>
    ''' The page shows the race picked, and its search lists only race birds while CheckBox2 is
    ''' ticked; the other pages' searches list every bird again when it is left.
    ''' </summary>
    Private Sub TabPage5_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage5.Enter
        RacesDataGridView1_Click(sender, e)
        CheckBox2_CheckedChanged(sender, e)
    End Sub

    Private Sub TabPage5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage5.Leave
        SaveEntries()
        ShowOnlyRaceBirds = False
    End Sub

    Private Sub BradedexRingLetterSettingsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BradedexRingLetterSettingsToolStripMenuItem1.Click
        RingLetterSettings.ShowDialog()
    End Sub

End Class

' The Performance page (TabPage4: the bird's seasons, ratings and their settings) and the Results
' page (TabPage6: the bird's races flown and a race's history), with their reports.
Partial Public Class Form1

    Friend WithEvents SeasonCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents PerfStrainCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents PerfRatingCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents PerfSpecialNoteCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents FlownRaceCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents FlownDateCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents FlownDistanceCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents FlownVelocityCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents FlownLoftPosCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents FlownClubPosCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents FlownFedPosCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents FlownUnionPosCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents FlownWeatherCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents FlownTemperatureCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents HistoryRaceCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents HistoryDateCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents HistoryDistanceCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents HistoryTemperatureCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents RaceHistoryDataGridView As System.Windows.Forms.DataGridView

    ''' <summary>
    ''' The season list holds the years raced, the team list the loft's teams; a choice still in
    ''' its list stays chosen (and the season's chart is drawn again).
    ''' </summary>
    Private Sub TabPage4_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage4.Enter
        Dim Season = PickYear1ComboBox.Text
        PickYear1ComboBox.Items.Clear()
        PickYear1ComboBox.Items.AddRange((From Flown In DataSet1.RacesFlown Where Flown.RowState <> DataRowState.Deleted
                                          Select Year = Flown.RaceDate.Year.ToString Distinct Order By Year).ToArray)
        PickYear1ComboBox.SelectedItem = Season

        Dim Team = TeamToPrintComboBox.Text
        TeamToPrintComboBox.Items.Clear()
        TeamToPrintComboBox.Items.AddRange((From T In DataSet1.RaceTeam Where T.RowState <> DataRowState.Deleted Select T.TeamName).ToArray)
        TeamToPrintComboBox.Text = Team
    End Sub

    Private Sub SaveBirdOfPerformancePage(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox34.Validated, TabPage4.Leave
        SaveBird()
    End Sub

    Private Sub NormalRatingsCheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NormalRatingsCheckBox.CheckedChanged
        ' Only normal ratings give points to a number of birds.
        ToGetPointsComboBox.Enabled = NormalRatingsCheckBox.Checked
        Label15.Enabled = NormalRatingsCheckBox.Checked
    End Sub

    Private Sub UseDisgardingCheckBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UseDisgardingCheckBox.Click
        If RacesFlownBindingSource.Count > 0 Then
            RecalculateBtn.Visible = True
            RatingsHasChanged = True
        End If
    End Sub

    Private Sub Button8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button8.Click
        MsgBox("Normal Ratings: in each race the first birds of the loft, as many as Birds to get points, get that many points down to 1." & vbCrLf &
               "Otherwise a bird gets 100 points for first place down to 100 / birds competing for last." & vbCrLf &
               "A bird's rating for a season is the mean of its points; Discard Worst Race leaves out its worst race when it flew more than one." & vbCrLf &
               "Press Recalculate after a change.", MsgBoxStyle.Information, "Ratings")
    End Sub

    ''' <summary>
    ''' Changed rating settings not yet recalculated are flagged at the Recalculate button, which
    ''' clears the flag.
    ''' </summary>
    Private Sub GroupBox27_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles GroupBox27.Validating
        If RatingsHasChanged Then ErrorProvider1.SetError(RecalculateBtn, "The ratings are not recalculated yet !")
    End Sub

    Private Sub GroupBox27_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox27.Validated
        Try
            Me.FancierInfoBindingSource1.EndEdit()
            Me.FancierInfoTableAdapter1.Update(Me.DataSet1.FancierInfo)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub RecalculateAllRatingsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecalculateAllRatingsToolStripMenuItem.Click
        ReUpdateRatings()
    End Sub

    ''' <summary>The bird's races flown are on the Results page.</summary>
    Private Sub ShowRaceRecordBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ShowRaceRecordBtn.Click, Chart1.Click
        TabControl1.SelectedTab = TabPage6
    End Sub

    ''' <summary>The chosen season's races of the bird shown.</summary>
    Private Sub PrintBirdRaceRecordBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintBirdRaceRecordBtn.Click
        BirdRaceRecordReport.SetDataSource(DataSet1)
        BirdRaceRecordReport.DataDefinition.FormulaFields("Season").Text = "'" & PickYear1ComboBox.Text & "'"
        ShowReport(BirdRaceRecordReport, "{RacesFlownTemp.BandNo} = " & Quoted(BandNoTextBox.Text))
    End Sub

    ''' <summary>
    ''' The ratings of the chosen season (every season when none is chosen), best first, of the
    ''' birds of the team chosen to print (every bird when none is).
    ''' </summary>
    Private Sub PrintAllBirdRatingsBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintAllBirdRatingsBtn.Click, RaceBirdsToolStripMenuItem.Click
        Dim Team = TeamToPrintComboBox.Text
        Dim Rated = DataSet1.RacersRatings.Clone
        For Each Rating In From R In DataSet1.RacersRatings Where R.RowState <> DataRowState.Deleted Order By If(R.IsRatingNull, 0D, R.Rating) Descending
            If Team = "" OrElse DataSet1.Birds.Any(Function(b) b.RowState <> DataRowState.Deleted AndAlso b("BandNo").ToString = Rating.BandNo AndAlso b("Team").ToString = Team) Then
                Rated.ImportRow(Rating)
            End If
        Next
        RacersRatingsReport.SetDataSource(Rated)
        RacersRatingsReport.DataDefinition.FormulaFields("Season").Text = "'" & PickYear1ComboBox.Text & "'"
        RacersRatingsReport.DataDefinition.FormulaFields("Team").Text = Quoted(Team)
        ShowReport(RacersRatingsReport, If(PickYear1ComboBox.Text = "", "", "{RacersRatings.RatedYear} = '" & PickYear1ComboBox.Text & "'"))
    End Sub

    Private Sub TabPage6_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage6.Enter
        Dim Race = RaceNameComboBox.Text
        RaceNameComboBox.Items.Clear()
        RaceNameComboBox.Items.AddRange((From R In DataSet1.Races Where R.RowState <> DataRowState.Deleted Select R.RaceName Distinct Order By RaceName).ToArray)
        RaceNameComboBox.Text = Race
    End Sub

    ''' <summary>Every bird's results in the races of the chosen name, newest first; no name lists all races flown.</summary>
    Private Sub GetRaceHistoryBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GetRaceHistoryBtn.Click
        RacesFlownBindingSource1.Filter = If(RaceNameComboBox.Text = "", Nothing, "RaceName = " & Quoted(RaceNameComboBox.Text))
        RacesFlownBindingSource1.Sort = "RaceDate DESC, LoftPos"
    End Sub

    ''' <summary>Positions and the rest typed for the bird's races flown are written to the database.</summary>
    Private Sub SaveRacesFlown(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage6.Leave, TabPage6.Validated
        Try
            RacesFlownBindingSource.EndEdit()
            RacesFlownTableAdapter.Update(DataSet1.RacesFlown)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class

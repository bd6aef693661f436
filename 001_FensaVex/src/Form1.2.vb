' Manages a bird record's status, its rating settings, recalculation of ratings, movement between
' birds and a per-year race history chart. The three status handlers set whether a not-in-loft
' reason can be typed, and they clear the team or reason that the new status does not use. A click
' on any status button then writes all five related controls to their data. Ticking normal ratings
' when races exist flags the ratings as changed and shows the recalculate button. Recalculating
' saves the fancier record, runs ReUpdateRatings and rescales five charts. Picking a year copies
' that year's races into a temporary table, which drives the first chart and the print buttons.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub StockBirdRadioButton_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StockBirdRadioButton.CheckedChanged
        ' Stock birds have no team and no not-in-loft reason, so both are emptied and the reason
        ' box is locked.
        If StockBirdRadioButton.Checked Then
            NotInLoftReasonTextBox.ReadOnly = True
            NotInLoftReasonTextBox.Clear()
            TeamComboBox.Text = Nothing
        End If
    End Sub

    Private Sub RaceBirdRadioButton_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RaceBirdRadioButton.CheckedChanged
        ' Race birds keep their team, but the reason is cleared and locked.
        If RaceBirdRadioButton.Checked Then
            NotInLoftReasonTextBox.ReadOnly = True
            NotInLoftReasonTextBox.Clear()
        End If
    End Sub

    Private Sub NotInLoftRadioButton_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NotInLoftRadioButton.CheckedChanged
        ' This is the only status that unlocks the reason box, and it clears the team.
        If NotInLoftRadioButton.Checked Then
            NotInLoftReasonTextBox.ReadOnly = False
            TeamComboBox.Text = Nothing
        End If
    End Sub

    ''' <summary>
    ''' A radio button's binding writes only when that button is validated, so a click writes the
    ''' three, and the team and reason that they cleared.
    ''' </summary>
    Private Sub StatusRadioButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles StockBirdRadioButton.Click, RaceBirdRadioButton.Click, NotInLoftRadioButton.Click
        For Each Ctl As Control In {StockBirdRadioButton, RaceBirdRadioButton, NotInLoftRadioButton, TeamComboBox, NotInLoftReasonTextBox}
            ' Uses each control's first binding, so each of these five controls must have at least
            ' one binding or the index fails.
            Ctl.DataBindings(0).WriteValue()
        Next
    End Sub

    Private Sub NormalRatingsCheckBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NormalRatingsCheckBox.Click
        ' Recalculation is offered only when race rows exist.
        If RacesFlownBindingSource.Count > 0 Then
            RecalculateBtn.Visible = True
            RatingsHasChanged = True
        End If

        ' Moves focus to the count box so that its Validating check runs when the user leaves it.
        If NormalRatingsCheckBox.CheckState = CheckState.Checked Then
            ToGetPointsComboBox.Focus()
        End If

    End Sub

    Private Sub ToGetPointsTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ToGetPointsComboBox.Validating
        If NormalRatingsCheckBox.CheckState = CheckState.Checked AndAlso ToGetPointsComboBox.Text = "" Then
            MsgBox("You must Enter the number of Birds to be Rated !")
            ' Cancelling keeps focus in the count box until a count is entered or normal ratings
            ' is unticked.
            e.Cancel = True
        End If

    End Sub

    Private Sub RecalculateBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RecalculateBtn.Click
        ' The flag is cleared before saving, so it stays off even if the save fails.
        RatingsHasChanged = False
        Dim FancierRow As DataSet1.FancierInfoRow

        Try
            ' EndEdit commits pending edits, such as NormalRatings and ToGetPoints, before Update
            ' writes them. If the save fails, the edit is cancelled but ReUpdateRatings still
            ' runs.
            Me.FancierInfoBindingSource1.EndEdit()
            Me.FancierInfoTableAdapter1.Update(Me.DataSet1.FancierInfo)
        Catch ex As Exception
            MsgBox(ex.Message)
            Me.FancierInfoBindingSource1.CancelEdit()
        End Try

        ReUpdateRatings()

        FancierRow = DataSet1.FancierInfo(Me.FancierInfoBindingSource1.Position)

        ' The axis ceiling follows the rating mode. With normal ratings and a ToGetPoints of 20,
        ' every chart tops out at 20; otherwise each tops out at 100.
        If FancierRow.NormalRatings Then
            Chart1.ChartAreas("ChartArea1").AxisY.Maximum = FancierRow.ToGetPoints
            Chart2.ChartAreas("ChartArea1").AxisY.Maximum = FancierRow.ToGetPoints
            Chart3.ChartAreas("ChartArea1").AxisY.Maximum = FancierRow.ToGetPoints
            Chart4.ChartAreas("ChartArea1").AxisY.Maximum = FancierRow.ToGetPoints
            Chart5.ChartAreas("ChartArea1").AxisY.Maximum = FancierRow.ToGetPoints
        Else
            Chart1.ChartAreas("ChartArea1").AxisY.Maximum = 100
            Chart2.ChartAreas("ChartArea1").AxisY.Maximum = 100
            Chart3.ChartAreas("ChartArea1").AxisY.Maximum = 100
            Chart4.ChartAreas("ChartArea1").AxisY.Maximum = 100
            Chart5.ChartAreas("ChartArea1").AxisY.Maximum = 100
        End If

        RecalculateBtn.Visible = False
        ErrorProvider1.Clear()
    End Sub

    Private Sub PerfMovePrevBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PerfMovePrevBtn.Click
        BirdsBindingSource1.MovePrevious()
    End Sub

    Private Sub PerfMoveNextBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PerfMoveNextBtn.Click
        BirdsBindingSource1.MoveNext()
    End Sub

    Private Sub PickYear1ComboBox_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PickYear1ComboBox.SelectedValueChanged
        If PickYear1ComboBox.Text = "" Then
            Exit Sub
        End If

        Dim Yr As Integer

        ' CInt throws if the selected text is not numeric.
        Yr = CInt(PickYear1ComboBox.Text)

        ' The temporary table is emptied so that it holds only the chosen year's races.
        Me.DataSet1.RacesFlownTemp.Clear()

        Dim FlownRow = From FR In DataSet1.RacesFlown Where FR.RaceDate.Year = Yr Select FR

        If FlownRow.Count > 0 Then
            FlownRow.CopyToDataTable(Me.DataSet1.RacesFlownTemp, LoadOption.PreserveChanges)
        End If

        ' The print button and chart area are shown only when the year has races.
        If RacesFlownTempBindingSource1.Count > 0 Then
            PrintBirdRaceRecordBtn.Visible = True
            Chart1.ChartAreas("ChartArea1").Visible = True
        Else
            PrintBirdRaceRecordBtn.Visible = False
            Chart1.ChartAreas("ChartArea1").Visible = False
        End If

        Me.Chart1.Titles("Title1").Text = "RACE  HISTORY  FOR  " & PickYear1ComboBox.Text
        ' Each temporary row becomes a point, with RaceName on the x axis and LoftPoints on the y
        ' axis.
        Chart1.Series("Series1").Points.DataBind(RacesFlownTempBindingSource1, "RaceName", "LoftPoints", "")

        PrintAllBirdRatingsBtn.Text = "Print All Race Bird Ratings For " & PickYear1ComboBox.Text
    End Sub

    Private Sub Button4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' ShowDialog blocks until the dialog closes, so the flag is True only while the dialog is
        ' open.
        ShowOnlyRaceBirds = True
        SearchBird.ShowDialog()
        ShowOnlyRaceBirds = False

    End Sub

End Class

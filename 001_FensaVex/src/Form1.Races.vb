' The Races page (TabPage3): the season's races are added, listed, corrected, printed and deleted.
Partial Public Class Form1

    Friend WithEvents WeatherCaptionLabel As System.Windows.Forms.Label

    ''' <summary>
    ''' Writes the races' pending edits to the database; a refused save is shown, not thrown.
    ''' </summary>
    Private Sub SaveRace()
        Try
            Me.RacesBindingSource.EndEdit()
            Me.RacesTableAdapter.Update(Me.DataSet1.Races)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The Races column a value box of the page fills: a bound box's own, else the new race's.
    ''' </summary>
    Private Function RaceColumn(ByVal Box As Control) As DataColumn
        If Box.DataBindings.Count > 0 Then Return DataSet1.Races.Columns(Box.DataBindings(0).BindingMemberInfo.BindingField)
        If Box Is RaceNameTxt Then Return DataSet1.Races.RaceNameColumn
        If Box Is DistanceTxt Then Return DataSet1.Races.RaceDistanceColumn
        If Box Is NomFeeTxt Then Return DataSet1.Races.NomFeeColumn
        If Box Is AmountPerBirdTxt Then Return DataSet1.Races.AmountPerBirdColumn
        Return DataSet1.Races.BirdsUnderSchemeColumn
    End Function

    ''' <summary>
    ''' True, with a message, when the box's text is not blank and its column can't hold it.
    ''' </summary>
    Private Function RaceValueRefused(ByVal Box As Control) As Boolean
        Dim Column = RaceColumn(Box)
        Dim Value = Box.Text.Trim
        If Value = "" Then Return False
        Try
            If Column.DataType Is GetType(String) Then
                If Value.Length > Column.MaxLength Then Throw New OverflowException
            Else
                Convert.ChangeType(Value, Column.DataType)
            End If
            Return False
        Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is OverflowException
            Dim Need As String
            If Column.DataType Is GetType(String) Then
                Need = "at most " & Column.MaxLength & " characters"
            ElseIf Column.DataType Is GetType(Decimal) Then
                Need = "a number"
            Else
                Need = "a whole number from " & Column.DataType.GetField("MinValue").GetValue(Nothing).ToString & " to " & Column.DataType.GetField("MaxValue").GetValue(Nothing).ToString
            End If
            MsgBox(System.Text.RegularExpressions.Regex.Replace(Column.ColumnName, "\B([A-Z])", " $1") & " must be " & Need & " !")
            Return True
        End Try
    End Function

    Private Sub RaceValue_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles AmountPerBirdTxt.Validating, DistanceTxt.Validating, NomFeeTxt.Validating, UnderSchemeTxt.Validating, TextBox3.Validating, TextBox4.Validating, TextBox5.Validating, TextBox6.Validating, WeatherComboBox.Validating
        If RaceValueRefused(CType(sender, Control)) Then e.Cancel = True
    End Sub

    ''' <summary>
    ''' A weather typed that the list lacks joins the list, and the race is saved.
    ''' </summary>
    Private Sub WeatherComboBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles WeatherComboBox.Validated
        AddWeather(WeatherComboBox.Text)
        SaveRace()
    End Sub

    Private Sub AddWeather(ByVal Weather As String)
        If Weather.Trim <> "" AndAlso Not WeatherComboBox.Items.Contains(Weather.Trim) Then WeatherComboBox.Items.Add(Weather.Trim)
    End Sub

    ''' <summary>
    ''' Adds the race typed under New Race, once its name is given and each value fits its column.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        If RaceNameTxt.Text.Trim = "" Then
            MsgBox("Enter the Race Name !")
            RaceNameTxt.Focus()
            Exit Sub
        End If
        Dim Race = DataSet1.Races.NewRacesRow
        For Each Box As Control In New Control() {RaceNameTxt, DistanceTxt, NomFeeTxt, AmountPerBirdTxt, UnderSchemeTxt}
            If RaceValueRefused(Box) Then
                Box.Focus()
                Exit Sub
            End If
            If Box.Text.Trim <> "" Then Race(RaceColumn(Box)) = Convert.ChangeType(Box.Text.Trim, RaceColumn(Box).DataType)
        Next
        Race.RaceDate = RaceDateTimePicker.Value.Date
        Race.RatingsUpdated = False
        Try
            DataSet1.Races.AddRacesRow(Race)
        Catch ex As ConstraintException
            MsgBox("Race Already Exists !")
            Exit Sub
        End Try
        SaveRace()
        RacesBindingSource.Position = RacesBindingSource.List.Cast(Of DataRowView).ToList.FindIndex(Function(v) v.Row Is Race)
        For Each Box In New TextBox() {RaceNameTxt, DistanceTxt, NomFeeTxt, AmountPerBirdTxt, UnderSchemeTxt}
            Box.Clear()
        Next
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        SaveRace()
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        DeleteRaceBtn.Enabled = CheckBox1.Checked
    End Sub

    ''' <summary>
    ''' Deletes the selected race and the birds' results in it, once the user agrees.
    ''' </summary>
    Private Sub DeleteRaceBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteRaceBtn.Click
        If RacesBindingSource.Current Is Nothing Then Exit Sub
        Dim Race = CType(CType(RacesBindingSource.Current, DataRowView).Row, DataSet1.RacesRow)
        If MsgBox("Are You Sure you want to permanently delete Race " & Race.RaceName & " of " & Race.RaceDate.ToShortDateString & " and all its results ?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        For Each Flown In Race.GetRacesFlownRows
            Flown.Delete()
        Next
        RacesBindingSource.RemoveCurrent()
        Try
            RacesFlownTableAdapter.Update(DataSet1.RacesFlown)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        SaveRace()
        CheckBox1.Checked = False
    End Sub

    ''' <summary>
    ''' On entry the list shows the races as they stand, and the weather list offers those used.
    ''' </summary>
    Private Sub TabPage3_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage3.Enter
        RacesBindingSource.ResetBindings(False)
        For Each Race In DataSet1.Races
            If Race.RowState <> DataRowState.Deleted Then AddWeather(Race("Weather").ToString)
        Next
    End Sub

    Private Sub TabPage3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage3.Leave
        SaveRace()
    End Sub

    ''' <summary>
    ''' The selected race's loft report (its flown birds) in the Reports window.
    ''' </summary>
    Private Sub PrintRaceRprtBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintRaceRprtBtn.Click
        If RacesBindingSource.Current Is Nothing Then Exit Sub
        Dim Race = CType(CType(RacesBindingSource.Current, DataRowView).Row, DataSet1.RacesRow)
        LoftRaceReport.SetDataSource(DataSet1)
        ShowReport(LoftRaceReport, "{RacesFlown.RaceName} = " & Quoted(Race.RaceName) & " and {RacesFlown.RaceDate} = '" & Race.RaceDate.ToString(Globalization.CultureInfo.InvariantCulture) & "'")
    End Sub

End Class

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents PairCockCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents PairHenCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents PairedDateCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents PairRatingCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents PairNotesCaptionLabel As System.Windows.Forms.Label

    ''' <summary>
    ''' Writes the pairs' pending edits to the database; a refused save is shown, not thrown.
    ''' </summary>
    Private Sub SavePairs()
        ' EndEdit first commits a value still being typed in a bound box to DataSet1.Pairs;
        ' without it Update would not see that edit.
        Try
            Me.PairsBindingSource.EndEdit()
            Me.PairsTableAdapter.Update(Me.DataSet1.Pairs)
            Me.PairRatingsTableAdapter.Update(Me.DataSet1.PairRatings)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Leaving the pair's group box saves whatever was changed in it.
    ''' </summary>
    Private Sub GroupBox31_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox31.Validated
        SavePairs()
    End Sub

    ''' <summary>
    ''' The RowState test must come first: reading a field of a deleted row throws, and AndAlso
    ''' stops before the read. Band and sex must match the stored text exactly.
    ''' </summary>
    Private Function IsBirdOfSex(ByVal Band As String, ByVal Sex As String) As Boolean
        Return DataSet1.Birds.Any(Function(b) b.RowState <> DataRowState.Deleted AndAlso b("BandNo").ToString = Band AndAlso b("Sex").ToString = Sex)
    End Function

    ''' <summary>
    ''' Pairs a cock and a hen of the loft (the stock birds chosen below are offered). The database
    ''' numbers the pair, so the pairs are read back for its PairId, which its ratings link to.
    ''' </summary>
    Private Sub AddPairBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddPairBtn.Click
        ' InputBox gives "" on Cancel, so Cancel and a blank answer both stop here.
        Dim Cock = InputBox("Band of the cock:", "Add Pair", StockCockComboBox.Text).Trim
        If Cock = "" Then Exit Sub
        Dim Hen = InputBox("Band of the hen:", "Add Pair", StockHenComboBox.Text).Trim
        If Hen = "" Then Exit Sub
        ' A band of the wrong sex is refused just like a band not in the loft.
        If Not IsBirdOfSex(Cock, "C") OrElse Not IsBirdOfSex(Hen, "H") Then
            MsgBox("A Pair is a Cock and a Hen of the Loft !")
            Exit Sub
        End If
        ' PairId is not set here; the database gives it on save.
        Dim Pair = DataSet1.Pairs.NewPairsRow
        Pair.CockRingNo = Cock
        Pair.HenRingNo = Hen
        Pair.PairedDate = Today
        ' AddPairsRow throws ConstraintException when the new row breaks a constraint of the Pairs
        ' table, such as a pair that is already there.
        Try
            DataSet1.Pairs.AddPairsRow(Pair)
        Catch ex As ConstraintException
            MsgBox("Pair Already Exists !")
            Exit Sub
        End Try
        SavePairs()
        ' UpdateStockAndPairRatings rates only pairs whose PairId is above 0, so the pairs are
        ' read back first to get the database's number for the new pair.
        PairsTableAdapter.Fill(DataSet1.Pairs)
        UpdateStockAndPairRatings()
        ' The index is looked up in the binding source's own list, which may be sorted or filtered
        ' differently from the table.
        PairsBindingSource.Position = PairsBindingSource.List.Cast(Of DataRowView).ToList.FindIndex(Function(p) p("CockRingNo").ToString = Cock AndAlso p("HenRingNo").ToString = Hen)
    End Sub

    Private Sub DeletePairBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeletePairBtn.Click
        If PairsBindingSource.Current Is Nothing Then Exit Sub
        If MsgBox("Are You Sure you want to permanently delete the Pair " & CockRingNoTextBox.Text & " x " & HenRingNoTextBox.Text & " ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            ' The pair's ratings are deleted with it. Val gives 0 for an empty id. ToList takes a
            ' copy first, because deleting rows while the table itself is enumerated would fail.
            For Each Rating In DataSet1.PairRatings.Where(Function(r) r.RowState <> DataRowState.Deleted AndAlso r.PairId = Val(HiddenPairIdTextBox.Text)).ToList
                Rating.Delete()
            Next
            ' RemoveCurrent only marks the row deleted; SavePairs writes both the pair and its
            ' ratings.
            PairsBindingSource.RemoveCurrent()
            SavePairs()
        End If
    End Sub

    Private Sub ChangePairNameBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangePairNameBtn.Click
        If PairsBindingSource.Current Is Nothing Then Exit Sub
        ' Cancel or a blank answer keeps the old name.
        Dim Name = InputBox("New name of the pair:", "Change Pair Name", HiddenPairNameTextBox.Text).Trim
        If Name = "" Then Exit Sub
        ' The limit is the PairName column's MaxLength in the dataset, so a longer name is stopped
        ' here before it reaches the update.
        If Name.Length > DataSet1.Pairs.PairNameColumn.MaxLength Then
            MsgBox("A Pair Name has at most " & DataSet1.Pairs.PairNameColumn.MaxLength & " characters !")
            Exit Sub
        End If
        ' The name is set through the DataRowView so the bound boxes show it at once.
        CType(PairsBindingSource.Current, DataRowView)("PairName") = Name
        SavePairs()
    End Sub

    Private Sub FancierPairRatingTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles FancierPairRatingTextBox.Validating
        Dim Rating As Integer
        ' Blank is allowed; anything else must be a whole number from 0 to 100, so "101" or "7.5"
        ' is refused and focus stays in the box.
        If FancierPairRatingTextBox.Text <> "" AndAlso Not (Integer.TryParse(FancierPairRatingTextBox.Text, Rating) AndAlso Rating >= 0 AndAlso Rating <= 100) Then
            MsgBox("The Rating must be a whole number from 0 to 100 !")
            e.Cancel = True
        End If
    End Sub

    Private Sub PairedDateTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles PairedDateTextBox.Validating
        ' IsDate reads the text in the current culture's date format.
        If PairedDateTextBox.Text <> "" AndAlso Not IsDate(PairedDateTextBox.Text) Then
            MsgBox("Enter the date the Pair was mated, e.g. " & Today.ToShortDateString & " !")
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Rewrites StockBirdRatings and PairRatings from the young's race ratings (RacersRatings keeps
    ''' each young's Sire and Dam): a parent's rating for a season is the mean of its young's ratings
    ''' that season, a pair's the mean of the ratings of that cock's and hen's young (to 2 places).
    ''' </summary>
    Private Sub UpdateStockAndPairRatings()
        ' Only young that have a rating count; a null rating would break the averages.
        Dim Young = DataSet1.RacersRatings.Where(Function(r) r.RowState <> DataRowState.Deleted AndAlso Not r.IsRatingNull).ToList

        ' Every stock rating is rebuilt from scratch; ToList is needed because deleting changes
        ' the table being enumerated.
        For Each Rating In DataSet1.StockBirdRatings.ToList
            Rating.Delete()
        Next
        ' Each young counts twice, under its sire and under its dam, and a blank parent is
        ' skipped. For example, young A (X x Y) rated 80 and young B (X x Z) rated 60 in one
        ' season give X 70, Y 80 and Z 60.
        Dim Parents = From r In Young From Parent In {r("Sire").ToString, r("Dam").ToString} Where Parent <> ""
                      Group r By Parent, r.RatedYear Into Ratings = Group
        For Each Season In Parents
            ' Values go in column order: ring, year, rating. Math.Round rounds halves to even, so
            ' 70.125 becomes 70.12.
            DataSet1.StockBirdRatings.Rows.Add(Season.Parent, Season.RatedYear, Math.Round(Season.Ratings.Average(Function(r) r.Rating), 2))
        Next

        For Each Rating In DataSet1.PairRatings.ToList
            Rating.Delete()
        Next
        ' A pair's young are those with its cock as Sire and its hen as Dam, grouped by season.
        For Each Pair In DataSet1.Pairs.Where(Function(p) p.RowState <> DataRowState.Deleted AndAlso p.PairId > 0)
            Dim Seasons = From r In Young Where r("Sire").ToString = Pair.CockRingNo AndAlso r("Dam").ToString = Pair.HenRingNo
                          Group r By r.RatedYear Into Ratings = Group
            For Each Season In Seasons
                DataSet1.PairRatings.Rows.Add(Pair.PairId, Season.RatedYear, Math.Round(Season.Ratings.Average(Function(r) r.Rating), 2))
            Next
        Next

        ' One Try covers both saves, so if the first fails the second is not tried.
        Try
            StockBirdRatingsTableAdapter.Update(DataSet1.StockBirdRatings)
            PairRatingsTableAdapter.Update(DataSet1.PairRatings)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Equals(True) treats an unset StockBird as not stock. Bands sort as text, so "B10" comes
    ''' before "B9".
    ''' </summary>
    Private Function StockBirdBands(ByVal Sex As String) As String()
        Return (From b In DataSet1.Birds Where b.RowState <> DataRowState.Deleted AndAlso b("Sex").ToString = Sex AndAlso b("StockBird").Equals(True)
                Select Band = b("BandNo").ToString Order By Band).ToArray
    End Function

    ''' <summary>
    ''' The chart must have a series named "Series1"; the year is read for X and the rating for Y.
    ''' </summary>
    Private Sub BindRatingsChart(ByVal Chart As System.Windows.Forms.DataVisualization.Charting.Chart, ByVal Source As BindingSource)
        If Chart Is Nothing Then Exit Sub
        Chart.Series("Series1").XValueMember = "RatedYear"
        Chart.Series("Series1").YValueMembers = "Rating"
        Chart.DataSource = Source
    End Sub

    ''' <summary>
    ''' The page shows the ratings as the young's race ratings now make them, and offers the loft's
    ''' stock cocks and stock hens.
    ''' </summary>
    Private Sub TabPage8_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage8.Enter
        BindRatingsChart(Chart3, StockCockRatingsTempBindingSource)
        BindRatingsChart(Chart4, StockHenRatingsTempBindingSource)
        BindRatingsChart(Chart5, PairsPairRatingsBindingSource)
        ' The ratings are worked out again on every entry, so the charts follow the latest race
        ' ratings.
        UpdateStockAndPairRatings()
        ' Both lists are rebuilt from the current birds, so a bird that is no longer stock drops
        ' out.
        StockCockComboBox.Items.Clear()
        StockCockComboBox.Items.AddRange(StockBirdBands("C"))
        StockHenComboBox.Items.Clear()
        StockHenComboBox.Items.AddRange(StockBirdBands("H"))
    End Sub

    ''' <summary>
    ''' An empty or unknown band gives "", so a missing parent leaves its own parents blank too.
    ''' </summary>
    Private Function ParentOf(ByVal Band As String, ByVal Parent As String) As String
        Dim Bird = DataSet1.Birds.FirstOrDefault(Function(b) b.RowState <> DataRowState.Deleted AndAlso Band <> "" AndAlso b("BandNo").ToString = Band)
        Return If(Bird Is Nothing, "", Bird(Parent).ToString)
    End Function

    ''' <summary>
    ''' Puts a bird's StockBirdRatings, season by season, into the cock's or the hen's chart.
    ''' </summary>
    Private Sub ChartStockRatings(ByVal Band As String, ByVal CockSide As Boolean)
        ' The CType gives both branches of If the common type DataTable.
        Dim Temp As DataTable = If(CockSide, CType(DataSet1.StockCockRatingsTemp, DataTable), DataSet1.StockHenRatingsTemp)
        ' Clearing first means the chart shows only this bird's seasons.
        Temp.Clear()
        ' Ordered by year so the chart reads season by season from left to right.
        For Each Rating In DataSet1.StockBirdRatings.Where(Function(r) r.RowState <> DataRowState.Deleted AndAlso r.RingNo = Band).OrderBy(Function(r) r.RatedYear)
            Temp.Rows.Add(Rating.RingNo, Rating.RatedYear, Rating("Rating"))
        Next
        Dim Chart = If(CockSide, Chart3, Chart4)
        If Chart IsNot Nothing Then Chart.Titles.Clear() : Chart.Titles.Add(New System.Windows.Forms.DataVisualization.Charting.Title(Band))
    End Sub

    ''' <summary>
    ''' Shows the chosen stock bird's parents and grandparents (S sire, D dam, read left to right)
    ''' and charts its ratings.
    ''' </summary>
    Private Sub SelectStockBird_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectStocCockBtn.Click, SelectStockHenBtn.Click
        ' One handler serves both buttons; the sender decides the cock side or the hen side.
        Dim CockSide = sender Is SelectStocCockBtn
        Dim Band = If(CockSide, StockCockComboBox, StockHenComboBox).Text
        ' Typed text that is not a current stock bird of that sex is refused.
        If Not StockBirdBands(If(CockSide, "C", "H")).Contains(Band) Then
            MsgBox(If(CockSide, "Choose a Stock Cock of the Loft !", "Choose a Stock Hen of the Loft !"))
            Exit Sub
        End If
        ' The order matters: sire, dam, sire's sire, sire's dam, dam's sire, dam's dam, as the
        ' lines below fill them.
        Dim Boxes = If(CockSide, {SSBandNoTextBox, SDBandNoTextBox, SSSBandNoTextBox, SSDBandNoTextBox, SDSBandNoTextBox, SDDBandNoTextBox},
                                 {DSBandNoTextBox, DDBandNoTextBox, DSSBandNoTextBox, DSDBandNoTextBox, DDSBandNoTextBox, DDDBandNoTextBox})
        Boxes(0).Text = ParentOf(Band, "Sire")
        Boxes(1).Text = ParentOf(Band, "Dam")
        ' Grandparents are looked up from the parent boxes just filled, so this must follow the
        ' two lines above.
        Boxes(2).Text = ParentOf(Boxes(0).Text, "Sire")
        Boxes(3).Text = ParentOf(Boxes(0).Text, "Dam")
        Boxes(4).Text = ParentOf(Boxes(1).Text, "Sire")
        Boxes(5).Text = ParentOf(Boxes(1).Text, "Dam")
        ChartStockRatings(Band, CockSide)
    End Sub

    Private Sub AncestorBandNoTextBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SSBandNoTextBox.Click, SDBandNoTextBox.Click, SSSBandNoTextBox.Click, SSDBandNoTextBox.Click, SDSBandNoTextBox.Click, SDDBandNoTextBox.Click,
        DSBandNoTextBox.Click, DDBandNoTextBox.Click, DSSBandNoTextBox.Click, DSDBandNoTextBox.Click, DDSBandNoTextBox.Click, DDDBandNoTextBox.Click
        Dim Box = CType(sender, TextBox)
        ' The first letter of the box name picks the chart: S for the cock's, anything else for
        ' the hen's.
        If Box.Text <> "" Then ChartStockRatings(Box.Text, Box.Name.StartsWith("S"))
    End Sub

    ''' <summary>
    ''' Single quotes are doubled, so O'Neil becomes 'O''Neil'; the result is used in report
    ''' formulas and filters.
    ''' </summary>
    Private Function Quoted(ByVal Text As String) As String
        Return "'" & Replace(Text, "'", "''") & "'"
    End Function

    Private Sub ShowReport(ByVal Report As CrystalDecisions.CrystalReports.Engine.ReportDocument, Optional ByVal Selection As String = "")
        ' An empty selection formula prints every record.
        Reports.CrystalReportViewer1.SelectionFormula = Selection
        Reports.CrystalReportViewer1.ReportSource = Report
        Reports.Show()
    End Sub

    Private Sub ShowStockRatings(ByVal Ratings As IEnumerable(Of DataRow), ByVal Title As String)
        ' Clone copies only the schema; ImportRow then copies each row's values.
        Dim Table = DataSet1.StockBirdRatings.Clone
        For Each Rating In Ratings
            Table.ImportRow(Rating)
        Next
        StockRatingsReport.SetDataSource(Table)
        StockRatingsReport.DataDefinition.FormulaFields("Title").Text = Quoted(Title)
        ShowReport(StockRatingsReport)
    End Sub

    ''' <summary>
    ''' Prints the ratings the chart shows.
    ''' </summary>
    Private Sub StockChart_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Chart3.Click, Chart4.Click
        Dim Temp As DataTable = If(sender Is Chart3, CType(DataSet1.StockCockRatingsTemp, DataTable), DataSet1.StockHenRatingsTemp)
        ' An empty chart prints nothing; every row is the same bird, so the first row's ring names
        ' it.
        If Temp.Rows.Count = 0 Then Exit Sub
        ShowStockRatings(Temp.Rows.Cast(Of DataRow), "Ratings of " & Temp.Rows(0)("RingNo").ToString)
    End Sub

    Private Sub StockRatingsMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles StockCocksToolStripMenuItem.Click, StockHensToolStripMenuItem.Click
        Dim Cocks = sender Is StockCocksToolStripMenuItem
        ' The ratings are rebuilt before printing so the report matches the current races.
        UpdateStockAndPairRatings()
        Dim Bands = StockBirdBands(If(Cocks, "C", "H"))
        Dim Ratings = From r In DataSet1.StockBirdRatings Where r.RowState <> DataRowState.Deleted AndAlso Bands.Contains(r.RingNo) Order By r.RingNo, r.RatedYear
        ShowStockRatings(Ratings, If(Cocks, "Stock Cocks", "Stock Hens"))
    End Sub

    ''' <summary>
    ''' The ratings of the pair chosen on the Pairs and Stock Birds page.
    ''' </summary>
    Private Sub PairsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PairsToolStripMenuItem.Click
        ' Without a chosen pair there is no PairId to select on.
        If PairsBindingSource.Current Is Nothing Then
            MsgBox("Choose a Pair on the Pairs and Stock Birds page first !")
            Exit Sub
        End If
        UpdateStockAndPairRatings()
        PairRatingsReport.SetDataSource(DataSet1)
        PairRatingsReport.DataDefinition.FormulaFields("PairName").Text = Quoted(HiddenPairNameTextBox.Text)
        PairRatingsReport.DataDefinition.FormulaFields("Cock").Text = Quoted(CockRingNoTextBox.Text)
        PairRatingsReport.DataDefinition.FormulaFields("Hen").Text = Quoted(HenRingNoTextBox.Text)
        ' Val of an empty id gives 0, which no rated pair has.
        ShowReport(PairRatingsReport, "{PairRatings.PairId} = " & Val(HiddenPairIdTextBox.Text))
    End Sub

    ''' <summary>
    ''' The loft's race birds by their average loft position in the races they were placed in, the
    ''' best first: the birds to pick for the next race.
    ''' </summary>
    Private Sub SelectionOnPredictionToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SelectionOnPredictionToolStripMenuItem.Click
        ' Only birds whose RaceBird is exactly True are counted.
        Dim RaceBirds = (From b In DataSet1.Birds Where b.RowState <> DataRowState.Deleted AndAlso b("RaceBird").Equals(True) Select Band = b("BandNo").ToString).ToList
        ' A race counts as placed only when LoftPos is set and above 0. Positions 2, 0 and 4 give
        ' AvePos 3 from two races and Flown 3; a bird never placed is left out, and ties go to the
        ' bird that flew more races.
        Dim Predicted = From f In DataSet1.RacesFlown Where f.RowState <> DataRowState.Deleted AndAlso RaceBirds.Contains(f.BandNo)
                        Group f By f.BandNo Into Races = Group
                        Let Placed = Races.Where(Function(r) Not r.IsLoftPosNull AndAlso r.LoftPos > 0).ToList
                        Where Placed.Count > 0
                        Select BandNo, AvePos = Math.Round(Placed.Average(Function(r) CDec(r.LoftPos)), 2), Flown = Races.Count
                        Order By AvePos, Flown Descending
        ' Cleared so that the report shows only this run's birds.
        DataSet1.BirdsPredictedTemp.Clear()
        For Each Bird In Predicted
            ' CShort throws once a bird has flown more than 32767 races.
            DataSet1.BirdsPredictedTemp.AddBirdsPredictedTempRow(Bird.BandNo, Bird.AvePos, CShort(Bird.Flown))
        Next
        PredictionReport.SetDataSource(DataSet1)
        ShowReport(PredictionReport)
    End Sub

    Private Sub NestboxCardToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NestboxCardToolStripMenuItem.Click
        NestboxCardReport.SetDataSource(DataSet1)
        NestboxCardReport.DataDefinition.FormulaFields("LoftName").Text = Quoted(LoftName)
        ShowReport(NestboxCardReport)
    End Sub

End Class

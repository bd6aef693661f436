''' <summary>
''' Form that holds a report viewer; when the form closes, it disposes and closes a fixed list of
''' named report objects, then disposes itself.
''' </summary>
Public Class Reports



    ''' <summary>
    ''' Runs once the form has closed. Each report is handled in turn, with Dispose called before
    ''' Close, and the list always goes in the same order.
    ''' </summary>
    Private Sub Reports_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        PedigreeReport.Dispose()
        PedigreeReport.Close()

        RaceEntryFormRprt.Dispose()
        RaceEntryFormRprt.Close()

        M1HistoryReport.Dispose()
        M1HistoryReport.Close()

        OffspringReport.Dispose()
        OffspringReport.Close()

        RacersRatingsReport.Dispose()
        RacersRatingsReport.Close()

        BirdRaceRecordReport.Dispose()
        BirdRaceRecordReport.Close()

        LoftRaceReport.Dispose()
        LoftRaceReport.Close()

        StockRatingsReport.Dispose()
        StockRatingsReport.Close()

        RacersChartReport.Dispose()
        RacersChartReport.Close()

        PairRatingsReport.Dispose()
        PairRatingsReport.Close()

        UserDefinedReport.Dispose()
        UserDefinedReport.Close()

        PredictionReport.Dispose()
        PredictionReport.Close()

        NestboxCardReport.Dispose()
        NestboxCardReport.Close()

        PairOffspringReport.Dispose()
        PairOffspringReport.Close()

        ChipRingFileReport.Dispose()
        ChipRingFileReport.Close()

        PairsReport.Dispose()
        PairsReport.Close()

        PedigreeReport2.Dispose()
        PedigreeReport2.Close()

        VinylLabelsReport.Dispose()
        VinylLabelsReport.Close()

        SiblingsReport.Dispose()
        SiblingsReport.Close()

        ' The form disposes itself last, after every report in the list has been handled.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Empty handler, so loading the viewer triggers no extra work.
    ''' </summary>
    Private Sub CrystalReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CrystalReportViewer1.Load

    End Sub
End Class

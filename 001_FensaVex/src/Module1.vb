Module Module1

    ' Set only by a valid activation; a trial leaves it False.
    Public SWunlocked As Boolean = False

    ' The text that the live basketing service returned, all files joined.
    Public LiveData As String = ""

    ' SearchBird lists race birds only while this is set.
    Public ShowOnlyRaceBirds As Boolean

    ' The bird whose young the Offspring screen lists.
    Public OffspringParent As String
    Public OffspringParentColour As String
    Public OffspringParentSex As String

    ' What EmailPedigree hands back to the caller.
    Public SendMail As Boolean
    Public EmailTo As String
    Public CopyToMe As Boolean
    Public EmailSubject As String
    Public EmailMessage As String
    Public MailServer As String
    Public MailUserName As String
    Public MailPassword As String

    Public LoftName As String = ""

    ' The reports that the Reports window shows and releases when it closes.
    Public PedigreeReport As New PedigreeReportLayout
    Public RaceEntryFormRprt As New RaceEntryFormLayout
    Public M1HistoryReport As New M1HistoryReportLayout
    Public OffspringReport As New OffspringReportLayout
    Public RacersRatingsReport As New RacersRatingsReportLayout
    Public BirdRaceRecordReport As New BirdRaceRecordReportLayout
    Public LoftRaceReport As New LoftRaceReportLayout
    Public StockRatingsReport As New StockRatingsReportLayout
    Public RacersChartReport As New RacersChartReportLayout
    Public PairRatingsReport As New PairRatingsReportLayout
    Public UserDefinedReport As New UserDefinedReportLayout
    Public PredictionReport As New PredictionReportLayout
    Public NestboxCardReport As New NestboxCardReportLayout
    Public PairOffspringReport As New PairOffspringReportLayout
    Public ChipRingFileReport As New ChipRingFileReportLayout
    Public PairsReport As New PairsReportLayout
    Public PedigreeReport2 As New PedigreeReport2Layout
    Public VinylLabelsReport As New VinylLabelsReportLayout
    Public SiblingsReport As New SiblingsReportLayout

End Module

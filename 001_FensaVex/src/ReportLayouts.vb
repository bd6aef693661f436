' The reports' layouts: each names its detail table and its objects, each object bound to a
' field, for the report renderer's stand-in (stubs/CrystalReports) to show.

Public Class PedigreeReportLayout
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Protected Overrides Sub DefineLayout()
        DetailTable = "Birds"
        AddField("BandNo1", "Birds.BandNo")
        AddField("BirdName1", "Birds.BirdName")
        AddField("BirdColour1", "Birds.BirdColour")
        AddField("Strain1", "Birds.Strain")
        AddField("PedNotes1", "Birds.PedNotes")
    End Sub
End Class

Public Class RaceEntryFormLayout
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Protected Overrides Sub DefineLayout()
        DetailTable = "RacesFlown"
        AddField("BandNo1", "RacesFlown.BandNo")
        AddField("BirdColour1", "RacesFlown.BirdColour")
        AddField("Sex1", "RacesFlown.Sex")
        AddField("RaceName1", "RacesFlown.RaceName")
        AddField("RaceDate1", "RacesFlown.RaceDate")
    End Sub
End Class

Public Class M1HistoryReportLayout
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Protected Overrides Sub DefineLayout()
        DetailTable = "M1RaceInfo"
        AddField("EventNo1", "M1RaceInfo.EventNo")
        AddField("BandNo1", "M1RaceInfo.BandNo")
        AddField("ClockDate1", "M1RaceInfo.ClockDate")
        AddField("ClockTime1", "M1RaceInfo.ClockTime")
        AddField("Colour1", "M1RaceInfo.Colour")
        AddField("Sex1", "M1RaceInfo.Sex")
        AddField("Position1", "M1RaceInfo.Position")
    End Sub
End Class

Public Class OffspringReportLayout
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Protected Overrides Sub DefineLayout()
        DetailTable = "Offspring"
        AddField("BandNo1", "Offspring.BandNo")
        AddField("BirdName1", "Offspring.BirdName")
        AddField("BirdColour1", "Offspring.BirdColour")
        AddField("Sex1", "Offspring.Sex")
        AddField("Sire1", "Offspring.Sire")
        AddField("Dam1", "Offspring.Dam")
    End Sub
End Class

Public Class RacersRatingsReportLayout
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Protected Overrides Sub DefineLayout()
        DetailTable = "RacersRatings"
        AddField("BandNo1", "RacersRatings.BandNo")
        AddField("RatedYear1", "RacersRatings.RatedYear")
        AddField("Rating1", "RacersRatings.Rating")
        AddField("RacesFlown1", "RacersRatings.RacesFlown")
        AddField("Sire1", "RacersRatings.Sire")
        AddField("Dam1", "RacersRatings.Dam")
    End Sub
End Class

Public Class BirdRaceRecordReportLayout
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Protected Overrides Sub DefineLayout()
        DetailTable = "RacesFlownTemp"
        AddField("BandNo1", "RacesFlownTemp.BandNo")
        AddField("RaceName1", "RacesFlownTemp.RaceName")
        AddField("RaceDate1", "RacesFlownTemp.RaceDate")
        AddField("Distance1", "RacesFlownTemp.Distance")
        AddField("Velocity1", "RacesFlownTemp.Velocity")
        AddField("LoftPos1", "RacesFlownTemp.LoftPos")
        AddField("LoftPoints1", "RacesFlownTemp.LoftPoints")
    End Sub
End Class

Public Class LoftRaceReportLayout
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Protected Overrides Sub DefineLayout()
        DetailTable = "RacesFlown"
        AddField("RaceName1", "RacesFlown.RaceName")
        AddField("RaceDate1", "RacesFlown.RaceDate")
        AddField("BandNo1", "RacesFlown.BandNo")
        AddField("Velocity1", "RacesFlown.Velocity")
        AddField("LoftPos1", "RacesFlown.LoftPos")
        AddField("ClubPos1", "RacesFlown.ClubPos")
    End Sub
End Class

Public Class StockRatingsReportLayout
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Protected Overrides Sub DefineLayout()
        DetailTable = "StockBirdRatings"
        AddField("RingNo1", "StockBirdRatings.RingNo")
        AddField("RatedYear1", "StockBirdRatings.RatedYear")
        AddField("Rating1", "StockBirdRatings.Rating")
    End Sub
End Class

Public Class RacersChartReportLayout
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Protected Overrides Sub DefineLayout()
        DetailTable = "RacersRatings"
        AddField("BandNo1", "RacersRatings.BandNo")
        AddField("RatedYear1", "RacersRatings.RatedYear")
        AddField("Rating1", "RacersRatings.Rating")
    End Sub
End Class

Public Class PairRatingsReportLayout
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Protected Overrides Sub DefineLayout()
        DetailTable = "PairRatings"
        AddField("PairId1", "PairRatings.PairId")
        AddField("RatedYear1", "PairRatings.RatedYear")
        AddField("Rating1", "PairRatings.Rating")
    End Sub
End Class

Public Class UserDefinedReportLayout
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Protected Overrides Sub DefineLayout()
        DetailTable = "Birds"
        AddField("BandNo1", "Birds.BandNo")
        AddField("BirdName1", "Birds.BirdName")
        AddField("BirdColour1", "Birds.BirdColour")
        AddField("Sex1", "Birds.Sex")
    End Sub
End Class

Public Class PredictionReportLayout
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Protected Overrides Sub DefineLayout()
        DetailTable = "BirdsPredictedTemp"
    End Sub
End Class

Public Class NestboxCardReportLayout
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Protected Overrides Sub DefineLayout()
        DetailTable = "Pairs"
        AddField("PairName1", "Pairs.PairName")
        AddField("CockRingNo1", "Pairs.CockRingNo")
        AddField("HenRingNo1", "Pairs.HenRingNo")
        AddField("PairedDate1", "Pairs.PairedDate")
    End Sub
End Class

Public Class PairOffspringReportLayout
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Protected Overrides Sub DefineLayout()
        DetailTable = "Offspring"
        AddField("BandNo1", "Offspring.BandNo")
        AddField("BirdColour1", "Offspring.BirdColour")
        AddField("Sex1", "Offspring.Sex")
        AddField("Sire1", "Offspring.Sire")
        AddField("Dam1", "Offspring.Dam")
    End Sub
End Class

Public Class ChipRingFileReportLayout
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Protected Overrides Sub DefineLayout()
        DetailTable = "Birds"
        AddField("BandNo1", "Birds.BandNo")
        AddField("RingNo1", "Birds.RingNo")
        AddField("RingLetters1", "Birds.RingLetters")
        AddField("RingYear1", "Birds.RingYear")
        AddField("BirdColour1", "Birds.BirdColour")
        AddField("Sex1", "Birds.Sex")
    End Sub
End Class

Public Class PairsReportLayout
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Protected Overrides Sub DefineLayout()
        DetailTable = "Pairs"
        AddField("PairName1", "Pairs.PairName")
        AddField("CockRingNo1", "Pairs.CockRingNo")
        AddField("HenRingNo1", "Pairs.HenRingNo")
        AddField("PairedDate1", "Pairs.PairedDate")
        AddField("PairNotes1", "Pairs.PairNotes")
    End Sub
End Class

Public Class PedigreeReport2Layout
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Protected Overrides Sub DefineLayout()
        DetailTable = "Birds"
        AddField("BandNo1", "Birds.BandNo")
        AddField("BirdName1", "Birds.BirdName")
        AddField("BirdColour1", "Birds.BirdColour")
        AddField("Strain1", "Birds.Strain")
        AddField("PedNotes1", "Birds.PedNotes")
    End Sub
End Class

Public Class VinylLabelsReportLayout
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Protected Overrides Sub DefineLayout()
        DetailTable = "Birds"
        AddField("BandNo1", "Birds.BandNo")
        AddField("BirdName1", "Birds.BirdName")
        AddField("BirdColour1", "Birds.BirdColour")
    End Sub
End Class

Public Class SiblingsReportLayout
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Protected Overrides Sub DefineLayout()
        DetailTable = "Offspring"
        AddField("BandNo1", "Offspring.BandNo")
        AddField("BirdName1", "Offspring.BirdName")
        AddField("BirdColour1", "Offspring.BirdColour")
        AddField("Sex1", "Offspring.Sex")
    End Sub
End Class

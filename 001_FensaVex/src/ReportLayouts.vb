' The reports' layouts: each names its detail table and its objects, each object bound to a
' field, for the report renderer's stand-in (stubs/CrystalReports) to show.

Public Class PedigreeReportLayout
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    ''' <summary>
    ''' Only the subject bird is read from the detail table, Birds. Every ancestor object reads a
    ''' table named by its slot, the same names as the Pedigree screen's Slots array, which
    ''' Form1.GetPedigree fills.
    ''' </summary>
    Protected Overrides Sub DefineLayout()
        DetailTable = "Birds"
        ' The four formulas have no field bound to them, so the loft name, slogan, FancierAdress
        ' and contact lines do not come from any Birds column.
        AddFormula("LoftName")
        AddFormula("Slogan")
        AddFormula("FancierAdress")
        AddFormula("FancierContact")
        ' LoftText is fixed text, the word Pedigree, and Box32 is a box with no data behind it.
        AddText("LoftText", "Pedigree")
        AddBox("Box32")
        ' The subject bird's five columns are the same five, Strain, BirdName, BirdColour, BandNo
        ' and PedNotes, that the Pedigree screen's ShowBird puts in its own labels.
        AddField("BandNo1", "Birds.BandNo")
        AddField("BirdName1", "Birds.BirdName")
        AddField("BirdColour1", "Birds.BirdColour")
        AddField("Strain1", "Birds.Strain")
        AddField("PedNotes1", "Birds.PedNotes")
        ' Each ancestor's band and notes from its own table: S the sire, SD the sire's dam, and so on.
        AddField("BandNo7", "S.BandNo")
        AddField("PedNotes7", "S.PedNotes")
        AddField("BandNo2", "SS.BandNo")
        AddField("PedNotes3", "SS.PedNotes")
        ' Great-grandparents' band objects are named after their slot plus 1. For example, SSD1
        ' reads SSD.BandNo, the sire's sire's dam. Their notes are PedNotes2 for SSS and PedNotes9
        ' to PedNotes15 for SSD through DDD, in that order.
        AddField("SSS1", "SSS.BandNo")
        AddField("PedNotes2", "SSS.PedNotes")
        AddField("SSD1", "SSD.BandNo")
        AddField("PedNotes9", "SSD.PedNotes")
        AddField("BandNo4", "SD.BandNo")
        AddField("PedNotes4", "SD.PedNotes")
        AddField("SDS1", "SDS.BandNo")
        AddField("PedNotes10", "SDS.PedNotes")
        AddField("SDD1", "SDD.BandNo")
        AddField("PedNotes11", "SDD.PedNotes")
        ' The dam's half repeats the sire's, with each slot's leading S changed to D: D, DS, DSS,
        ' DSD, DD, DDS, DDD.
        AddField("BandNo8", "D.BandNo")
        AddField("PedNotes8", "D.PedNotes")
        AddField("BandNo5", "DS.BandNo")
        AddField("PedNotes5", "DS.PedNotes")
        AddField("DSS1", "DSS.BandNo")
        AddField("PedNotes12", "DSS.PedNotes")
        AddField("DSD1", "DSD.BandNo")
        AddField("PedNotes13", "DSD.PedNotes")
        AddField("BandNo6", "DD.BandNo")
        AddField("PedNotes6", "DD.PedNotes")
        AddField("DDS1", "DDS.BandNo")
        AddField("PedNotes14", "DDS.PedNotes")
        AddField("DDD1", "DDD.BandNo")
        AddField("PedNotes15", "DDD.PedNotes")
    End Sub
End Class

''' <summary>
''' Each RacesFlown row gives one line of the entry form: band, colour, sex, race and date, then
''' Team, Special, Nom and the six pools, each object reading the column of the same name.
''' </summary>
Public Class RaceEntryFormLayout
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Protected Overrides Sub DefineLayout()
        DetailTable = "RacesFlown"
        AddField("BandNo1", "RacesFlown.BandNo")
        AddField("BirdColour1", "RacesFlown.BirdColour")
        AddField("Sex1", "RacesFlown.Sex")
        AddField("RaceName1", "RacesFlown.RaceName")
        AddField("RaceDate1", "RacesFlown.RaceDate")
        AddField("Team1", "RacesFlown.Team")
        AddField("Special1", "RacesFlown.Special")
        AddField("Nom1", "RacesFlown.Nom")
        AddField("Pool1", "RacesFlown.Pool1")
        AddField("Pool2", "RacesFlown.Pool2")
        AddField("Pool3", "RacesFlown.Pool3")
        AddField("Pool4", "RacesFlown.Pool4")
        AddField("Pool5", "RacesFlown.Pool5")
        AddField("Pool6", "RacesFlown.Pool6")
    End Sub
End Class

''' <summary>
''' Every column comes from M1RaceInfo, one detail line per row, giving event, band, clock date and
''' time, colour, sex and position.
''' </summary>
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

''' <summary>
''' Offspring is the table the Offspring screen clears and refills with the birds whose sire or dam
''' is OffspringParent, so this report lists the rows that table holds.
''' </summary>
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

''' <summary>
''' Title1 is fixed text, and Season and Team are formulas with no field behind them. The rows come
''' from RacersRatings, which RacersChartReportLayout also reads.
''' </summary>
Public Class RacersRatingsReportLayout
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Protected Overrides Sub DefineLayout()
        DetailTable = "RacersRatings"
        AddText("Title1", "RACE BIRD RATINGS")
        AddFormula("Season")
        AddFormula("Team")
        AddField("BandNo1", "RacersRatings.BandNo")
        AddField("RatedYear1", "RacersRatings.RatedYear")
        AddField("Rating1", "RacersRatings.Rating")
        AddField("RacesFlown1", "RacersRatings.RacesFlown")
        AddField("Sire1", "RacersRatings.Sire")
        AddField("Dam1", "RacersRatings.Dam")
    End Sub
End Class

''' <summary>
''' RacesFlownTemp is a table of its own, apart from the RacesFlown table that the entry form and
''' loft race layouts read. Each of its rows gives a line of distance, velocity, the four positions,
''' birds competing and points.
''' </summary>
Public Class BirdRaceRecordReportLayout
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Protected Overrides Sub DefineLayout()
        DetailTable = "RacesFlownTemp"
        AddText("Title1", "BIRD RACE RECORD")
        AddFormula("Season")
        AddField("BandNo1", "RacesFlownTemp.BandNo")
        AddField("RaceName1", "RacesFlownTemp.RaceName")
        AddField("RaceDate1", "RacesFlownTemp.RaceDate")
        AddField("Distance1", "RacesFlownTemp.Distance")
        AddField("Velocity1", "RacesFlownTemp.Velocity")
        AddField("LoftPos1", "RacesFlownTemp.LoftPos")
        AddField("ClubPos1", "RacesFlownTemp.ClubPos")
        AddField("FedPos1", "RacesFlownTemp.FedPos")
        AddField("UnionPos1", "RacesFlownTemp.UnionPos")
        AddField("BirdsCompeting1", "RacesFlownTemp.BirdsCompeting")
        AddField("LoftPoints1", "RacesFlownTemp.LoftPoints")
    End Sub
End Class

''' <summary>
''' LoftRaceReport reads the same RacesFlown table as RaceEntryForm but shows results instead of
''' entries: weather, velocity, loft, club, federation and union positions, prize money and loft
''' points.
''' </summary>
Public Class LoftRaceReportLayout
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Protected Overrides Sub DefineLayout()
        DetailTable = "RacesFlown"
        AddField("RaceName1", "RacesFlown.RaceName")
        AddField("RaceDate1", "RacesFlown.RaceDate")
        AddField("Distance1", "RacesFlown.Distance")
        AddField("Weather1", "RacesFlown.Weather")
        AddField("BandNo1", "RacesFlown.BandNo")
        AddField("BirdColour1", "RacesFlown.BirdColour")
        AddField("Sex1", "RacesFlown.Sex")
        AddField("Velocity1", "RacesFlown.Velocity")
        AddField("LoftPos1", "RacesFlown.LoftPos")
        AddField("ClubPos1", "RacesFlown.ClubPos")
        AddField("FedPos1", "RacesFlown.FedPos")
        AddField("UnionPos1", "RacesFlown.UnionPos")
        AddField("PrizeMoney1", "RacesFlown.PrizeMoney")
        AddField("LoftPoints1", "RacesFlown.LoftPoints")
    End Sub
End Class

''' <summary>
''' Stock birds are keyed here by RingNo, where the racer layouts use BandNo. Title is a formula
''' with no field bound to it.
''' </summary>
Public Class StockRatingsReportLayout
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Protected Overrides Sub DefineLayout()
        AddFormula("Title")
        DetailTable = "StockBirdRatings"
        AddField("RingNo1", "StockBirdRatings.RingNo")
        AddField("RatedYear1", "StockBirdRatings.RatedYear")
        AddField("Rating1", "StockBirdRatings.Rating")
    End Sub
End Class

''' <summary>
''' This layout uses the same RacersRatings table as RacersRatingsReportLayout, cut down to band,
''' rated year and rating.
''' </summary>
Public Class RacersChartReportLayout
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Protected Overrides Sub DefineLayout()
        DetailTable = "RacersRatings"
        AddField("BandNo1", "RacersRatings.BandNo")
        AddField("RatedYear1", "RacersRatings.RatedYear")
        AddField("Rating1", "RacersRatings.Rating")
    End Sub
End Class

''' <summary>
''' The pair's name, cock and hen come in as formulas, because the PairRatings rows carry only
''' PairId, rated year and rating.
''' </summary>
Public Class PairRatingsReportLayout
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Protected Overrides Sub DefineLayout()
        AddFormula("PairName")
        AddFormula("Cock")
        AddFormula("Hen")
        DetailTable = "PairRatings"
        AddField("PairId1", "PairRatings.PairId")
        AddField("RatedYear1", "PairRatings.RatedYear")
        AddField("Rating1", "PairRatings.Rating")
    End Sub
End Class

''' <summary>
''' Four Birds columns make up each line: band, name, colour and sex.
''' </summary>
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

''' <summary>
''' BirdsPredictedTemp supplies band, average position and total races flown for each line.
''' </summary>
Public Class PredictionReportLayout
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Protected Overrides Sub DefineLayout()
        DetailTable = "BirdsPredictedTemp"
        AddField("BandNo1", "BirdsPredictedTemp.BandNo")
        AddField("AvePos1", "BirdsPredictedTemp.AvePos")
        AddField("TotRacesFlown1", "BirdsPredictedTemp.TotRacesFlown")
    End Sub
End Class

''' <summary>
''' Each Pairs row gives one card. Round1 to Round3 are fixed lines of blanks for filling in by
''' hand, three breeding rounds per card.
''' </summary>
Public Class NestboxCardReportLayout
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Protected Overrides Sub DefineLayout()
        AddFormula("LoftName")
        DetailTable = "Pairs"
        AddField("PairName1", "Pairs.PairName")
        AddField("CockRingNo1", "Pairs.CockRingNo")
        AddField("HenRingNo1", "Pairs.HenRingNo")
        AddField("PairedDate1", "Pairs.PairedDate")
        AddText("Round1", "1st round: eggs laid ______ hatched ______ young ringed ______")
        AddText("Round2", "2nd round: eggs laid ______ hatched ______ young ringed ______")
        AddText("Round3", "3rd round: eggs laid ______ hatched ______ young ringed ______")
    End Sub
End Class

''' <summary>
''' This reads the same Offspring table as the Offspring and Siblings layouts, with band, colour,
''' sex, sire and dam but no name.
''' </summary>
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

''' <summary>
''' The band is printed next to the Birds columns RingNo, RingLetters and RingYear, with colour and
''' sex.
''' </summary>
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

''' <summary>
''' Each Pairs row gives a line of pair name, cock and hen ring numbers, paired date and PairNotes.
''' </summary>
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

''' <summary>
''' This has the same header, subject bird and three ancestor generations as PedigreeReportLayout,
''' with the same object names, but Box4 and Box5 replace Box32 and a fourth generation is added.
''' </summary>
Public Class PedigreeReport2Layout
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Protected Overrides Sub DefineLayout()
        DetailTable = "Birds"
        AddFormula("LoftName")
        AddFormula("Slogan")
        AddFormula("FancierAdress")
        AddFormula("FancierContact")
        AddText("LoftText", "Pedigree")
        AddBox("Box4")
        AddBox("Box5")
        AddField("BandNo1", "Birds.BandNo")
        AddField("BirdName1", "Birds.BirdName")
        AddField("BirdColour1", "Birds.BirdColour")
        AddField("Strain1", "Birds.Strain")
        AddField("PedNotes1", "Birds.PedNotes")
        ' Each ancestor's band and notes from its own table: S the sire, SD the sire's dam, and so on.
        AddField("BandNo7", "S.BandNo")
        AddField("PedNotes7", "S.PedNotes")
        AddField("BandNo2", "SS.BandNo")
        AddField("PedNotes3", "SS.PedNotes")
        AddField("SSS1", "SSS.BandNo")
        AddField("PedNotes2", "SSS.PedNotes")
        ' The fourth generation is band only, with no notes. It runs BandNo9 to BandNo24 in tree
        ' order, so BandNo10 is SSSD, the sire's sire's sire's dam, and BandNo24 is DDDD. These
        ' four-letter tables go one generation past the Pedigree screen's Slots.
        AddField("BandNo9", "SSSS.BandNo")
        AddField("BandNo10", "SSSD.BandNo")
        AddField("SSD1", "SSD.BandNo")
        AddField("PedNotes9", "SSD.PedNotes")
        AddField("BandNo11", "SSDS.BandNo")
        AddField("BandNo12", "SSDD.BandNo")
        AddField("BandNo4", "SD.BandNo")
        AddField("PedNotes4", "SD.PedNotes")
        AddField("SDS1", "SDS.BandNo")
        AddField("PedNotes10", "SDS.PedNotes")
        AddField("BandNo13", "SDSS.BandNo")
        AddField("BandNo14", "SDSD.BandNo")
        AddField("SDD1", "SDD.BandNo")
        AddField("PedNotes11", "SDD.PedNotes")
        AddField("BandNo15", "SDDS.BandNo")
        AddField("BandNo16", "SDDD.BandNo")
        AddField("BandNo8", "D.BandNo")
        AddField("PedNotes8", "D.PedNotes")
        AddField("BandNo5", "DS.BandNo")
        AddField("PedNotes5", "DS.PedNotes")
        AddField("DSS1", "DSS.BandNo")
        AddField("PedNotes12", "DSS.PedNotes")
        AddField("BandNo17", "DSSS.BandNo")
        AddField("BandNo18", "DSSD.BandNo")
        AddField("DSD1", "DSD.BandNo")
        AddField("PedNotes13", "DSD.PedNotes")
        AddField("BandNo19", "DSDS.BandNo")
        AddField("BandNo20", "DSDD.BandNo")
        AddField("BandNo6", "DD.BandNo")
        AddField("PedNotes6", "DD.PedNotes")
        AddField("DDS1", "DDS.BandNo")
        AddField("PedNotes14", "DDS.PedNotes")
        AddField("BandNo21", "DDSS.BandNo")
        AddField("BandNo22", "DDSD.BandNo")
        AddField("DDD1", "DDD.BandNo")
        AddField("PedNotes15", "DDD.PedNotes")
        AddField("BandNo23", "DDDS.BandNo")
        AddField("BandNo24", "DDDD.BandNo")
    End Sub
End Class

Public Class VinylLabelsReportLayout
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Protected Overrides Sub DefineLayout()
        ' The race result typed under Vinyl Labels, printed with the bird's band and name.
        AddFormula("Distance")
        AddFormula("RaceDate")
        AddFormula("Position")
        AddFormula("LabelText")
        ' The band, name and colour come from the Birds rows, while the race result above is
        ' formula text not read from Birds.
        DetailTable = "Birds"
        AddField("BandNo1", "Birds.BandNo")
        AddField("BirdName1", "Birds.BirdName")
        AddField("BirdColour1", "Birds.BirdColour")
    End Sub
End Class

''' <summary>
''' Title is a formula, and the rows come from Offspring. HatchDate is read here and by no other
''' layout in this file.
''' </summary>
Public Class SiblingsReportLayout
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Protected Overrides Sub DefineLayout()
        AddFormula("Title")
        DetailTable = "Offspring"
        AddField("BandNo1", "Offspring.BandNo")
        AddField("BirdName1", "Offspring.BirdName")
        AddField("BirdColour1", "Offspring.BirdColour")
        AddField("Sex1", "Offspring.Sex")
        AddField("HatchDate1", "Offspring.HatchDate")
    End Sub
End Class

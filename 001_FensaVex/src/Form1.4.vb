Imports System.Drawing.Imaging
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Data.SqlServerCe
Imports System.Data.OleDb
Imports VB = Microsoft.VisualBasic
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports Microsoft.VisualBasic.PowerPacks


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the print button. Only the values 0 and 1 of the Pedigree setting have a branch. Any
    ''' other value matches neither If, so after GetPedigree nothing is styled, bound or shown.
    ''' </summary>
    Private Sub PrintPedBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPedBtn.Click

        ' This call runs before any DataSet1 table is read by the band queries or bound to a
        ' report below.
        GetPedigree()

        ' Layout 0 works only on PedigreeReport2. Its 30 band slots are the names passed to
        ' ResetSlotColours further down.
        If Settings2.Default.Pedigree = 0 Then

            ' The loft text takes LoftNameFont1 here. The other layout uses LoftNameFont2 for its
            ' object of the same name.
            Dim BoxText As TextObject = PedigreeReport2.ReportDefinition.ReportObjects("LoftText")
            ' A new Font is built from the stored font's name, size and style and passed to
            ' ApplyFont. This runs on every click, so a font changed in Settings1 appears on the
            ' next print.
            BoxText.ApplyFont(New Font(Settings1.Default.LoftNameFont1.Name, Settings1.Default.LoftNameFont1.Size, Settings1.Default.LoftNameFont1.Style))

            Dim boxobj4 As BoxObject
            ' Only this layout colours two boxes. Box4 takes the heading colour and Box5 the body
            ' colour, both read fresh from Settings1 on each click.
            boxobj4 = PedigreeReport2.ReportDefinition.ReportObjects("Box4") 'Box object on report selected
            boxobj4.FillColor = Settings1.Default.HeadingColour

            Dim boxobj5 As BoxObject
            boxobj5 = PedigreeReport2.ReportDefinition.ReportObjects("Box5") 'Box object on report selected
            boxobj5.FillColor = Settings1.Default.BodyColour

            ' The note fields fall into three font groups: PedNotes1, 7 and 8 use PedNotesFont1;
            ' PedNotes3 to 6 use PedNotesFont2; PedNotes2 and 9 to 15 use PedNotesFont3. The other
            ' layout repeats the same grouping.
            Dim PedNotes1 As FieldObject
            ' The result of the lookup is assigned to a FieldObject variable, so the name must
            ' refer to a field object on PedigreeReport2. A different kind of report object would
            ' fail the conversion at run time.
            PedNotes1 = PedigreeReport2.ReportDefinition.ReportObjects("PedNotes1")
            PedNotes1.ApplyFont(New Font(Settings1.Default.PedNotesFont1.Name, Settings1.Default.PedNotesFont1.Size, Settings1.Default.PedNotesFont1.Style))

            Dim PedNotes7 As FieldObject
            PedNotes7 = PedigreeReport2.ReportDefinition.ReportObjects("PedNotes7")
            PedNotes7.ApplyFont(New Font(Settings1.Default.PedNotesFont1.Name, Settings1.Default.PedNotesFont1.Size, Settings1.Default.PedNotesFont1.Style))

            Dim PedNotes8 As FieldObject
            PedNotes8 = PedigreeReport2.ReportDefinition.ReportObjects("PedNotes8")
            PedNotes8.ApplyFont(New Font(Settings1.Default.PedNotesFont1.Name, Settings1.Default.PedNotesFont1.Size, Settings1.Default.PedNotesFont1.Style))

            Dim PedNotes3 As FieldObject
            PedNotes3 = PedigreeReport2.ReportDefinition.ReportObjects("PedNotes3")
            ' PedNotes3 starts the second font group, which runs to PedNotes6.
            PedNotes3.ApplyFont(New Font(Settings1.Default.PedNotesFont2.Name, Settings1.Default.PedNotesFont2.Size, Settings1.Default.PedNotesFont2.Style))

            Dim PedNotes4 As FieldObject
            PedNotes4 = PedigreeReport2.ReportDefinition.ReportObjects("PedNotes4")
            PedNotes4.ApplyFont(New Font(Settings1.Default.PedNotesFont2.Name, Settings1.Default.PedNotesFont2.Size, Settings1.Default.PedNotesFont2.Style))

            Dim PedNotes5 As FieldObject
            PedNotes5 = PedigreeReport2.ReportDefinition.ReportObjects("PedNotes5")
            PedNotes5.ApplyFont(New Font(Settings1.Default.PedNotesFont2.Name, Settings1.Default.PedNotesFont2.Size, Settings1.Default.PedNotesFont2.Style))

            Dim PedNotes6 As FieldObject
            PedNotes6 = PedigreeReport2.ReportDefinition.ReportObjects("PedNotes6")
            PedNotes6.ApplyFont(New Font(Settings1.Default.PedNotesFont2.Name, Settings1.Default.PedNotesFont2.Size, Settings1.Default.PedNotesFont2.Style))

            Dim PedNotes2 As FieldObject
            PedNotes2 = PedigreeReport2.ReportDefinition.ReportObjects("PedNotes2")
            ' PedNotes2 starts the third group. It shares PedNotesFont3 with PedNotes9 to
            ' PedNotes15.
            PedNotes2.ApplyFont(New Font(Settings1.Default.PedNotesFont3.Name, Settings1.Default.PedNotesFont3.Size, Settings1.Default.PedNotesFont3.Style))

            Dim PedNotes9 As FieldObject
            PedNotes9 = PedigreeReport2.ReportDefinition.ReportObjects("PedNotes9")
            PedNotes9.ApplyFont(New Font(Settings1.Default.PedNotesFont3.Name, Settings1.Default.PedNotesFont3.Size, Settings1.Default.PedNotesFont3.Style))

            Dim PedNotes10 As FieldObject
            PedNotes10 = PedigreeReport2.ReportDefinition.ReportObjects("PedNotes10")
            PedNotes10.ApplyFont(New Font(Settings1.Default.PedNotesFont3.Name, Settings1.Default.PedNotesFont3.Size, Settings1.Default.PedNotesFont3.Style))

            Dim PedNotes11 As FieldObject
            PedNotes11 = PedigreeReport2.ReportDefinition.ReportObjects("PedNotes11")
            PedNotes11.ApplyFont(New Font(Settings1.Default.PedNotesFont3.Name, Settings1.Default.PedNotesFont3.Size, Settings1.Default.PedNotesFont3.Style))

            Dim PedNotes12 As FieldObject
            PedNotes12 = PedigreeReport2.ReportDefinition.ReportObjects("PedNotes12")
            PedNotes12.ApplyFont(New Font(Settings1.Default.PedNotesFont3.Name, Settings1.Default.PedNotesFont3.Size, Settings1.Default.PedNotesFont3.Style))

            Dim PedNotes13 As FieldObject
            PedNotes13 = PedigreeReport2.ReportDefinition.ReportObjects("PedNotes13")
            PedNotes13.ApplyFont(New Font(Settings1.Default.PedNotesFont3.Name, Settings1.Default.PedNotesFont3.Size, Settings1.Default.PedNotesFont3.Style))

            Dim PedNotes14 As FieldObject
            PedNotes14 = PedigreeReport2.ReportDefinition.ReportObjects("PedNotes14")
            PedNotes14.ApplyFont(New Font(Settings1.Default.PedNotesFont3.Name, Settings1.Default.PedNotesFont3.Size, Settings1.Default.PedNotesFont3.Style))

            Dim PedNotes15 As FieldObject
            PedNotes15 = PedigreeReport2.ReportDefinition.ReportObjects("PedNotes15")
            PedNotes15.ApplyFont(New Font(Settings1.Default.PedNotesFont3.Name, Settings1.Default.PedNotesFont3.Size, Settings1.Default.PedNotesFont3.Style))


            ' StringList takes one band number for each table that has a row. It is used only to
            ' count how many slots hold each value, never to decide which slot gets painted.
            Dim StringList As List(Of String) = New List(Of String)

            'Gets SireBand

            Dim S = From row In DataSet1.S
                        Select row.BandNo

            ' Each query is deferred, so S.Count and S.First each enumerate the table again. Only
            ' the first row's BandNo is taken, so a table with several rows still fills one slot.
            ' A table with no rows adds nothing.
            If S.Count <> 0 Then StringList.Add(S.First)

            'Gets SSBand

            Dim SS = From row In DataSet1.SS
                        Select row.BandNo

            ' SS and DS follow S. In the painting loop their values map to slots BandNo2 and
            ' BandNo5, and S maps to BandNo7.
            If SS.Count <> 0 Then StringList.Add(SS.First)

            'Gets DSBand

            Dim DS = From row In DataSet1.DS
                       Select row.BandNo

            If DS.Count <> 0 Then StringList.Add(DS.First)

            'Gets SSSBand

            Dim SSS = From row In DataSet1.SSS
                      Select row.BandNo

            ' The three-letter tables SSS, SDS, DSS and DDS fill the report objects SSS1, SDS1,
            ' DSS1 and DDS1, not numbered BandNo slots.
            If SSS.Count <> 0 Then StringList.Add(SSS.First)

            'Gets SDSBand

            Dim SDS = From row In DataSet1.SDS
                      Select row.BandNo

            If SDS.Count <> 0 Then StringList.Add(SDS.First)

            'Gets DSSBand

            Dim DSS = From row In DataSet1.DSS
                      Select row.BandNo

            If DSS.Count <> 0 Then StringList.Add(DSS.First)

            'Gets DDSBand

            Dim DDS = From row In DataSet1.DDS
                      Select row.BandNo

            If DDS.Count <> 0 Then StringList.Add(DDS.First)

            'Gets SSSSBand

            Dim SSSS = From row In DataSet1.SSSS
                       Select row.BandNo

            ' The four-letter tables SSSS to DDDS map in order to the odd slots BandNo9, 11, 13,
            ' 15, 17, 19, 21 and 23. Only this layout reads them.
            If SSSS.Count <> 0 Then StringList.Add(SSSS.First)

            'Gets SSDSBand

            Dim SSDS = From row In DataSet1.SSDS
                       Select row.BandNo

            If SSDS.Count <> 0 Then StringList.Add(SSDS.First)

            'Gets SDSSBand

            Dim SDSS = From row In DataSet1.SDSS
                       Select row.BandNo

            If SDSS.Count <> 0 Then StringList.Add(SDSS.First)

            'Gets SDDSBand

            Dim SDDS = From row In DataSet1.SDDS
                       Select row.BandNo

            If SDDS.Count <> 0 Then StringList.Add(SDDS.First)

            'Gets DSSSBand

            Dim DSSS = From row In DataSet1.DSSS
                       Select row.BandNo

            If DSSS.Count <> 0 Then StringList.Add(DSSS.First)

            'Gets DSDSBand

            Dim DSDS = From row In DataSet1.DSDS
                       Select row.BandNo

            If DSDS.Count <> 0 Then StringList.Add(DSDS.First)

            'Gets DDSSBand

            Dim DDSS = From row In DataSet1.DDSS
                       Select row.BandNo

            If DDSS.Count <> 0 Then StringList.Add(DDSS.First)

            'Gets DDDSBand

            Dim DDDS = From row In DataSet1.DDDS
                       Select row.BandNo

            If DDDS.Count <> 0 Then StringList.Add(DDDS.First)

            'Gets DamBand

            Dim D = From row In DataSet1.D
                        Select row.BandNo


            ' D and the tables after it make up the second group of 15 entries. D maps to BandNo8,
            ' SD to BandNo4 and DD to BandNo6.
            If D.Count <> 0 Then StringList.Add(D.First)

            'Gets SDBand

            Dim SD = From row In DataSet1.SD
                        Select row.BandNo

            If SD.Count <> 0 Then StringList.Add(SD.First)

            'Gets DDBand

            Dim DD = From row In DataSet1.DD
                       Select row.BandNo

            If DD.Count <> 0 Then StringList.Add(DD.First)

            'Gets SSDBand

            Dim SSD = From row In DataSet1.SSD
                      Select row.BandNo

            ' SSD to DDD fill the objects SSD1, SDD1, DSD1 and DDD1, the same way as their
            ' counterparts ending in S.
            If SSD.Count <> 0 Then StringList.Add(SSD.First)

            'Gets SDDBand

            Dim SDD = From row In DataSet1.SDD
                      Select row.BandNo

            If SDD.Count <> 0 Then StringList.Add(SDD.First)

            'Gets DSDBand

            Dim DSD = From row In DataSet1.DSD
                      Select row.BandNo

            If DSD.Count <> 0 Then StringList.Add(DSD.First)

            'Gets DDDBand

            Dim DDD = From row In DataSet1.DDD
                      Select row.BandNo

            If DDD.Count <> 0 Then StringList.Add(DDD.First)

            'Gets SSSDBand

            Dim SSSD = From row In DataSet1.SSSD
                       Select row.BandNo

            ' SSSD to DDDD map in order to the even slots BandNo10 to BandNo24.
            If SSSD.Count <> 0 Then StringList.Add(SSSD.First)

            'Gets SSDDBand

            Dim SSDD = From row In DataSet1.SSDD
                       Select row.BandNo

            If SSDD.Count <> 0 Then StringList.Add(SSDD.First)

            'Gets SDSDBand

            Dim SDSD = From row In DataSet1.SDSD
                       Select row.BandNo

            If SDSD.Count <> 0 Then StringList.Add(SDSD.First)

            'Gets SDDDBand

            Dim SDDD = From row In DataSet1.SDDD
                       Select row.BandNo

            If SDDD.Count <> 0 Then StringList.Add(SDDD.First)

            'Gets DSSDBand

            Dim DSSD = From row In DataSet1.DSSD
                       Select row.BandNo

            If DSSD.Count <> 0 Then StringList.Add(DSSD.First)

            'Gets DSDDBand

            Dim DSDD = From row In DataSet1.DSDD
                       Select row.BandNo

            If DSDD.Count <> 0 Then StringList.Add(DSDD.First)

            'Gets DDSDBand

            Dim DDSD = From row In DataSet1.DDSD
                       Select row.BandNo

            If DDSD.Count <> 0 Then StringList.Add(DDSD.First)

            'Gets DDDDBand

            Dim DDDD = From row In DataSet1.DDDD
                       Select row.BandNo

            ' StringList now holds between 0 and 30 entries, one for each table that had a row.
            ' With 0 or 1 entries no band can repeat, so the loop below paints nothing.
            If DDDD.Count <> 0 Then StringList.Add(DDDD.First)

            'Setting colours for duplicates------------------------------------------------------------------------

            Dim colour As Color
            ' White is only a starting value. The first repeated band raises the counter to 1 and
            ' sets a palette colour before any slot is painted, so this loop never writes White.
            colour = Color.White

            ' Distinct yields each band number once. The loop below then counts how many entries
            ' of StringList equal each one.
            Dim duplicatestr As IEnumerable(Of String) = StringList.[Select](Function(x) x).Distinct()

            ' Restores all 30 slots to their cached first-seen backgrounds before any painting.
            ' Without this step, a slot highlighted for an earlier bird would keep that colour
            ' even when its new band number is unique.
            ResetSlotColours(PedigreeReport2, "BandNo7", "BandNo2", "BandNo5", "SSS1", "SDS1", "DSS1", "DDS1", "BandNo9", "BandNo11", "BandNo13", "BandNo15", "BandNo17", "BandNo19", "BandNo21", "BandNo23", "BandNo8", "BandNo4", "BandNo6", "SSD1", "SDD1", "DSD1", "DDD1", "BandNo10", "BandNo12", "BandNo14", "BandNo16", "BandNo18", "BandNo20", "BandNo22", "BandNo24")

            ' Counts only the bands that occur more than once, so it selects the palette entry
            ' rather than tracking the loop position. Example: if the loop meets A once, then B
            ' twice, then C three times, A is skipped, B takes case 1 and C takes case 2.
            Dim disctinctcount = 0

            ' The loop value is copied here so the Where lambda compares against the band of the
            ' current pass. The resulting query is consumed within that same pass.
            Dim currentBand As String

            For Each distinctBand As String In duplicatestr

                currentBand = distinctBand

                ' bandlist is deferred and keeps one entry for each copy. Example: StringList X,
                ' Y, X, Z, X gives bandlist X, X, X for X, with Count 3, so X counts as repeated.
                Dim bandlist As IEnumerable(Of String) = StringList.Where(Function(x) x = currentBand).Select(Function(x) x)

                ' A band held by just one slot keeps the background ResetSlotColours gave it.
                If bandlist.Count > 1 Then

                    disctinctcount = disctinctcount + 1

                    ' Eight colours cover eight repeated bands. A ninth or later one matches no
                    ' Case, so colour keeps its last value, LightSeaGreen, and that band shares
                    ' the eighth group's colour.
                    Select Case disctinctcount

                        Case 1
                            colour = Color.MediumAquamarine

                        Case 2
                            colour = Color.LightSteelBlue

                        Case 3
                            colour = Color.Yellow

                        Case 4
                            colour = Color.LightPink

                        Case 5
                            colour = Color.LightCoral

                        Case 6
                            colour = Color.BlanchedAlmond

                        Case 7
                            colour = Color.LightGray

                        Case 8
                            colour = Color.LightSeaGreen

                    End Select

                    ' The inner loop runs once per copy in bandlist, and each pass writes the same
                    ' colour to the same slots. A slot is painted when its table had a row and
                    ' that row's band equals ringnum, so every slot sharing the band ends up in
                    ' this group's colour.
                    For Each ringnum As String In bandlist

                        ' The Count check comes first so that First is never called on an empty
                        ' query, which would throw.
                        If S.Count > 0 AndAlso S.First = ringnum Then

                            Dim PedText1 As FieldObject
                            PedText1 = PedigreeReport2.ReportDefinition.ReportObjects("BandNo7")
                            ' Slots holding a repeated band are coloured here. Every slot was first
                            ' returned to its original background above.
                            PedText1.Border.BackgroundColor = colour

                        End If

                        If SS.Count > 0 AndAlso SS.First = ringnum Then

                            Dim PedText2 As FieldObject
                            PedText2 = PedigreeReport2.ReportDefinition.ReportObjects("BandNo2")
                            ' Each block looks its object up by name again on every pass. The
                            ' names must match field objects on PedigreeReport2, as in the reset
                            ' list.
                            PedText2.Border.BackgroundColor = colour

                        End If

                        If DS.Count > 0 AndAlso DS.First = ringnum Then

                            Dim PedText5 As FieldObject
                            PedText5 = PedigreeReport2.ReportDefinition.ReportObjects("BandNo5")
                            PedText5.Border.BackgroundColor = colour

                        End If

                        ' A slot's object name need not follow the BandNo pattern. The four tables
                        ' from SSS to DDS paint SSS1 to DDS1.
                        If SSS.Count > 0 AndAlso SSS.First = ringnum Then

                            Dim PedText3 As FieldObject
                            PedText3 = PedigreeReport2.ReportDefinition.ReportObjects("SSS1")
                            PedText3.Border.BackgroundColor = colour

                        End If

                        If SDS.Count > 0 AndAlso SDS.First = ringnum Then

                            Dim PedText1 As FieldObject
                            PedText1 = PedigreeReport2.ReportDefinition.ReportObjects("SDS1")
                            PedText1.Border.BackgroundColor = colour

                        End If

                        If DSS.Count > 0 AndAlso DSS.First = ringnum Then

                            Dim PedText2 As FieldObject
                            PedText2 = PedigreeReport2.ReportDefinition.ReportObjects("DSS1")
                            PedText2.Border.BackgroundColor = colour

                        End If

                        If DDS.Count > 0 AndAlso DDS.First = ringnum Then

                            Dim PedText9 As FieldObject
                            PedText9 = PedigreeReport2.ReportDefinition.ReportObjects("DDS1")
                            PedText9.Border.BackgroundColor = colour

                        End If

                        ' BandNo9 to BandNo24 appear only in this layout, which is why the other
                        ' branch has no blocks for the four-letter tables.
                        If SSSS.Count > 0 AndAlso SSSS.First = ringnum Then

                            Dim PedText1 As FieldObject
                            PedText1 = PedigreeReport2.ReportDefinition.ReportObjects("BandNo9")
                            PedText1.Border.BackgroundColor = colour

                        End If

                        If SSDS.Count > 0 AndAlso SSDS.First = ringnum Then

                            Dim PedText1 As FieldObject
                            PedText1 = PedigreeReport2.ReportDefinition.ReportObjects("BandNo11")
                            PedText1.Border.BackgroundColor = colour

                        End If

                        If SDSS.Count > 0 AndAlso SDSS.First = ringnum Then

                            Dim PedText1 As FieldObject
                            PedText1 = PedigreeReport2.ReportDefinition.ReportObjects("BandNo13")
                            PedText1.Border.BackgroundColor = colour

                        End If

                        If SDDS.Count > 0 AndAlso SDDS.First = ringnum Then

                            Dim PedText1 As FieldObject
                            PedText1 = PedigreeReport2.ReportDefinition.ReportObjects("BandNo15")
                            PedText1.Border.BackgroundColor = colour

                        End If

                        If DSSS.Count > 0 AndAlso DSSS.First = ringnum Then

                            Dim PedText1 As FieldObject
                            PedText1 = PedigreeReport2.ReportDefinition.ReportObjects("BandNo17")
                            PedText1.Border.BackgroundColor = colour

                        End If

                        If DSDS.Count > 0 AndAlso DSDS.First = ringnum Then

                            Dim PedText1 As FieldObject
                            PedText1 = PedigreeReport2.ReportDefinition.ReportObjects("BandNo19")
                            PedText1.Border.BackgroundColor = colour

                        End If

                        If DDSS.Count > 0 AndAlso DDSS.First = ringnum Then

                            Dim PedText1 As FieldObject
                            PedText1 = PedigreeReport2.ReportDefinition.ReportObjects("BandNo21")
                            PedText1.Border.BackgroundColor = colour

                        End If

                        If DDDS.Count > 0 AndAlso DDDS.First = ringnum Then

                            Dim PedText1 As FieldObject
                            PedText1 = PedigreeReport2.ReportDefinition.ReportObjects("BandNo23")
                            PedText1.Border.BackgroundColor = colour

                        End If

                        ' The tables starting with D follow. They paint BandNo8, BandNo4 and
                        ' BandNo6, then the objects ending in D1, then the even slots from
                        ' BandNo10.
                        If D.Count > 0 AndAlso D.First = ringnum Then

                            Dim PedText4 As FieldObject
                            PedText4 = PedigreeReport2.ReportDefinition.ReportObjects("BandNo8")
                            PedText4.Border.BackgroundColor = colour

                        End If

                        If SD.Count > 0 AndAlso SD.First = ringnum Then

                            Dim PedText9 As FieldObject
                            PedText9 = PedigreeReport2.ReportDefinition.ReportObjects("BandNo4")
                            PedText9.Border.BackgroundColor = colour

                        End If

                        If DD.Count > 0 AndAlso DD.First = ringnum Then

                            Dim PedText8 As FieldObject
                            PedText8 = PedigreeReport2.ReportDefinition.ReportObjects("BandNo6")
                            PedText8.Border.BackgroundColor = colour

                        End If

                        If SSD.Count > 0 AndAlso SSD.First = ringnum Then

                            Dim PedText1 As FieldObject
                            PedText1 = PedigreeReport2.ReportDefinition.ReportObjects("SSD1")
                            PedText1.Border.BackgroundColor = colour

                        End If

                        If SDD.Count > 0 AndAlso SDD.First = ringnum Then

                            Dim PedText2 As FieldObject
                            PedText2 = PedigreeReport2.ReportDefinition.ReportObjects("SDD1")
                            PedText2.Border.BackgroundColor = colour

                        End If

                        If DSD.Count > 0 AndAlso DSD.First = ringnum Then

                            Dim PedText9 As FieldObject
                            PedText9 = PedigreeReport2.ReportDefinition.ReportObjects("DSD1")
                            PedText9.Border.BackgroundColor = colour

                        End If

                        If DDD.Count > 0 AndAlso DDD.First = ringnum Then

                            Dim PedText8 As FieldObject
                            PedText8 = PedigreeReport2.ReportDefinition.ReportObjects("DDD1")
                            PedText8.Border.BackgroundColor = colour

                        End If

                        If SSSD.Count > 0 AndAlso SSSD.First = ringnum Then

                            Dim PedText1 As FieldObject
                            PedText1 = PedigreeReport2.ReportDefinition.ReportObjects("BandNo10")
                            PedText1.Border.BackgroundColor = colour

                        End If

                        If SSDD.Count > 0 AndAlso SSDD.First = ringnum Then

                            Dim PedText1 As FieldObject
                            PedText1 = PedigreeReport2.ReportDefinition.ReportObjects("BandNo12")
                            PedText1.Border.BackgroundColor = colour

                        End If

                        If SDSD.Count > 0 AndAlso SDSD.First = ringnum Then

                            Dim PedText1 As FieldObject
                            PedText1 = PedigreeReport2.ReportDefinition.ReportObjects("BandNo14")
                            PedText1.Border.BackgroundColor = colour

                        End If

                        If SDDD.Count > 0 AndAlso SDDD.First = ringnum Then

                            Dim PedText1 As FieldObject
                            PedText1 = PedigreeReport2.ReportDefinition.ReportObjects("BandNo16")
                            PedText1.Border.BackgroundColor = colour

                        End If

                        If DSSD.Count > 0 AndAlso DSSD.First = ringnum Then

                            Dim PedText1 As FieldObject
                            PedText1 = PedigreeReport2.ReportDefinition.ReportObjects("BandNo18")
                            PedText1.Border.BackgroundColor = colour

                        End If

                        If DSDD.Count > 0 AndAlso DSDD.First = ringnum Then

                            Dim PedText1 As FieldObject
                            PedText1 = PedigreeReport2.ReportDefinition.ReportObjects("BandNo20")
                            PedText1.Border.BackgroundColor = colour

                        End If

                        If DDSD.Count > 0 AndAlso DDSD.First = ringnum Then

                            Dim PedText1 As FieldObject
                            PedText1 = PedigreeReport2.ReportDefinition.ReportObjects("BandNo22")
                            PedText1.Border.BackgroundColor = colour

                        End If

                        If DDDD.Count > 0 AndAlso DDDD.First = ringnum Then

                            Dim PedText1 As FieldObject
                            PedText1 = PedigreeReport2.ReportDefinition.ReportObjects("BandNo24")
                            PedText1.Border.BackgroundColor = colour

                        End If

                    Next

                End If

            Next

            ' The whole DataSet1 is bound after the styling above. The record that is printed is
            ' narrowed by the viewer's selection formula set below.
            PedigreeReport2.SetDataSource(DataSet1)

            ' Only a non-empty special contact replaces the two fancier formula fields, and
            ' SpecialEmail is used only inside this check. When the contact is empty, both fields
            ' keep whatever text the report already had.
            If Settings2.Default.SpecialContact <> "" Then

                ' Formula text must be a quoted string literal, so the value is wrapped in single
                ' quotes and each apostrophe inside it is doubled. Example: The Birds' Loft
                ' becomes 'The Birds'' Loft'.
                PedigreeReport2.DataDefinition.FormulaFields("FancierAdress").Text = "'" & Replace(Settings2.Default.SpecialContact, "'", "''") & "'"
                PedigreeReport2.DataDefinition.FormulaFields("FancierContact").Text = "'" & Replace(Settings2.Default.SpecialEmail, "'", "''") & "'"

            End If

            ' LoftName and the slogan are set on every print, whether or not a special contact is
            ' present.
            PedigreeReport2.DataDefinition.FormulaFields("LoftName").Text = "'" & Replace(LoftName, "'", "''") & "'"
            ' An apostrophe left undoubled here would end the literal early and leave invalid
            ' formula text.
            PedigreeReport2.DataDefinition.FormulaFields("Slogan").Text = "'" & Replace(Settings2.Default.Slogan, "'", "''") & "'"

            ' The viewer restricts Birds records to the band number typed in the text box. The
            ' same apostrophe doubling keeps any quote in the box inside the literal.
            Reports.CrystalReportViewer1.SelectionFormula = "{Birds.BandNo} = '" & Replace(BandNoTextBox.Text, "'", "''") & "'"
            ' The same report object is handed to the viewer on each click. Its styling persists
            ' between prints, which is why the slot colours are reset rather than assumed to be at
            ' their defaults.
            Reports.CrystalReportViewer1.ReportSource = PedigreeReport2
            ' Show opens the Reports form without blocking, so the handler returns while the
            ' report is on screen.
            Reports.Show()

        End If

        ' This is the three-generation layout. The steps match the branch above, with 14 slots,
        ' LoftNameFont2 for the loft text, and only the body colour on Box32.
        If Settings2.Default.Pedigree = 1 Then

            ' This layout has no heading box to colour. Its loft text and note fields are
            ' otherwise restyled exactly as in layout 0.
            Dim BoxText As TextObject = PedigreeReport.ReportDefinition.ReportObjects("LoftText")
            BoxText.ApplyFont(New Font(Settings1.Default.LoftNameFont2.Name, Settings1.Default.LoftNameFont2.Size, Settings1.Default.LoftNameFont2.Style))

            Dim boxobj32 As BoxObject
            boxobj32 = PedigreeReport.ReportDefinition.ReportObjects("Box32") 'Box object on report selected
            boxobj32.FillColor = Settings1.Default.BodyColour

            ' The same three font groups apply, so every PedNotes name from 1 to 15 must also be a
            ' field object on PedigreeReport.
            Dim PedNotes1 As FieldObject
            PedNotes1 = PedigreeReport.ReportDefinition.ReportObjects("PedNotes1")
            PedNotes1.ApplyFont(New Font(Settings1.Default.PedNotesFont1.Name, Settings1.Default.PedNotesFont1.Size, Settings1.Default.PedNotesFont1.Style))

            Dim PedNotes7 As FieldObject
            PedNotes7 = PedigreeReport.ReportDefinition.ReportObjects("PedNotes7")
            PedNotes7.ApplyFont(New Font(Settings1.Default.PedNotesFont1.Name, Settings1.Default.PedNotesFont1.Size, Settings1.Default.PedNotesFont1.Style))

            Dim PedNotes8 As FieldObject
            PedNotes8 = PedigreeReport.ReportDefinition.ReportObjects("PedNotes8")
            PedNotes8.ApplyFont(New Font(Settings1.Default.PedNotesFont1.Name, Settings1.Default.PedNotesFont1.Size, Settings1.Default.PedNotesFont1.Style))

            Dim PedNotes3 As FieldObject
            PedNotes3 = PedigreeReport.ReportDefinition.ReportObjects("PedNotes3")
            PedNotes3.ApplyFont(New Font(Settings1.Default.PedNotesFont2.Name, Settings1.Default.PedNotesFont2.Size, Settings1.Default.PedNotesFont2.Style))

            Dim PedNotes4 As FieldObject
            PedNotes4 = PedigreeReport.ReportDefinition.ReportObjects("PedNotes4")
            PedNotes4.ApplyFont(New Font(Settings1.Default.PedNotesFont2.Name, Settings1.Default.PedNotesFont2.Size, Settings1.Default.PedNotesFont2.Style))

            Dim PedNotes5 As FieldObject
            PedNotes5 = PedigreeReport.ReportDefinition.ReportObjects("PedNotes5")
            PedNotes5.ApplyFont(New Font(Settings1.Default.PedNotesFont2.Name, Settings1.Default.PedNotesFont2.Size, Settings1.Default.PedNotesFont2.Style))

            Dim PedNotes6 As FieldObject
            PedNotes6 = PedigreeReport.ReportDefinition.ReportObjects("PedNotes6")
            PedNotes6.ApplyFont(New Font(Settings1.Default.PedNotesFont2.Name, Settings1.Default.PedNotesFont2.Size, Settings1.Default.PedNotesFont2.Style))

            Dim PedNotes2 As FieldObject
            PedNotes2 = PedigreeReport.ReportDefinition.ReportObjects("PedNotes2")
            PedNotes2.ApplyFont(New Font(Settings1.Default.PedNotesFont3.Name, Settings1.Default.PedNotesFont3.Size, Settings1.Default.PedNotesFont3.Style))

            Dim PedNotes9 As FieldObject
            PedNotes9 = PedigreeReport.ReportDefinition.ReportObjects("PedNotes9")
            PedNotes9.ApplyFont(New Font(Settings1.Default.PedNotesFont3.Name, Settings1.Default.PedNotesFont3.Size, Settings1.Default.PedNotesFont3.Style))

            Dim PedNotes10 As FieldObject
            PedNotes10 = PedigreeReport.ReportDefinition.ReportObjects("PedNotes10")
            PedNotes10.ApplyFont(New Font(Settings1.Default.PedNotesFont3.Name, Settings1.Default.PedNotesFont3.Size, Settings1.Default.PedNotesFont3.Style))

            Dim PedNotes11 As FieldObject
            PedNotes11 = PedigreeReport.ReportDefinition.ReportObjects("PedNotes11")
            PedNotes11.ApplyFont(New Font(Settings1.Default.PedNotesFont3.Name, Settings1.Default.PedNotesFont3.Size, Settings1.Default.PedNotesFont3.Style))

            Dim PedNotes12 As FieldObject
            PedNotes12 = PedigreeReport.ReportDefinition.ReportObjects("PedNotes12")
            PedNotes12.ApplyFont(New Font(Settings1.Default.PedNotesFont3.Name, Settings1.Default.PedNotesFont3.Size, Settings1.Default.PedNotesFont3.Style))

            Dim PedNotes13 As FieldObject
            PedNotes13 = PedigreeReport.ReportDefinition.ReportObjects("PedNotes13")
            PedNotes13.ApplyFont(New Font(Settings1.Default.PedNotesFont3.Name, Settings1.Default.PedNotesFont3.Size, Settings1.Default.PedNotesFont3.Style))

            Dim PedNotes14 As FieldObject
            PedNotes14 = PedigreeReport.ReportDefinition.ReportObjects("PedNotes14")
            PedNotes14.ApplyFont(New Font(Settings1.Default.PedNotesFont3.Name, Settings1.Default.PedNotesFont3.Size, Settings1.Default.PedNotesFont3.Style))

            Dim PedNotes15 As FieldObject
            PedNotes15 = PedigreeReport.ReportDefinition.ReportObjects("PedNotes15")
            PedNotes15.ApplyFont(New Font(Settings1.Default.PedNotesFont3.Name, Settings1.Default.PedNotesFont3.Size, Settings1.Default.PedNotesFont3.Style))

            ' This branch builds its own queries and list, and shares no local state with the
            ' branch above.
            Dim StringList As List(Of String) = New List(Of String)

            'Gets SireBand

            Dim S = From row In DataSet1.S
                        Select row.BandNo

            ' The tables read here are S to DDS and D to DDD, 14 in all, so StringList holds at
            ' most 14 entries. The four-letter tables are never queried in this layout.
            If S.Count <> 0 Then StringList.Add(S.First)

            'Gets SSBand

            Dim SS = From row In DataSet1.SS
                        Select row.BandNo

            If SS.Count <> 0 Then StringList.Add(SS.First)

            'Gets DSBand

            Dim DS = From row In DataSet1.DS
                       Select row.BandNo

            If DS.Count <> 0 Then StringList.Add(DS.First)

            'Gets SSSBand

            Dim SSS = From row In DataSet1.SSS
                      Select row.BandNo

            If SSS.Count <> 0 Then StringList.Add(SSS.First)

            'Gets SDSBand

            Dim SDS = From row In DataSet1.SDS
                      Select row.BandNo

            If SDS.Count <> 0 Then StringList.Add(SDS.First)

            'Gets DSSBand

            Dim DSS = From row In DataSet1.DSS
                      Select row.BandNo

            If DSS.Count <> 0 Then StringList.Add(DSS.First)

            'Gets DDSBand

            Dim DDS = From row In DataSet1.DDS
                      Select row.BandNo

            If DDS.Count <> 0 Then StringList.Add(DDS.First)

            'Gets DamBand

            Dim D = From row In DataSet1.D
                        Select row.BandNo


            ' D, SD and DD map to BandNo8, BandNo4 and BandNo6, the same slots they use in layout
            ' 0.
            If D.Count <> 0 Then StringList.Add(D.First)

            'Gets SDBand

            Dim SD = From row In DataSet1.SD
                        Select row.BandNo

            If SD.Count <> 0 Then StringList.Add(SD.First)

            'Gets DDBand

            Dim DD = From row In DataSet1.DD
                       Select row.BandNo

            If DD.Count <> 0 Then StringList.Add(DD.First)

            'Gets SSDBand

            Dim SSD = From row In DataSet1.SSD
                      Select row.BandNo

            If SSD.Count <> 0 Then StringList.Add(SSD.First)

            'Gets SDDBand

            Dim SDD = From row In DataSet1.SDD
                      Select row.BandNo

            If SDD.Count <> 0 Then StringList.Add(SDD.First)

            'Gets DSDBand

            Dim DSD = From row In DataSet1.DSD
                      Select row.BandNo

            If DSD.Count <> 0 Then StringList.Add(DSD.First)

            'Gets DDDBand

            Dim DDD = From row In DataSet1.DDD
                      Select row.BandNo

            If DDD.Count <> 0 Then StringList.Add(DDD.First)

            'Setting colours for duplicates------------------------------------------------------------------------

            Dim colour As Color
            colour = Color.White

            ' Here the reset runs before Distinct is built. That order against the query does not
            ' matter; what matters is that the reset comes before any painting. Cache keys include
            ' the report, so BandNo7 here and BandNo7 on PedigreeReport2 keep separate saved
            ' colours.
            ResetSlotColours(PedigreeReport, "BandNo7", "BandNo2", "BandNo5", "SSS1", "SDS1", "DSS1", "DDS1", "BandNo8", "BandNo4", "BandNo6", "SSD1", "SDD1", "DSD1", "DDD1")

            Dim duplicatestr As IEnumerable(Of String) = StringList.[Select](Function(x) x).Distinct()

            Dim disctinctcount = 0

            Dim currentBand As String

            For Each distinctBand As String In duplicatestr

                currentBand = distinctBand

                ' The counting works as in layout 0: a band with a Count above 1 is repeated, and
                ' the slots holding it share one colour.
                Dim bandlist As IEnumerable(Of String) = StringList.Where(Function(x) x = currentBand).Select(Function(x) x)

                If bandlist.Count > 1 Then

                    disctinctcount = disctinctcount + 1

                    ' This palette has seven colours. An eighth or later repeated band matches no
                    ' Case and keeps LightGray from the seventh.
                    Select Case disctinctcount

                        Case 1
                            colour = Color.MediumAquamarine

                        Case 2
                            colour = Color.LightSteelBlue

                        Case 3
                            colour = Color.Yellow

                        Case 4
                            colour = Color.LightPink

                        Case 5
                            colour = Color.LightCoral

                        Case 6
                            colour = Color.BlanchedAlmond

                        Case 7
                            colour = Color.LightGray

                    End Select

                    ' Only the 14 slots of this layout are checked, each guarded by its Count so
                    ' that First never runs on an empty query.
                    For Each ringnum As String In bandlist

                        If S.Count > 0 AndAlso S.First = ringnum Then

                            Dim PedText1 As FieldObject
                            PedText1 = PedigreeReport.ReportDefinition.ReportObjects("BandNo7")
                            PedText1.Border.BackgroundColor = colour

                        End If

                        If SS.Count > 0 AndAlso SS.First = ringnum Then

                            Dim PedText2 As FieldObject
                            PedText2 = PedigreeReport.ReportDefinition.ReportObjects("BandNo2")
                            PedText2.Border.BackgroundColor = colour

                        End If

                        If DS.Count > 0 AndAlso DS.First = ringnum Then

                            Dim PedText5 As FieldObject
                            PedText5 = PedigreeReport.ReportDefinition.ReportObjects("BandNo5")
                            PedText5.Border.BackgroundColor = colour

                        End If

                        If SSS.Count > 0 AndAlso SSS.First = ringnum Then

                            Dim PedText3 As FieldObject
                            PedText3 = PedigreeReport.ReportDefinition.ReportObjects("SSS1")
                            PedText3.Border.BackgroundColor = colour

                        End If

                        If SDS.Count > 0 AndAlso SDS.First = ringnum Then

                            Dim PedText1 As FieldObject
                            PedText1 = PedigreeReport.ReportDefinition.ReportObjects("SDS1")
                            PedText1.Border.BackgroundColor = colour

                        End If

                        If DSS.Count > 0 AndAlso DSS.First = ringnum Then

                            Dim PedText2 As FieldObject
                            PedText2 = PedigreeReport.ReportDefinition.ReportObjects("DSS1")
                            PedText2.Border.BackgroundColor = colour

                        End If

                        If DDS.Count > 0 AndAlso DDS.First = ringnum Then

                            Dim PedText9 As FieldObject
                            PedText9 = PedigreeReport.ReportDefinition.ReportObjects("DDS1")
                            PedText9.Border.BackgroundColor = colour

                        End If

                        If D.Count > 0 AndAlso D.First = ringnum Then

                            Dim PedText4 As FieldObject
                            PedText4 = PedigreeReport.ReportDefinition.ReportObjects("BandNo8")
                            PedText4.Border.BackgroundColor = colour

                        End If

                        If SD.Count > 0 AndAlso SD.First = ringnum Then

                            Dim PedText9 As FieldObject
                            PedText9 = PedigreeReport.ReportDefinition.ReportObjects("BandNo4")
                            PedText9.Border.BackgroundColor = colour

                        End If

                        If DD.Count > 0 AndAlso DD.First = ringnum Then

                            Dim PedText8 As FieldObject
                            PedText8 = PedigreeReport.ReportDefinition.ReportObjects("BandNo6")
                            PedText8.Border.BackgroundColor = colour

                        End If

                        ' SSD to DDD paint the objects ending in D1, just as in layout 0.
                        If SSD.Count > 0 AndAlso SSD.First = ringnum Then

                            Dim PedText1 As FieldObject
                            PedText1 = PedigreeReport.ReportDefinition.ReportObjects("SSD1")
                            PedText1.Border.BackgroundColor = colour

                        End If

                        If SDD.Count > 0 AndAlso SDD.First = ringnum Then

                            Dim PedText2 As FieldObject
                            PedText2 = PedigreeReport.ReportDefinition.ReportObjects("SDD1")
                            PedText2.Border.BackgroundColor = colour

                        End If

                        If DSD.Count > 0 AndAlso DSD.First = ringnum Then

                            Dim PedText9 As FieldObject
                            PedText9 = PedigreeReport.ReportDefinition.ReportObjects("DSD1")
                            PedText9.Border.BackgroundColor = colour

                        End If

                        If DDD.Count > 0 AndAlso DDD.First = ringnum Then

                            Dim PedText8 As FieldObject
                            PedText8 = PedigreeReport.ReportDefinition.ReportObjects("DDD1")
                            PedText8.Border.BackgroundColor = colour

                        End If

                    Next

                End If

            Next

            ' Binding, formula fields and the selection follow the same steps and quoting as
            ' layout 0, but target PedigreeReport.
            PedigreeReport.SetDataSource(DataSet1)
            If Settings2.Default.SpecialContact <> "" Then
                PedigreeReport.DataDefinition.FormulaFields("FancierAdress").Text = "'" & Replace(Settings2.Default.SpecialContact, "'", "''") & "'"
                PedigreeReport.DataDefinition.FormulaFields("FancierContact").Text = "'" & Replace(Settings2.Default.SpecialEmail, "'", "''") & "'"
            End If
            PedigreeReport.DataDefinition.FormulaFields("LoftName").Text = "'" & Replace(LoftName, "'", "''") & "'"
            PedigreeReport.DataDefinition.FormulaFields("Slogan").Text = "'" & Replace(Settings2.Default.Slogan, "'", "''") & "'"
            Reports.CrystalReportViewer1.SelectionFormula = "{Birds.BandNo} = '" & Replace(BandNoTextBox.Text, "'", "''") & "'"
            Reports.CrystalReportViewer1.ReportSource = PedigreeReport
            Reports.Show()

        End If


    End Sub

    ''' <summary>
    ''' Caches each slot's background as first read, keyed by the report object and the slot name.
    ''' An entry is written once and never replaced, so it holds the look the slot had before any
    ''' highlight. The cache lasts as long as this form.
    ''' </summary>
    Private SlotColours As New Dictionary(Of Tuple(Of ReportDocument, String), Color)

    ' Returns each named slot to the background it had when first seen in this session.
    Private Sub ResetSlotColours(ByVal report As ReportDocument, ByVal ParamArray slotNames() As String)
        ' This must run for a slot before that slot is ever painted. If a highlight came first,
        ' the highlight would be cached and then restored as the base colour on every later click.
        For Each slotName As String In slotNames
            ' The lookup result is assigned to a FieldObject, so every name passed in must be a
            ' field object on the given report.
            Dim slot As FieldObject = report.ReportDefinition.ReportObjects(slotName)
            Dim key = Tuple.Create(report, slotName)
            ' The first time a slot is seen, its current background is stored; later calls skip
            ' the store and only restore. Example: BandNo2 is cached as white on the first call,
            ' is painted Yellow, and on the next click goes back to white before any new
            ' highlight.
            If Not SlotColours.ContainsKey(key) Then SlotColours(key) = slot.Border.BackgroundColor
            slot.Border.BackgroundColor = SlotColours(key)
        Next
    End Sub

End Class

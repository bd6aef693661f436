' Handles a group of form events: importing birds and their race records from XML files into the
' local tables, fetching basketing data for the selected race from a web service and turning it
' into race entries, saving a few user settings, and deleting a stored race. The web path runs in
' a fixed order. Do_WebRequestBasketing fills the shared LiveData text,
' PopulateFromBradedexLiveBasketingList parses it into BradedexBasketingData, and
' UpdateBasketingDataFromLive matches those rows against Birds and adds RacesFlown rows. Each
' change reaches the database through its binding source's EndEdit followed by the table adapter's
' Update.
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel
Imports Microsoft.VisualBasic
Imports System.Math
Imports System.Data
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Data.Common
Imports System.IO
Imports Microsoft.VisualBasic.PowerPacks
Imports System.Web.Mail
Imports System.Web.Script.Serialization
Imports System.Xml.XPath
Imports System.Xml
Imports System.Net


Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Reads a bird list, and its companion races file if one exists, from XML into Birds and
    ''' RacesFlown, saving each table in one batch.
    ''' </summary>
    Private Sub ImportBirdButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportBirdButton.Click
        ' Import is refused while SWunlocked is False, and nothing is read.
        If SWunlocked = False Then
            MsgBox("Not allowed with a Trial Version of EldaVex.Net" & vbCrLf & "To get full functionality, please purchase an Activation Key." &
            vbCrLf & "Activation Keys can be requested from: activation@loft-app.example")
            Exit Sub
        End If


        Dim loadxml As XmlReader = Nothing
        Dim openFileDialog As New OpenFileDialog

        ' Only .xml files are offered, and the chosen file's name also decides which races file is
        ' looked for later.
        openFileDialog.Filter = "xml files (*.xml)|*.xml"

        If openFileDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then


            Try
                loadxml = xmlreader.Create(openFileDialog.FileName, New XmlReaderSettings())
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try


            ' ReadXml infers the schema from the file, so ds.Tables(0) is whatever table comes
            ' first, and the fields below are read by position, not by name.
            Dim ds As New DataSet()
            Try
                ds.ReadXml(loadxml)
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            Finally
                loadxml.Close()
            End Try


            Dim BirdRow As DataSet1.BirdsRow
            ' Columns are taken by index, so the file's column order must match this list, and
            ' columns 4 and 10 are never read. Numeric fields go through Val, which reads the
            ' leading number and gives 0 for empty or non-numeric text ("12 kg" gives 12). The
            ' flags use CBool, which accepts "True"/"False" or numbers and raises an exception for
            ' other text.
            For Each datarow As DataRow In ds.Tables(0).Rows
                BirdRow = DataSet1.Birds.NewBirdsRow

                BirdRow.RingNo = datarow.Item(0).ToString
                BirdRow.RingLetters = datarow.Item(1).ToString
                BirdRow.RingYear = datarow.Item(2).ToString
                BirdRow.RingNoVal = (Val(datarow.Item(3).ToString))
                BirdRow.BirdColour = datarow.Item(5).ToString
                BirdRow.EyeColour = datarow.Item(6).ToString
                BirdRow.Sex = datarow.Item(7).ToString
                BirdRow.BirdName = datarow.Item(8).ToString
                BirdRow.Strain = datarow.Item(9).ToString
                BirdRow.StockBird = CBool(datarow.Item(11))
                BirdRow.RaceBird = CBool(datarow.Item(12))
                BirdRow.NotInLoft = CBool(datarow.Item(13))
                BirdRow.NotInLoftReason = datarow.Item(14).ToString
                BirdRow.PedNotes = datarow.Item(15).ToString
                BirdRow.GenNotes = datarow.Item(16).ToString
                BirdRow.SpecialNote = datarow.Item(17).ToString
                BirdRow.Team = datarow.Item(18).ToString
                BirdRow.FancierStockRating = (Val(datarow.Item(19).ToString))
                BirdRow.FancierRaceRating = (Val(datarow.Item(20).ToString))
                BirdRow.BandNo = datarow.Item(21).ToString
                BirdRow.Sire = datarow.Item(22).ToString
                BirdRow.Dam = datarow.Item(23).ToString

                ' A row the table refuses, such as one whose key already exists, is dropped
                ' without a message and the loop moves on.
                Try
                    DataSet1.Birds.Rows.Add(BirdRow)
                Catch ex As Exception

                End Try

            Next
            Try
                ' All accepted rows are sent in one Update after the loop, and a failure is only
                ' reported, so the races import still runs.
                BirdsBindingSource1.EndEdit()
                BirdsTableAdapter.Update(DataSet1.Birds)

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            '''''''''''' LOAD RACES

            Dim loadRacexml As XmlReader = Nothing

            ' The races file must sit in the same folder with " Races.xml" appended to the base
            ' name: choosing Loft.xml looks for Loft Races.xml. If it is absent, only birds are
            ' imported.
            Dim DirectoryName As String = Path.GetDirectoryName(openFileDialog.FileName)
            Dim FileName As String = Path.GetFileNameWithoutExtension(openFileDialog.FileName)

            If File.Exists(DirectoryName & "\" & FileName & " Races.xml") Then

                Try
                    loadRacexml = xmlreader.Create(DirectoryName & "\" & FileName & " Races.xml", New XmlReaderSettings())
                Catch ex As Exception
                    MsgBox(ex.Message)
                    ' Leaving here skips the completion message even though the birds were already
                    ' saved.
                    Exit Sub
                End Try


                Dim RaceDs As New DataSet()
                Try
                    RaceDs.ReadXml(loadRacexml)
                Catch ex As Exception
                    MsgBox(ex.Message)
                    Exit Sub
                Finally
                    loadRacexml.Close()
                End Try


                Dim RaceRow As DataSet1.RacesFlownRow
                ' Read by position as above. RaceDate goes through DateValue on the text, so it
                ' must parse in the current culture. Distance, Velocity, PrizeMoney and LoftPoints
                ' convert Val's Double to Decimal.
                For Each datarow As DataRow In RaceDs.Tables(0).Rows
                    RaceRow = DataSet1.RacesFlown.NewRacesFlownRow


                    RaceRow.BandNo = datarow.Item(0).ToString
                    RaceRow.RingNo = datarow.Item(1).ToString
                    RaceRow.RingLetters = datarow.Item(2).ToString
                    RaceRow.RingYear = datarow.Item(3).ToString
                    RaceRow.BirdColour = datarow.Item(4).ToString
                    RaceRow.Sex = datarow.Item(5).ToString
                    RaceRow.RaceName = datarow.Item(6).ToString
                    RaceRow.RaceDate = DateValue(CStr(datarow.Item(7)))
                    RaceRow.Distance = CDec(Val(datarow.Item(8).ToString))
                    RaceRow.Velocity = CDec(Val(datarow.Item(9).ToString))
                    RaceRow.Weather = datarow.Item(10).ToString
                    RaceRow.Temperature = (Val(datarow.Item(11).ToString))
                    RaceRow.loftpos = (Val(datarow.Item(12).ToString))
                    RaceRow.ClubPos = (Val(datarow.Item(13).ToString))
                    RaceRow.FedPos = (Val(datarow.Item(14).ToString))
                    RaceRow.UnionPos = (Val(datarow.Item(15).ToString))
                    RaceRow.Nom = CBool(datarow.Item(16))
                    RaceRow.Pool1 = CBool(datarow.Item(17))
                    RaceRow.Pool2 = CBool(datarow.Item(18))
                    RaceRow.Pool3 = CBool(datarow.Item(19))
                    RaceRow.Pool4 = CBool(datarow.Item(20))
                    RaceRow.Pool5 = CBool(datarow.Item(21))
                    RaceRow.Pool6 = CBool(datarow.Item(22))
                    RaceRow.Special = datarow.Item(23).ToString
                    RaceRow.Team = datarow.Item(24).ToString
                    RaceRow.PrizeMoney = CDec(Val(datarow.Item(25).ToString))
                    RaceRow.LoftPoints = CDec(Val(datarow.Item(26).ToString))
                    RaceRow.BirdsCompeting = (Val(datarow.Item(27).ToString))

                    Try
                        ' As with birds, refused rows are skipped silently.
                        DataSet1.RacesFlown.Rows.Add(RaceRow)
                    Catch ex As Exception

                    End Try

                Next
                Try
                    RacesFlownBindingSource.EndEdit()
                    RacesFlownTableAdapter.Update(DataSet1.RacesFlown)

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
            ' Shown once the chosen files were read, after any error messages of the saves above.
            MsgBox("Import Completed !")

        End If

    End Sub

    ''' <summary>
    ''' Starts the live-data fetch for the race shown in the race labels.
    ''' </summary>
    Private Sub AddFomLiveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddFomLiveButton.Click

        Do_WebRequestBasketing()

    End Sub

    Public Sub Do_WebRequestBasketing()
        ' LiveData is the shared buffer that PopulateFromBradedexLiveBasketingList parses, cleared
        ' so each request starts from nothing.
        LiveData = ""
        Dim dtFrom, dtTo As Date


        Dim responses As New List(Of String)
        Dim response As HttpWebResponse = Nothing

        Dim token As String = Nothing
        Dim LoftID As String = Nothing

        ' A race must be selected, because its date label sets the search window.
        If RaceNameLabel2.Text = "" Then
            MsgBox("Select a Race first !")
            Exit Sub
        End If
        ' The label text is converted implicitly to a Date and moved three days back, and dTo is
        ' moved three days forward, giving a seven-day window. Both ends are written
        ' year-month-day with zero-padded parts, so month 3 and day 7 become "-03-07".
        dtFrom = RaceDateLabel2.Text
        dtFrom = DateAdd(DateInterval.Day, -3, dtFrom)
        Dim dFrom = Year(dtFrom) & "-" & Format(Month(dtFrom), "00") & "-" & Format(Day(dtFrom), "00")

        dtTo = RaceDateLabel2.Text
        dtTo = DateAdd(DateInterval.Day, 3, dtTo)
        Dim dTo = Year(dtTo) & "-" & Format(Month(dtTo), "00") & "-" & Format(Day(dtTo), "00")

        ' Both the user ID and the token from settings are required before any request is sent.
        If Settings1.Default.LiveID = "" Then
            MsgBox("Bradedex Live UserId not set !")
            Exit Sub
        End If

        If Settings1.Default.LiveToken = "" Then
            MsgBox("Bradedex Live User Token not set !")
            Exit Sub
        End If
        token = Settings1.Default.LiveToken
        LoftID = Settings1.Default.LiveID

        Try


            ' Asks for the winspeed format for this loft within the date window.
            Dim request As HttpWebRequest = DirectCast(WebRequest.Create(Settings1.Default.LiveURL & "/api/calculators/v2/?api_key=YOUR_API_KEY&token=" & token & "&format=winspeed&date_from=" & dFrom & "&date_to=" & dTo & "&loft_id=" & LoftID & "&country=za"), HttpWebRequest)

            response = DirectCast(request.GetResponse(), HttpWebResponse)

            Dim sr As New StreamReader(response.GetResponseStream())
            Dim LiveArrayTest As String = sr.ReadToEnd()
            ' The body counts as a success only if its tenth character is "0". Otherwise the whole
            ' text is shown to the user and nothing is parsed.
            If Not Mid(LiveArrayTest, 10, 1) = "0" Then
                MsgBox(LiveArrayTest)
                Exit Sub
            End If
            Dim json = LiveArrayTest

            Dim jss As New JavaScriptSerializer
            ' Each entry in files carries a content string, and these are appended in order into
            ' LiveData.
            Dim testRoot = jss.Deserialize(Of jsonImageArray)(json)

            ' If files is missing, iterating it fails and is reported as no data.
            Try

                For Each image As jsonImage In testRoot.files
                    LiveData = LiveData & image.content

                Next
            Catch ex As Exception
                MsgBox("No Data Found !")
                response.Close()
                Exit Sub
            End Try

        Catch ex As System.Net.WebException

            MsgBox(ex.Message)
            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub

        Finally
            ' Runs on every exit from the Try, including the early Exit Sub paths.
            If response IsNot Nothing Then
                response.Close()
            End If

        End Try

        ' Reached only when the download and deserialization succeeded.
        PopulateFromBradedexLiveBasketingList()

    End Sub

    ''' <summary>
    ''' Parses the fixed-width text in LiveData into BradedexBasketingData rows, taking only the
    ''' block for the race number chosen in RaceNoNumericUpDown.
    ''' </summary>
    Public Sub PopulateFromBradedexLiveBasketingList()
        ' Clearing first means each run replaces, rather than adds to, the rows from an earlier
        ' fetch.
        DataSet1.BradedexBasketingData.Clear()

        Dim items = Split(LiveData, vbNewLine)


        Dim ringyear As String = ""
        Dim RingLetters As String = ""
        Dim BandNo As String = ""
        Dim Sex As String = ""
        Dim colour As String = ""

        ' A block starts at a line ending with this header, so a race number of 3 looks for
        ' "FLIGHT NUMBER 3".
        Dim str As String = "FLIGHT NUMBER " & RaceNoNumericUpDown.Value.ToString

        Dim ct As Integer = 0
        For Each item In items
            ' Stops the scan when fewer than two lines follow the current one, so a header in the
            ' last two lines is not used.
            If ct + 2 > items.Length - 1 Then Exit For
            If items(ct).EndsWith(str) Then
                For i = ct + 1 To items.Length - 1
                    ' Bird lines in a block start with two spaces, and the first line that does
                    ' not ends the block.
                    If Not Mid(items(i), 1, 2) = "  " Then
                        Exit For
                    Else
                        If Not items(i) = "" Then
                            ' Fields are cut by fixed columns: characters 5–6 for year, 7–10 for
                            ' letters, 11–17 for band number, 18 for sex and 43–46 for colour.
                            ' Letters, band and colour are trimmed.
                            ringyear = Mid(items(i), 5, 2)
                            RingLetters = Trim(Mid(items(i), 7, 4))
                            BandNo = Trim(Mid(items(i), 11, 7))
                            Sex = UCase(Mid(items(i), 18, 1))
                            colour = Trim(Mid(items(i), 43, 4))

                            'Add new row
                            Dim row As DataSet1.BradedexBasketingDataRow = DataSet1.BradedexBasketingData.NewBradedexBasketingDataRow
                            ' With band "1234", letters "AB" and year "19", this gives "1234 AB
                            ' 19". The number comes first so that UpdateBasketingDataFromLive can
                            ' recover it by splitting on the first space.
                            row.BandNo = BandNo & " " & RingLetters & " " & ringyear
                            row.Colour = colour
                            row.Sex = Sex
                            row.LettersAbrev = RingLetters
                            row.RingYear = ringyear

                            'Add row to DataTable
                            DataSet1.BradedexBasketingData.Rows.Add(row)
                            Try
                                BradedexBasketingDataBindingSource.EndEdit()

                            Catch ex As Exception
                                MsgBox(ex.Message)
                            End Try
                        End If

                    End If

                Next
            End If
            ct = ct + 1
        Next
        DataSet1.BradedexLiveData.CopyToDataTable(DataSet1.BradedexLiveData, LoadOption.PreserveChanges)
        ' Matching against the bird list happens only after every line has been scanned.
        UpdateBasketingDataFromLive()

    End Sub

    ''' <summary>
    ''' Turns each basketing row that matches a known bird into a RacesFlown entry for the selected
    ''' race.
    ''' </summary>
    Sub UpdateBasketingDataFromLive()
        ' Nothing parsed from the download means there is nothing to match.
        If BradedexBasketingDataBindingSource.Count = 0 Then
            MsgBox("No Bradedex Live Data available")
            Exit Sub
        End If

        ' Matching relies on each bird's abbreviated ring letters, so if any bird lacks one, the
        ' whole update stops before adding anything.
        Dim notes = (From row As DataSet1.BirdsRow In DataSet1.Birds Where row.LettersAbrev = "" Select row.RingLetters).Distinct

        If notes.Count > 0 Then
            MsgBox("All Ring Letter Abbreviations have not been set." & vbCrLf & "Go to  'Tools > Settings > Bradedex Ring Letter Settings'" & vbCrLf & "to update Abbreviated Letter Codes.")
            Exit Sub
        End If

        Dim rows = From row As DataSet1.BradedexBasketingDataRow In DataSet1.BradedexBasketingData.AsEnumerable


        For Each data As DataSet1.BradedexBasketingDataRow In rows

            ' A bird matches when abbreviation, ring year and ring number all agree. The number is
            ' the part of BandNo before the first space, so "1234 AB 19" matches RingNo "1234".
            ' Only the first match is used below.
            Dim RingData = From row As DataSet1.BirdsRow In DataSet1.Birds Where row.LettersAbrev = data.LettersAbrev _
           And row.RingYear = data.RingYear And row.RingNo = data.Bandno.Split(" ")(0)


            If RingData.Count > 0 Then
                Dim RacesFlownRow As DataSet1.RacesFlownRow
                Try

                    ' Only identity fields and the selected race's name, date and distance are
                    ' filled. The label texts go through CDate and CDec, so they must parse in the
                    ' current culture.
                    RacesFlownRow = DataSet1.RacesFlown.NewRacesFlownRow

                    RacesFlownRow.BandNo = RingData.First.BandNo
                    RacesFlownRow.RingNo = RingData.First.RingNo
                    RacesFlownRow.RingLetters = RingData.First.LettersAbrev
                    RacesFlownRow.RingYear = RingData.First.RingYear
                    RacesFlownRow.BirdColour = RingData.First.BirdColour
                    RacesFlownRow.Sex = RingData.First.Sex
                    RacesFlownRow.RaceName = RaceNameLabel2.Text
                    RacesFlownRow.RaceDate = CDate(RaceDateLabel2.Text)
                    RacesFlownRow.Distance = CDec(RaceDistanceLabel2.Text)

                    DataSet1.RacesFlown.Rows.Add(RacesFlownRow)
                    RacesFlownBindingSource.EndEdit()

                    ' Each row is saved at once, so a failure for one bird leaves the birds
                    ' already saved in place.
                    RacesFlownTableAdapter.Update(Dataset1.RacesFlown)

                Catch ex As Exception
                    ' A ConstraintException from adding the row is reported as a duplicate entry,
                    ' and any other error shows its own message.
                    If TypeOf ex Is ConstraintException Then
                        MsgBox("Bird Already Entered")
                    Else
                        MsgBox(ex.Message)
                    End If

                    RacesFlownBindingSource.CancelEdit()
                    ' A row the database refused leaves the table, so that later updates don't retry it.
                    If RacesFlownRow.RowState = DataRowState.Added Then RacesFlownRow.RejectChanges()

                End Try

            End If
        Next

    End Sub

    Private Sub SloganTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles SloganTextBox.Leave

        ' Saved when the box loses focus, so the slogan persists without a separate save step.
        Settings2.Default.Slogan = SloganTextBox.Text
        Settings2.Default.Save()

    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click


        SpecialContactInfo.Show()

    End Sub

    Private Sub TabPage7_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage7.Enter
        ' Warns when no clock has been chosen yet, then shows the stored choice. The button
        ' caption names that clock.
        If Settings2.Default.ClockUsed = "" Then
            MsgBox("you have to select the clock you use !")
        End If

        UserClockComboBox.Text = Settings2.Default.ClockUsed
        UpdateM1HistoryBtn.Text = "Load New Race Data From " & Settings2.Default.ClockUsed & " XL File"

    End Sub

    Private Sub UserClockComboBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles UserClockComboBox.SelectedIndexChanged

        ' Each selection is saved at once and the button caption is updated to match.
        Settings2.Default.ClockUsed = UserClockComboBox.Text
        Settings2.Default.Save()
        UpdateM1HistoryBtn.Text = "Load New Race Data From " & Settings2.Default.ClockUsed & " XL File"

    End Sub


    ''' <summary>
    ''' Permanently removes one stored race and its flown results after a Yes answer.
    ''' </summary>
    Private Sub Button26_Click(sender As System.Object, e As System.EventArgs) Handles Button26.Click
        Dim EventNo As String = ""
        Dim ans = MsgBox("Are You Sure you want to permanently delete the selected Race ?", MsgBoxStyle.YesNo)
        If ans = MsgBoxResult.Yes Then
            EventNo = HiddenEventNoTextBox.Text


            ' Every race-info row and flown-race row with this event number is marked deleted in
            ' memory. The Update calls below then remove them from the database, race info first.
            Dim m1RaceSelection = From row As DataSet1.M1RaceInfoRow In DataSet1.M1RaceInfo _
   Where row.EventNo = EventNo

            For Each RaceRow In m1RaceSelection
                RaceRow.Delete()
            Next


            Dim m1RacedData = From row As DataSet1.M1RacesFlownRow In DataSet1.M1RacesFlown _
  Where row.EventNo = EventNo


            For Each FlightRow In m1RacedData
                FlightRow.Delete()
            Next

            M1RaceInfoBindingSource.EndEdit()
            M1RaceInfoTableAdapter.Update(DataSet1.M1RaceInfo)

            M1RacesFlownBindingSource.EndEdit()
            M1RacesFlownTableAdapter.Update(DataSet1.M1RacesFlown)

        End If

    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub
End Class

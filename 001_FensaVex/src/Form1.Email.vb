' The pedigree by email, the Vinyl Labels box of the Birds page (a label of the bird's race
' result, and the bird's siblings), and the User Defined and chip-ring file reports.
Partial Public Class Form1

    ''' <summary>
    ''' Mails the current bird's printed pedigree as EmailPedigree sets it up. System.Net.Mail sends
    ''' it: Mono's System.Web.Mail never authenticates, ignores the port and writes its settings,
    ''' the password too, into the message. The server may be given as host:port (port 25 else);
    ''' the user name is the sender's address.
    ''' </summary>
    Private Sub EmailPedBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmailPedBtn.Click
        SendMail = False
        EmailPedigree.ShowDialog()
        If Not SendMail Then Exit Sub
        Try
            ' The pedigree PrintPedBtn shows is the one sent.
            PrintPedBtn_Click(sender, e)
            Dim Pedigree = CType(Reports.CrystalReportViewer1.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
            Pedigree.RecordSelectionFormula = Reports.CrystalReportViewer1.SelectionFormula
            Dim Folder = CStr(AppDomain.CurrentDomain.GetData("DataDirectory"))
            If Folder = "" Then Folder = Application.StartupPath
            Dim FileName = IO.Path.Combine(Folder, "Pedigree " & String.Join("_", BandNoTextBox.Text.Split(IO.Path.GetInvalidFileNameChars)) & ".txt")
            Pedigree.ExportToDisk(CrystalDecisions.Shared.ExportFormatType.Text, FileName)

            Dim Server = MailServer.Split(":"c)
            Using Mail As New Net.Mail.MailMessage(MailUserName, EmailTo, EmailSubject, EmailMessage),
                  Client As New Net.Mail.SmtpClient(Server(0), If(Server.Length > 1, CInt(Server(1)), 25))
                If CopyToMe Then Mail.CC.Add(MailUserName)
                Mail.Attachments.Add(New Net.Mail.Attachment(FileName))
                Client.Credentials = New Net.NetworkCredential(MailUserName, MailPassword)
                Client.Send(Mail)
            End Using
            MsgBox("Pedigree sent to " & EmailTo & " !")
        Catch ex As Exception
            MsgBox("The pedigree was not sent: " & ex.GetBaseException.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The current bird's vinyl label: its band and name with the race distance, date, position
    ''' and text typed.
    ''' </summary>
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        VinylLabelsReport.SetDataSource(DataSet1)
        With VinylLabelsReport.DataDefinition.FormulaFields
            .Item("Distance").Text = Quoted(RaceDistanceTextBox1.Text)
            .Item("RaceDate").Text = Quoted(DateTimePicker1.Value.ToShortDateString)
            .Item("Position").Text = Quoted(TextBox7.Text)
            .Item("LabelText").Text = Quoted(TextBox8.Text)
        End With
        ShowReport(VinylLabelsReport, "{Birds.BandNo} = " & Quoted(BandNoTextBox.Text))
    End Sub

    ''' <summary>
    ''' The birds with the same sire and dam as the current bird, through DataSet1's Offspring table.
    ''' </summary>
    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        Dim Sire = CocksComboBox.Text, Dam = HensComboBox.Text
        If Sire = "" OrElse Dam = "" Then
            MsgBox("Siblings need the bird's Sire and Dam !")
            Exit Sub
        End If
        DataSet1.Offspring.Clear()
        For Each Bird As DataRow In DataSet1.Birds.Select("", "BandNo")
            If Bird("BandNo").ToString <> BandNoTextBox.Text AndAlso Bird("Sire").ToString = Sire AndAlso Bird("Dam").ToString = Dam Then
                DataSet1.Offspring.ImportRow(Bird)
            End If
        Next
        SiblingsReport.SetDataSource(DataSet1)
        SiblingsReport.DataDefinition.FormulaFields("Title").Text = Quoted("Siblings of " & BandNoTextBox.Text & " (" & Sire & " x " & Dam & ")")
        ShowReport(SiblingsReport)
    End Sub

    ' A label's position is a whole number from 1, or left blank.
    Private Sub TextBox7_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBox7.Validating
        Dim Position As Integer
        If TextBox7.Text <> "" AndAlso Not (Integer.TryParse(TextBox7.Text, Globalization.NumberStyles.None, Nothing, Position) AndAlso Position > 0) Then
            MsgBox("Position must be a whole number, e.g. 3 !")
            e.Cancel = True
        End If
    End Sub

    Private Sub UserDefinedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserDefinedToolStripMenuItem.Click
        UserDefinedReport.SetDataSource(DataSet1)
        ShowReport(UserDefinedReport)
    End Sub

    ''' <summary>
    ''' Writes the loft's race birds' rings to the CSV file SaveFileDialog1 names, a heading line
    ''' then one bird a line in band order, and shows them in the Reports window.
    ''' </summary>
    Private Sub CreateChipringFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateChipringFileToolStripMenuItem.Click
        SaveFileDialog1.Filter = "csv files (*.csv)|*.csv"
        SaveFileDialog1.DefaultExt = "csv"
        SaveFileDialog1.FileName = "Chipring.csv"
        If SaveFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub

        Dim RaceBirds = New DataView(DataSet1.Birds, "RaceBird = True", "BandNo", DataViewRowState.CurrentRows).ToTable
        Dim Columns = {"BandNo", "RingLetters", "RingYear", "RingNo", "BirdColour", "Sex"}
        Dim Lines As New List(Of String) From {String.Join(",", Columns)}
        For Each Bird As DataRow In RaceBirds.Rows
            Lines.Add(String.Join(",", From Column In Columns Select Value = Bird(Column).ToString
                                       Select If(Value.Contains(",") OrElse Value.Contains(""""), """" & Value.Replace("""", """""") & """", Value)))
        Next
        Try
            IO.File.WriteAllLines(SaveFileDialog1.FileName, Lines)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ChipRingFileReport.SetDataSource(RaceBirds)
        ShowReport(ChipRingFileReport)
    End Sub

End Class

' The emailed pedigree (to a small SMTP listener on 127.0.0.1), the Vinyl Labels box of the Birds
' page, and the User Defined and chip-ring file reports, through Form1.
' The loft: Storm (ZA 24 5) and his sister ZA 24 6 out of ZA 22 3 and ZA 22 4, a half-brother
' ZA 23 8 (sire ZA 22 3 only), and the parents, stock birds with no parents known.
Public Class EmailAndReportsTests
    Implements IDisposable

    ''' <summary>
    ''' Set by Start. MailSettingsSurviveARestart replaces it when it restarts the form.
    ''' </summary>
    Private Form As FensaVex.Form1
    ''' <summary>
    ''' The chipring test writes its file here.
    ''' </summary>
    Private ReadOnly Folder As String

    Public Sub New()
        ' xUnit builds a new instance for each test, so each test gets a fresh folder holding the
        ' five birds below.
        Folder = TestLoft.NewDataDirectory()
        Dim Data As New FensaVex.DataSet1
        TestLoft.AddBird(Data, "ZA 24 5", "ZA 22 3", "ZA 22 4", "C").BirdName = "Storm"
        TestLoft.AddBird(Data, "ZA 24 6", "ZA 22 3", "ZA 22 4", "H").BirdName = "Breeze"
        TestLoft.AddBird(Data, "ZA 23 8", "ZA 22 3", "", "C")
        ' The parents are not race birds. This keeps them out of the chipring file and its report.
        TestLoft.AddBird(Data, "ZA 22 3", "", "", "C").RaceBird = False
        TestLoft.AddBird(Data, "ZA 22 4", "", "", "H").RaceBird = False
        ' A single Update writes all five rows.
        Call New BirdsTableAdapter().Update(Data.Birds)
        ' The form is shown only after the birds are saved, so it can show them.
        Start()
    End Sub

    Private Sub Start()
        Form = FensaVex.My.MyProject.Forms.Form1
        Form.Show()
        Application.DoEvents()
        ' Find gives the row index of ZA 24 5, so every test starts with that bird selected.
        Form.BirdsBindingSource1.Position = Form.BirdsBindingSource1.Find("BandNo", "ZA 24 5")
    End Sub

    ''' <summary>
    ''' Runs after each test. MailSettingsSurviveARestart also calls it mid-test to drop the form
    ''' before Start builds a new one.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each Shown In Application.OpenForms.OfType(Of FensaVex.Reports).ToList
            Shown.Close()
        Next
        FensaVex.My.MyProject.Forms.Form1 = Nothing
    End Sub

    Private Function ViewerText() As String
        ' Lets the report form finish showing before its text is read.
        Application.DoEvents()
        Return FensaVex.My.MyProject.Forms.Reports.CrystalReportViewer1.ShownText
    End Function

    ' Opens EmailPedigree through EmailPedBtn and works it once it is up: its first opening shows
    ' a message while it loads, so it is worked a tick after no message is seen. The program's
    ' messages are returned.
    Private Function Email(ByVal Work As Action(Of FensaVex.EmailPedigree)) As List(Of String)
        ' Ran makes Work happen once. Ready records that the previous tick already saw the screen
        ' up. Work therefore runs on the second tick in a row that finds it visible with no modal
        ' form from another assembly open.
        Dim Ran, Ready As Boolean
        Dim Messages As List(Of String)
        ' A Windows Forms Timer ticks on the UI thread, so its handler can run while the click
        ' below is still pumping messages.
        Using Answer As New DialogAnswerer(DialogResult.OK), Tick As New Timer With {.Interval = 50}
            Messages = Answer.Messages
            AddHandler Tick.Tick, Sub()
                                      Dim Screen = Application.OpenForms.OfType(Of FensaVex.EmailPedigree).FirstOrDefault(Function(f) f.Visible)
                                      Dim Up = Screen IsNot Nothing AndAlso Not Application.OpenForms.Cast(Of Form).Any(Function(f) f.Modal AndAlso f.GetType.Assembly IsNot Screen.GetType.Assembly)
                                      ' Trace: the first tick that sees the screen up sets Ready
                                      ' and leaves, and the next such tick runs Work. A tick that
                                      ' sees it down clears Ready again.
                                      If Ran OrElse Not Up OrElse Not Ready Then
                                          Ready = Up
                                          Exit Sub
                                      End If
                                      Ran = True
                                      Work(Screen)
                                  End Sub
            Tick.Start()
            Form.EmailPedBtn.PerformClick()
        End Using
        ' Fails the test if the screen never came up long enough to be worked.
        Assert.True(Ran)
        Return Messages
    End Function

    Private Shared Sub Fill(ByVal Screen As FensaVex.EmailPedigree, ByVal Server As String, Optional ByVal CopyToMe As Boolean = False)
        Screen.MailToTextBox.Text = "buyer@example.org"
        ' CopyToMe is the only field the tests vary. The rest are always filled the same way.
        Screen.SendCopyCheckBox.Checked = CopyToMe
        Screen.SubjectTextBox.Text = "Storm's pedigree"
        Screen.MessageTextBox.Text = "Here is the pedigree you asked for."
        Screen.MailServerTextBox.Text = Server
        Screen.UserNameTextBox.Text = "hill@example.org"
        Screen.PasswordTextBox.Text = "secret"
    End Sub

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub EmailPedigreeMailsThePedigreeToTheAddressTypedAndACopyWhenAsked(ByVal CopyToMe As Boolean)
        ' Each test gets its own listener on its own port.
        Using Listener As New SmtpListener
            Dim Messages = Email(Sub(Screen)
                                     Fill(Screen, Listener.Server, CopyToMe)
                                     Screen.Button1.PerformClick()
                                 End Sub)
            Assert.Contains("Pedigree sent to buyer@example.org !", Messages)
            Dim Mail = Listener.Received.Single
            ' The typed user name and password are what the server received at login.
            Assert.Equal({"hill@example.org", "secret"}, {Mail.User, Mail.Password})
            Assert.Equal("hill@example.org", Mail.From)
            ' With a copy asked for, the user name is added as a second recipient after the
            ' address typed.
            Assert.Equal(If(CopyToMe, {"buyer@example.org", "hill@example.org"}, {"buyer@example.org"}), Mail.Recipients.ToArray)
            Assert.Contains("Subject: Storm's pedigree", Mail.Data)
            Assert.Contains("Here is the pedigree you asked for.", Mail.Data)
            ' The attachment's name is built from the selected bird's band.
            Dim Attached = Mail.Attachment("Pedigree ZA 24 5.txt")
            Assert.Contains("Record 1 of 1", Attached)
            Assert.Contains("BandNo1: ZA 24 5", Attached)
            Assert.Contains("BandNo7: ZA 22 3", Attached)
        End Using
    End Sub

    <Fact>
    Public Sub EachEmptyFieldStopsWithTheFormsMessageAndCancelSendsNothing()
        Using Listener As New SmtpListener
            Dim Messages = Email(Sub(Screen)
                                     ' Each of the four boxes is emptied in turn with the others
                                     ' filled, so each click meets exactly one gap. The order
                                     ' gives the order of the messages.
                                     For Each Box In {Screen.MailToTextBox, Screen.MailServerTextBox, Screen.UserNameTextBox, Screen.PasswordTextBox}
                                         Fill(Screen, Listener.Server)
                                         Box.Text = ""
                                         Screen.Button1.PerformClick()
                                     Next
                                     Fill(Screen, Listener.Server)
                                     ' Button2 with every field filled must still send nothing.
                                     Screen.Button2.PerformClick()
                                 End Sub)
            ' Keeping only messages with "!" drops anything else shown while the screen worked.
            Assert.Equal({"Mail 'To' Not completed !", "Mail Server not Set !", "Email User Name not Set !", "Email Password not Set !"}, Messages.Where(Function(m) m.Contains("!")).ToArray)
            ' No click reached the server, not even the cancelled one with full fields.
            Assert.Equal(0, Listener.Connections)
        End Using
    End Sub

    <Fact>
    Public Sub MailSettingsSurviveARestart()
        Email(Sub(Screen)
                  Screen.Button4.PerformClick()
                  For Each Typed In {(Screen.MailServerTextBox, "smtp.example.org:587"), (Screen.UserNameTextBox, "hill@example.org"), (Screen.PasswordTextBox, "secret")}
                      Typed.Item1.Text = Typed.Item2
                      ' Setting Text alone raises no Validating. Raising it does what leaving the
                      ' box would.
                      Raise.Validating(Typed.Item1)
                  Next
                  Screen.Button3.PerformClick()
                  Screen.Button2.PerformClick()
              End Sub)
        ' Disposing and restarting builds a new Form1, so the values read next must come from what
        ' was stored, not from the old form.
        Dispose()
        Start()
        Dim Kept As String() = Nothing
        Email(Sub(Screen)
                  Kept = {Screen.MailServerTextBox.Text, Screen.UserNameTextBox.Text, Screen.PasswordTextBox.Text}
                  Screen.Button2.PerformClick()
              End Sub)
        Assert.Equal({"smtp.example.org:587", "hill@example.org", "secret"}, Kept)
    End Sub

    <Fact>
    Public Sub AServerThatRefusesOrCannotBeReachedEndsWithAMessage()
        Dim Server As String
        ' Refuse makes the listener answer each login with 535.
        Using Listener As New SmtpListener With {.Refuse = True}
            ' The address is kept after the listener is disposed, so the second attempt goes to a
            ' port nobody is listening on.
            Server = Listener.Server
            Dim Refused = Email(Sub(Screen)
                                    Fill(Screen, Server)
                                    Screen.Button1.PerformClick()
                                End Sub)
            Assert.Contains(Refused, Function(m) m.StartsWith("The pedigree was not sent: "))
            Assert.Empty(Listener.Received)
        End Using
        Dim Unreached = Email(Sub(Screen)
                                  Fill(Screen, Server)
                                  Screen.Button1.PerformClick()
                              End Sub)
        ' Either failure ends in the same message prefix.
        Assert.Contains(Unreached, Function(m) m.StartsWith("The pedigree was not sent: "))
    End Sub

    <Fact>
    Public Sub VinylLabelPrintsTheBirdWithTheRaceResultTyped()
        ' The distance, date, position and text typed here all have to reach the label alongside
        ' the selected bird.
        Form.RaceDistanceTextBox1.Text = "512"
        Form.DateTimePicker1.Value = New Date(2024, 5, 18)
        Form.TextBox7.Text = "3"
        Form.TextBox8.Text = "1st Club"
        Form.Button23.PerformClick()
        Dim Label = ViewerText()
        Assert.Contains("Distance: 512", Label)
        ' ToShortDateString follows the current culture, as the report's date is expected to.
        Assert.Contains("RaceDate: " & New Date(2024, 5, 18).ToShortDateString, Label)
        Assert.Contains("Position: 3", Label)
        Assert.Contains("LabelText: 1st Club", Label)
        Assert.Contains("Record 1 of 1", Label)
        Assert.Contains("BandNo1: ZA 24 5", Label)
        Assert.Contains("BirdName1: Storm", Label)
    End Sub

    <Fact>
    Public Sub PositionMustBeAWholeNumberOrBlank()
        Using Answer As New DialogAnswerer(DialogResult.OK)
            ' A fraction, a word, a negative number and zero are each refused, and
            ' Raise.Validating returns True for them.
            For Each Refused In {"2.5", "third", "-1", "0"}
                Form.TextBox7.Text = Refused
                Assert.True(Raise.Validating(Form.TextBox7), Refused)
            Next
            ' A whole number and a blank box both pass.
            For Each Taken In {"3", ""}
                Form.TextBox7.Text = Taken
                Assert.False(Raise.Validating(Form.TextBox7), Taken)
            Next
            ' One message per refused value, and none for the accepted ones.
            Assert.Equal(4, Answer.Messages.Where(Function(m) m.Contains("Position must be a whole number")).Count)
        End Using
    End Sub

    <Fact>
    Public Sub SiblingsListsTheBirdsOfTheSameSireAndDamAndNeedsBoth()
        ' ZA 24 6 shares both parents with ZA 24 5. ZA 23 8 shares only the sire, so it is left
        ' out, giving one record.
        Form.Button24.PerformClick()
        Dim Siblings = ViewerText()
        Assert.Contains("Title: Siblings of ZA 24 5 (ZA 22 3 x ZA 22 4)", Siblings)
        Assert.Contains("Record 1 of 1", Siblings)
        Assert.Contains("BandNo1: ZA 24 6", Siblings)
        Assert.Contains("BirdName1: Breeze", Siblings)

        ' ZA 23 8 has no dam, so the report cannot be made.
        Form.BirdsBindingSource1.Position = Form.BirdsBindingSource1.Find("BandNo", "ZA 23 8")
        Using Answer As New DialogAnswerer(DialogResult.OK)
            Form.Button24.PerformClick()
            Assert.Equal({"Siblings need the bird's Sire and Dam !"}, Answer.Messages.ToArray)
        End Using
    End Sub

    <Fact>
    Public Sub UserDefinedReportShowsTheLoftsBirds()
        Form.UserDefinedToolStripMenuItem.PerformClick()
        Dim Report = ViewerText()
        ' All five birds, the stock birds included.
        Assert.Contains("Record 5 of 5", Report)
        Assert.Contains("BandNo1: ZA 22 4", Report)
    End Sub

    <Fact>
    Public Sub ChipringFileListsTheRaceBirdsRingsWhereTheUserSaysAndShowsThem()
        Dim FileName = Path.Combine(Folder, "chipring.csv")
        Using New DialogAnswerer(DialogResult.OK, FileName)
            Form.CreateChipringFileToolStripMenuItem.PerformClick()
        End Using
        ' A heading line, then one line for each race bird, ordered by band: the two stock birds
        ' are absent.
        Assert.Equal({"BandNo,RingLetters,RingYear,RingNo,BirdColour,Sex", "ZA 23 8,ZA,24,ZA 23 8,BC,C", "ZA 24 5,ZA,24,ZA 24 5,BC,C", "ZA 24 6,ZA,24,ZA 24 6,BC,H"}, File.ReadAllLines(FileName))
        Dim Report = ViewerText()
        Assert.Contains("Record 3 of 3", Report)
        ' The report shows the same three race birds.
        Assert.DoesNotContain("ZA 22 3", Report)
    End Sub
End Class

' A mail server on 127.0.0.1 that speaks just enough SMTP (EHLO offering AUTH LOGIN and PLAIN,
' AUTH, MAIL, RCPT, DATA, QUIT) and keeps what each message brought. Refuse answers AUTH with 535.
Public Class SmtpListener
    Implements IDisposable

    ''' <summary>
    ''' One message as received: the login, the envelope and the raw DATA text.
    ''' </summary>
    Public Class Mail
        Public User, Password, From, Data As String
        Public ReadOnly Recipients As New List(Of String)

        ' The attachment of that name, decoded from its base64 part.
        Public Function Attachment(ByVal Name As String) As String
            ' Splits the raw text at each "--", which is how MIME boundary lines begin, and takes
            ' the one part naming the file, quoted or not. Single throws if there is none or more
            ' than one.
            Dim Part = Data.Split({"--"}, StringSplitOptions.None).Single(Function(p) p.Contains("filename=" & Name) OrElse p.Contains("filename=""" & Name & """"))
            ' The body starts after the first blank line, where the part's headers end.
            Dim Body = Part.Substring(Part.IndexOf(vbCrLf & vbCrLf)).Trim
            ' The base64 lines are joined before decoding, and the bytes are read as UTF-8.
            Return Text.Encoding.UTF8.GetString(Convert.FromBase64String(Body.Replace(vbCrLf, "")))
        End Function
    End Class

    ''' <summary>
    ''' Read by the server thread when each AUTH arrives.
    ''' </summary>
    Public Refuse As Boolean
    ''' <summary>
    ''' Raised on the server thread through Interlocked, once for each accepted client.
    ''' </summary>
    Public Connections As Integer
    Public ReadOnly Received As New List(Of Mail)
    ''' <summary>
    ''' Port 0 lets the system pick a free port. Server reports which one.
    ''' </summary>
    Private ReadOnly Listener As New TcpListener(IPAddress.Loopback, 0)

    Public Sub New()
        Listener.Start()
        ' A background thread, so an unstopped listener does not keep the process alive.
        Dim Serving As New Threading.Thread(AddressOf Serve) With {.IsBackground = True}
        Serving.Start()
    End Sub

    Public ReadOnly Property Server As String
        Get
            Return "127.0.0.1:" & CType(Listener.LocalEndpoint, IPEndPoint).Port
        End Get
    End Property

    Private Sub Serve()
        Try
            ' One client at a time: the next is accepted only after Talk returns.
            Do
                Using Client = Listener.AcceptTcpClient(), Stream = Client.GetStream(),
                      Reader As New StreamReader(Stream), Writer As New StreamWriter(Stream) With {.NewLine = vbCrLf, .AutoFlush = True}
                    Threading.Interlocked.Increment(Connections)
                    Talk(Reader, Writer)
                End Using
            Loop
        Catch ex As Exception When TypeOf ex Is SocketException OrElse TypeOf ex Is ObjectDisposedException OrElse TypeOf ex Is IOException
            ' Stopped.
        End Try
    End Sub

    Private Shared Function FromBase64(ByVal Text As String) As String
        Return System.Text.Encoding.UTF8.GetString(Convert.FromBase64String(Text))
    End Function

    Private Sub Talk(ByVal Reader As StreamReader, ByVal Writer As StreamWriter)
        ' Collects login, sender and recipients until DATA completes a message.
        Dim Current As New Mail
        Writer.WriteLine("220 localhost ESMTP")
        Do
            Dim Line = Reader.ReadLine()
            If Line Is Nothing Then Exit Sub
            Dim Command = Line.ToUpperInvariant
            If Command.StartsWith("EHLO") Then
                Writer.WriteLine("250-localhost")
                Writer.WriteLine("250 AUTH LOGIN PLAIN")
            ElseIf Command.StartsWith("AUTH LOGIN") Then
                Writer.WriteLine("334 VXNlcm5hbWU6")
                ' Each answer to the prompts arrives base64-encoded and is decoded before being
                ' stored.
                Current.User = FromBase64(Reader.ReadLine())
                Writer.WriteLine("334 UGFzc3dvcmQ6")
                Current.Password = FromBase64(Reader.ReadLine())
                Writer.WriteLine(If(Refuse, "535 Authentication failed", "235 Authenticated"))
            ElseIf Command.StartsWith("AUTH PLAIN") Then
                ' Ten characters skip "AUTH PLAIN". The credentials may follow on the same line
                ' or, if absent, on the next line after an empty 334.
                Dim Given = Line.Substring(10).Trim
                If Given = "" Then
                    Writer.WriteLine("334 ")
                    Given = Reader.ReadLine()
                End If
                ' The decoded text is split at NUL characters. For example, NUL u NUL p splits
                ' into "", "u" and "p", so the user is item 1 and the password item 2.
                Dim Parts = FromBase64(Given).Split(ChrW(0))
                Current.User = Parts(1)
                Current.Password = Parts(2)
                Writer.WriteLine(If(Refuse, "535 Authentication failed", "235 Authenticated"))
            ElseIf Command.StartsWith("MAIL FROM:") Then
                ' Ten characters skip "MAIL FROM:". Line is used rather than Command, so the
                ' address keeps its case.
                Current.From = Line.Substring(10).Trim.Trim("<"c, ">"c)
                Writer.WriteLine("250 OK")
            ElseIf Command.StartsWith("RCPT TO:") Then
                ' Eight characters skip "RCPT TO:". Each RCPT adds one recipient, in the order
                ' sent.
                Current.Recipients.Add(Line.Substring(8).Trim.Trim("<"c, ">"c))
                Writer.WriteLine("250 OK")
            ElseIf Command = "DATA" Then
                Writer.WriteLine("354 End with <CRLF>.<CRLF>")
                Dim Data As New Text.StringBuilder
                Do
                    Line = Reader.ReadLine()
                    ' A line holding only a dot ends the message.
                    If Line = "." Then Exit Do
                    ' A leading ".." loses one dot, undoing the sender's dot-stuffing.
                    Data.Append(If(Line.StartsWith(".."), Line.Substring(1), Line)).Append(vbCrLf)
                Loop
                Current.Data = Data.ToString
                ' The test thread reads Received, while this thread adds to it.
                SyncLock Received
                    Received.Add(Current)
                End SyncLock
                ' A further message on the same connection starts empty but keeps the login.
                Current = New Mail With {.User = Current.User, .Password = Current.Password}
                Writer.WriteLine("250 Queued")
            ElseIf Command = "QUIT" Then
                Writer.WriteLine("221 Bye")
                Exit Sub
            Else
                ' Any other command is simply accepted.
                Writer.WriteLine("250 OK")
            End If
        Loop
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Stopping closes the listening socket, which ends Serve's accept loop.
        Listener.Stop()
    End Sub
End Class

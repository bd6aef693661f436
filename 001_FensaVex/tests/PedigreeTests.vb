' The pedigree screen, Offspring, the printed pedigree and the Reports window, through Form1.
' The loft: Storm (ZA 24 5) out of Blue Boy and Daisy, who share their sire Grandsire (ZA 18 1, no
' parents); Blue Boy's dam has both parents in the loft, Daisy's dam only a sire.
Public Class PedigreeTests
    Implements IDisposable

    Private Form As FensaVex.Form1
    ''' <summary>
    ''' Four settings captured before the tests change them, written back by Dispose.
    ''' </summary>
    Private ReadOnly Kept() As Object

    Public Sub New()
        TestLoft.NewDataDirectory()
        Dim Data As New FensaVex.DataSet1
        ' ZA 24 5 (Storm) and ZA 24 6 are both of ZA 22 3 x ZA 22 4. ZA 23 8 is of ZA 22 3 with no
        ' dam.
        TestLoft.AddBird(Data, "ZA 24 5", "ZA 22 3", "ZA 22 4", "C").BirdName = "Storm"
        TestLoft.AddBird(Data, "ZA 24 6", "ZA 22 3", "ZA 22 4", "H")
        TestLoft.AddBird(Data, "ZA 23 8", "ZA 22 3", "", "C")
        TestLoft.AddBird(Data, "ZA 22 3", "ZA 18 1", "ZA 18 2", "C").BirdName = "Blue Boy"
        TestLoft.AddBird(Data, "ZA 22 4", "ZA 18 1", "ZA 18 5", "H").BirdColour = "RC"
        TestLoft.AddBird(Data, "ZA 18 1", "", "", "C")
        TestLoft.AddBird(Data, "ZA 18 2", "ZA 15 3", "ZA 15 4", "H")
        TestLoft.AddBird(Data, "ZA 18 5", "ZA 15 6", "", "H")
        TestLoft.AddBird(Data, "ZA 15 3", "", "", "C")
        TestLoft.AddBird(Data, "ZA 15 4", "", "", "H")
        TestLoft.AddBird(Data, "ZA 15 6", "", "", "C")
        Call New BirdsTableAdapter().Update(Data.Birds)
        With FensaVex.Settings2.Default
            Kept = {.Pedigree, .Slogan, .SpecialContact, .SpecialEmail}
        End With
        Form = FensaVex.My.MyProject.Forms.Form1
        Form.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each Shown In Application.OpenForms.OfType(Of FensaVex.Reports).ToList
            Shown.Close()
        Next
        With FensaVex.Settings2.Default
            .Pedigree = CInt(Kept(0))
            .Slogan = CStr(Kept(1))
            .SpecialContact = CStr(Kept(2))
            .SpecialEmail = CStr(Kept(3))
        End With
        FensaVex.My.MyProject.Forms.Form1 = Nothing
    End Sub

    ''' <summary>
    ''' Makes the bird with this band the current row for the buttons clicked next.
    ''' </summary>
    Private Sub MoveTo(ByVal Band As String)
        Form.BirdsBindingSource1.Position = Form.BirdsBindingSource1.Find("BandNo", Band)
    End Sub

    <Fact>
    Public Sub PedigreeScreenShowsThreeGenerationsAndABandClickShowsThatBird()
        MoveTo("ZA 24 5")
        Dim Seen As New List(Of String)
        ' The driver runs this code on the Pedigree form that Button5 opens. The code reads the
        ' labels, clicks the sire's band, reads again and closes the form.
        Using New FormDriver(GetType(FensaVex.Pedigree), Sub(f)
                                                           Dim Screen = CType(f, FensaVex.Pedigree)
                                                           ' Band labels: bird, S, SS, DS, SSS (unknown), SDS, DDD (unknown).
                                                           Seen.AddRange({Screen.BandNoLabel5.Text, Screen.BirdNameLabel4.Text, Screen.Label29.Text, Screen.Label37.Text, Screen.Label45.Text, Screen.Label53.Text, Screen.Label61.Text, Screen.Label81.Text})
                                                           Raise.Event(Screen.Label29, "Click")
                                                           Seen.AddRange({Screen.BandNoLabel5.Text, Screen.BirdNameLabel4.Text, Screen.Label29.Text})
                                                           f.Close()
                                                       End Sub)
            Form.Button5.PerformClick()
        End Using
        ' After the click the screen shows Blue Boy and his sire ZA 18 1, and the main form has
        ' moved to Blue Boy too.
        Assert.Equal({"ZA 24 5", "Storm", "ZA 22 3", "ZA 18 1", "ZA 18 1", "", "ZA 15 3", "", "ZA 22 3", "Blue Boy", "ZA 18 1"}, Seen.ToArray)
        Assert.Equal("ZA 22 3", Form.BandNoTextBox.Text)
    End Sub

    Private Function OffspringOf(ByVal Band As String) As String()
        MoveTo(Band)
        Dim Listed As String() = Nothing
        Using New FormDriver(GetType(FensaVex.Offspring), Sub(f)
                                                            Dim Screen = CType(f, FensaVex.Offspring)
                                                            ' The first cell of each grid row, followed by the
                                                            ' window title.
                                                            Listed = Screen.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value.ToString).Concat({Screen.Text}).ToArray
                                                            f.Close()
                                                        End Sub)
            Form.Button7.PerformClick()
        End Using
        Return Listed
    End Function

    <Fact>
    Public Sub OffspringListsACocksYoungAndAHensYoung()
        ' ZA 22 3 has three young, including ZA 23 8 with no dam. ZA 22 4 has two.
        Assert.Equal({"ZA 23 8", "ZA 24 5", "ZA 24 6", "Offspring of ZA 22 3  BC"}, OffspringOf("ZA 22 3"))
        Assert.Equal({"ZA 24 5", "ZA 24 6", "Offspring of ZA 22 4  RC"}, OffspringOf("ZA 22 4"))
        ' A parent of no known sex is looked for as sire and as dam.
        Form.SexTextBox.Text = ""
        Assert.Equal({"ZA 24 5", "ZA 24 6", "Offspring of ZA 22 4  RC"}, OffspringOf("ZA 22 4"))
    End Sub

    ''' <summary>
    ''' Sets the pedigree layout, prints the chosen bird and returns the report shown in the default
    ''' Reports window; DoEvents lets that window show it first.
    ''' </summary>
    Private Function Print(ByVal Layout As Integer, ByVal Band As String) As RenderedReport
        FensaVex.Settings2.Default.Pedigree = Layout
        MoveTo(Band)
        Form.PrintPedBtn.PerformClick()
        Application.DoEvents()
        Return FensaVex.My.MyProject.Forms.Reports.CrystalReportViewer1.ShownReport
    End Function

    <Theory>
    <InlineData(0)>
    <InlineData(1)>
    Public Sub PrintedPedigreeShowsBandsLoftAndContactWithTheRepeatedGrandsireColoured(ByVal Layout As Integer)
        FensaVex.Settings2.Default.Slogan = "Fast 'n far"
        FensaVex.Settings2.Default.SpecialContact = "Hill's Loft, Pretoria"
        FensaVex.Settings2.Default.SpecialEmail = "hill@example.org"
        Dim Shown = Print(Layout, "ZA 24 5")
        ' Single fails unless exactly one rendered line has the name.
        Dim Line = Function(Name As String) Shown.Lines.Single(Function(l) l.ObjectName = Name)

        Assert.Equal(1, Shown.RecordCount)
        Assert.Equal("  Slogan: Fast 'n far", Line("Slogan").Text)
        Assert.Equal("  FancierAdress: Hill's Loft, Pretoria", Line("FancierAdress").Text)
        Assert.Equal("  FancierContact: hill@example.org", Line("FancierContact").Text)
        Assert.Equal("  BandNo1: ZA 24 5", Line("BandNo1").Text)
        Assert.Equal("  BandNo7: ZA 22 3", Line("BandNo7").Text)
        Assert.Equal("  BandNo6: ZA 18 5", Line("BandNo6").Text)
        Assert.Equal("  SDS1: ZA 15 3", Line("SDS1").Text)
        ' Grandsire is SS (BandNo2) and DS (BandNo5): those two alone take a colour.
        Dim IsColouredSlot = Function(l As RenderedLine) Not l.BackColor.IsEmpty AndAlso Not l.ObjectName.StartsWith("Box")
        Dim Coloured = Shown.Lines.Where(IsColouredSlot).ToList
        Assert.Equal({"BandNo2", "BandNo5"}, Coloured.Select(Function(l) l.ObjectName).ToArray)
        Assert.Equal(Coloured(0).BackColor, Coloured(1).BackColor)

        ' Blue Boy, printed next in the same window, has no repeated ancestor: no slot keeps a colour.
        Assert.DoesNotContain(Print(Layout, "ZA 22 3").Lines, IsColouredSlot)
    End Sub

    <Fact>
    Public Sub ClosingTheReportsWindowReleasesItAndABirdWithNoParentsPrintsInAFreshOne()
        Print(0, "ZA 24 5")
        Dim First = FensaVex.My.MyProject.Forms.Reports
        ' Width 16 shows the window's icon was loaded.
        Assert.Equal(16, First.Icon.Width)
        First.Close()
        ' Closing disposes the default Reports instance, so the next print makes a new window.
        Assert.True(First.IsDisposed)

        Dim Shown = Print(0, "ZA 18 1")
        Assert.NotSame(First, FensaVex.My.MyProject.Forms.Reports)
        Assert.Contains("BandNo1: ZA 18 1", Shown.ToString)
        ' ZA 18 1 has no parents, so the BandNo7 slot, which held Storm's sire, prints empty.
        Assert.Contains("  BandNo7: " & Environment.NewLine, Shown.ToString)
        Assert.DoesNotContain(Shown.Lines, Function(l) l.ObjectName IsNot Nothing AndAlso l.ObjectName.StartsWith("BandNo") AndAlso Not l.BackColor.IsEmpty)
    End Sub
End Class

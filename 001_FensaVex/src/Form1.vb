' Loads the loft's lookup lists, birds, races, ratings and pairs into DataSet1 and edits the birds
' through BirdsBindingSource1: adding, deleting, stepping through, photos, band changes and checks
' on colour, team, sire and dam. SaveBird is the shared commit path, and nearly every edit or
' validated group of controls ends in it. Load first calls ShowNullsAsEmpty, which patches each
' bound control under Mono, and then fills the tables, lists before birds. The two ParentList
' handlers keep relation-bound child lists and their grids in step with the Races, Birds, Pairs
' and M1RacesFlown lists as those move.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LineShape9 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape8 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape7 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape6 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape5 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape21 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape18 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape17 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape16 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape24 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape23 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape22 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape12 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents SSSSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SSSDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SSDSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SSDDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SDSSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SDSDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SDDSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SDDDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DSSSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DSSDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DSDSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DSDDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DDSSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DDSDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DDDSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DDDDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SloganTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog4 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents UserClockComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents HiddenEventNoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents RaceTeamBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ChangeLetterCasingInPedigreeNotesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    Private lbtVector As Byte()

    Private lscryptoKey As String

    Private Sire As String

    Private Dam As String

    Private RatingsHasChanged As Boolean

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Runs before any table is filled, so every bound control already has its Format handler
        ' when the first rows reach it; it walks the whole control tree from the form down.
        ShowNullsAsEmpty(Me)

        ' Lists first, so the birds' combo boxes find their values when the birds arrive.
        Me.BirdColourTableAdapter.Fill(Me.DataSet1.BirdColour)
        Me.EyeColourTableAdapter.Fill(Me.DataSet1.EyeColour)
        Me.BirdStrainTableAdapter.Fill(Me.DataSet1.BirdStrain)
        Me.RaceTeamTableAdapter.Fill(Me.DataSet1.RaceTeam)
        Me.FancierInfoTableAdapter1.Fill(Me.DataSet1.FancierInfo)
        Me.RacesTableAdapter.Fill(Me.DataSet1.Races)
        Me.BirdsTableAdapter.Fill(Me.DataSet1.Birds)
        Me.RacesFlownTableAdapter.Fill(Me.DataSet1.RacesFlown)
        Me.RacersRatingsTableAdapter.Fill(Me.DataSet1.RacersRatings)
        Me.StockBirdRatingsTableAdapter.Fill(Me.DataSet1.StockBirdRatings)
        Me.PairsTableAdapter.Fill(Me.DataSet1.Pairs)
        Me.PairRatingsTableAdapter.Fill(Me.DataSet1.PairRatings)
        Me.M1RacesFlownTableAdapter.Fill(Me.DataSet1.M1RacesFlown)
        Me.M1RaceInfoTableAdapter.Fill(Me.DataSet1.M1RaceInfo)

        ' An empty FancierInfo table or a null name leaves LoftName as it was.
        If DataSet1.FancierInfo.Count > 0 AndAlso Not DataSet1.FancierInfo(0).IsFancierNameNull Then
            LoftName = DataSet1.FancierInfo(0).FancierName
        End If
    End Sub

    ''' <summary>
    ''' Mono's bindings cannot show DBNull, so each bound control shows an empty value of its own
    ''' type instead (a date shows today). They also handle Validating after the form and overwrite
    ''' its e.Cancel, so each bound control is handed to its field again, which puts the form's
    ''' handlers after them.
    ''' </summary>
    Private Sub ShowNullsAsEmpty(ByVal Parent As Control)
        For Each Ctl As Control In Parent.Controls
            ' Every binding of the control gets the handler, so a control bound to several fields
            ' is covered for each.
            For Each Bound As Binding In Ctl.DataBindings
                AddHandler Bound.Format, AddressOf ShowNullAsEmpty
            Next
            If Ctl.DataBindings.Count > 0 Then
                ' A WithEvents member is a property whose setter removes the Handles-clause
                ' handlers from the old object and adds them to the new one; setting it to the
                ' same control re-adds the form's handlers, which then run after those the
                ' bindings added meanwhile.
                Dim Field = GetType(Form1).GetProperty(Ctl.Name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public)
                ' A bound control with no WithEvents member of that name is skipped.
                If Field IsNot Nothing Then Field.SetValue(Me, Ctl)
            End If
            ' Recursion reaches controls inside group boxes, tab pages and panels.
            ShowNullsAsEmpty(Ctl)
        Next
    End Sub

    Private Sub ShowNullAsEmpty(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If e.Value Is DBNull.Value Then
            ' Date is tested before IsValueType, since Date is itself a value type and would
            ' otherwise show as its default date rather than today.
            If e.DesiredType Is GetType(Date) Then
                e.Value = Date.Today
            ElseIf e.DesiredType.IsValueType Then
                ' The default of the value type, e.g. 0 for an Integer column and False for a
                ' Boolean one.
                e.Value = Activator.CreateInstance(e.DesiredType)
            ElseIf e.DesiredType Is GetType(String) Then
                e.Value = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mono tells a child list (a relation's rows) of its parent's current row only when the parent
    ''' had one before, and a grid finds its columns' fields only in the list it is bound to first:
    ''' a child looked up while its parent was empty keeps its placeholder list when the parent gets
    ''' its first row, and a grid bound to it shows empty cells. The child then looks up its list
    ''' again (as at the end of its initialization) and its grids are bound to it again.
    ''' </summary>
    Private Sub ParentList_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RacesBindingSource.PositionChanged, BirdsBindingSource1.PositionChanged, PairsBindingSource.PositionChanged, M1RacesFlownBindingSource.PositionChanged
        ' A negative position means the parent has no current row yet, so the child's list cannot
        ' be found until it gets one.
        If CType(sender, BindingSource).Position < 0 Then Exit Sub
        ' Only children still holding a list that is not a DataView are touched; a child already
        ' resolved to its relation's view is left alone.
        For Each Child In components.Components.OfType(Of BindingSource).Where(Function(c) c.DataSource Is sender AndAlso TypeOf c.List IsNot DataView).ToList
            ' EndInit makes the binding source look up its data member against the parent again.
            CType(Child, System.ComponentModel.ISupportInitialize).EndInit()
            For Each Grid In {DataGridView1, DataGridView2, RacesFlownDataGridView, M1RaceInfoDataGridView}.Where(Function(g) g.DataSource Is Child)
                ' Clearing first matters: assigning the same source a second time would not make
                ' the grid look up its columns again.
                Grid.DataSource = Nothing
                Grid.DataSource = Child
            Next
        Next
    End Sub

    ''' <summary>
    ''' Mono keeps a child list's position when its parent moves to a row with fewer children, and
    ''' the child's grid then moves to a row it no longer has: each child goes to its first row
    ''' before its list changes.
    ''' </summary>
    Private Sub ParentList_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RacesBindingSource.CurrentChanged, BirdsBindingSource1.CurrentChanged, PairsBindingSource.CurrentChanged, M1RacesFlownBindingSource.CurrentChanged
        For Each Child In components.Components.OfType(Of BindingSource).Where(Function(c) c.DataSource Is sender)
            ' Each child of the parent moves, whether its grid needed it or not, so a child list
            ' starts on its first row after every parent change.
            Child.Position = 0
        Next
    End Sub

    ''' <summary>
    ''' Writes the current bird's pending edits to the database; a refused save is shown, not thrown.
    ''' </summary>
    Private Sub SaveBird()
        Try
            ' EndEdit pushes the controls' pending values into the current row; without it Update
            ' would not see them.
            Me.BirdsBindingSource1.EndEdit()
            ' Update sends every changed, added or deleted row of Birds, not only the current one,
            ' so renamed young and deletions go in the same call.
            Me.BirdsTableAdapter.Update(Me.DataSet1.Birds)
        Catch ex As Exception
            ' On failure the rows keep their changes in DataSet1 and are sent again at the next
            ' save.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Leaving any of these group boxes or the tab, or pressing Button2, commits the bird, so edits
    ''' reach the database without a separate save step.
    ''' </summary>
    Private Sub BirdGroupBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox1.Validated, GroupBox2.Validated, GroupBox3.Validated, GroupBox5.Validated, GroupBox6.Validated, GroupBox8.Validated, TabPage1.Leave, Button2.Click, SexTextBox.Validated, StrainComboBox.Validated
        ' A strain typed that the list lacks joins the list.
        If sender Is StrainComboBox AndAlso StrainComboBox.Text <> "" AndAlso DataSet1.BirdStrain.FindByStrain(StrainComboBox.Text) Is Nothing Then
            ' The strain row is written with its own adapter before the bird is saved, so the new
            ' strain is stored even if the bird's save is refused.
            DataSet1.BirdStrain.AddBirdStrainRow(StrainComboBox.Text)
            BirdStrainTableAdapter.Update(DataSet1.BirdStrain)
        End If
        SaveBird()
    End Sub

    ''' <summary>
    ''' Reads a band typed as letters, year and number ("ZA 24 1234") into the bird's ring columns.
    ''' Returns False, with a message, when the text has not that form.
    ''' </summary>
    Private Function SetRing(ByVal Bird As DataSet1.BirdsRow, ByVal Band As String) As Boolean
        ' RemoveEmptyEntries drops repeated spaces: "za  24   1234" gives the three parts "za",
        ' "24" and "1234".
        Dim Parts = Band.Trim.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
        ' The year is only held to three characters or fewer and is not checked as a number; the
        ' number must pass IsNumeric.
        If Parts.Length <> 3 OrElse Parts(1).Length > 3 OrElse Not IsNumeric(Parts(2)) Then
            MsgBox("Enter the band as letters, year and number, e.g. ZA 24 1234 !")
            Return False
        End If
        Bird.RingLetters = Parts(0).ToUpper
        Bird.RingYear = Parts(1)
        Bird.RingNo = Parts(2)
        ' RingNoVal keeps the number as an Integer beside the text, e.g. "0123" gives RingNo
        ' "0123" and RingNoVal 123.
        Bird.RingNoVal = CInt(Val(Parts(2)))
        ' BandNo is rebuilt from the parts with single spaces, so "za  24 1234" is stored as "ZA
        ' 24 1234"; on a row already in the table this assignment is where a duplicate band is
        ' refused.
        Bird.BandNo = Bird.RingLetters & " " & Bird.RingYear & " " & Bird.RingNo
        Return True
    End Function

    Private Sub AddBirdBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddBirdBtn.Click
        Dim Band = InputBox("Band of the new bird (letters, year and number, e.g. ZA 24 1234):", "Add Bird")
        ' InputBox returns "" both for Cancel and for empty input, so either leaves without a
        ' bird.
        If Band = "" Then Exit Sub
        ' The new row stays detached until AddBirdsRow, so the band is checked against the other
        ' birds only when it is added.
        Dim Bird = DataSet1.Birds.NewBirdsRow
        If Not SetRing(Bird, Band) Then Exit Sub
        ' A new bird starts as a race bird in the loft, not a stock bird.
        Bird.StockBird = False
        Bird.RaceBird = True
        Bird.NotInLoft = False
        Try
            DataSet1.Birds.AddBirdsRow(Bird)
        Catch ex As ConstraintException
            MsgBox("Bird Already Exists !")
            Exit Sub
        End Try
        SaveBird()
        ' Find searches the binding source's own view for the band, so the form moves to the new
        ' bird whatever the list's order.
        BirdsBindingSource1.Position = BirdsBindingSource1.Find("BandNo", Bird.BandNo)
        BirdNameTextBox.Focus()
    End Sub

    Private Sub DeleteBirdBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteBirdBtn.Click
        If BirdsBindingSource1.Current Is Nothing Then Exit Sub
        If MsgBox("Are You Sure you want to permanently delete Bird " & BandNoTextBox.Text & " ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            ' RemoveCurrent marks the row deleted in DataSet1; the following SaveBird sends the
            ' delete.
            BirdsBindingSource1.RemoveCurrent()
            SaveBird()
        End If
    End Sub

    Private Sub NextBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextBtn.Click
        BirdsBindingSource1.MoveNext()
    End Sub

    Private Sub PreviousBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreviousBtn.Click
        BirdsBindingSource1.MovePrevious()
    End Sub

    ''' <summary>
    ''' The photo and the eye photo of the bird shown, from its FotoBird and FotoEye.
    ''' </summary>
    Private Sub BirdsBindingSource1_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BirdsBindingSource1.CurrentChanged, BirdsBindingSource1.CurrentItemChanged
        ' Handling CurrentItemChanged as well redraws the photos when the shown row's values
        ' change, not only when another row becomes current; TryCast gives Nothing when the list
        ' has no current row.
        Dim Bird = TryCast(BirdsBindingSource1.Current, DataRowView)
        PictureBox1.Image = If(Bird Is Nothing, Nothing, PhotoOf(Bird("FotoBird")))
        PictureBox2.Image = If(Bird Is Nothing, Nothing, PhotoOf(Bird("FotoEye")))
    End Sub

    Private Function PhotoOf(ByVal Data As Object) As Image
        ' DBNull, for a bird without that photo, gives no image.
        If TypeOf Data IsNot Byte() Then Return Nothing
        ' The stream is left open, as an image read from a stream needs it for as long as the
        ' image lives.
        Return Image.FromStream(New IO.MemoryStream(CType(Data, Byte())))
    End Function

    Private Sub LoadPhoto(ByVal Dialog As OpenFileDialog, ByVal Column As String)
        ' Nothing happens without a current bird or when the dialog is cancelled.
        If BirdsBindingSource1.Current Is Nothing OrElse Dialog.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        Dim Picture = IO.File.ReadAllBytes(Dialog.FileName)
        Try
            ' The file is decoded once as a test and the test image disposed; data that is not a
            ' picture makes Image.FromStream throw ArgumentException.
            PhotoOf(Picture).Dispose()
        Catch ex As ArgumentException
            MsgBox(Dialog.FileName & " is not a picture !")
            Exit Sub
        End Try
        ' The file's bytes are stored as they are, not re-encoded.
        CType(BirdsBindingSource1.Current, DataRowView).Row(Column) = Picture
        ' Called directly so the pictures show the new photo at once, before the save.
        BirdsBindingSource1_CurrentChanged(BirdsBindingSource1, EventArgs.Empty)
        SaveBird()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        LoadPhoto(OpenFileDialog1, "FotoBird")
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        LoadPhoto(OpenFileDialog2, "FotoEye")
    End Sub

    Private Sub DeletePhoto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeletePhoto1Btn.Click, DeletePhoto2Btn.Click
        If BirdsBindingSource1.Current Is Nothing Then Exit Sub
        ' DeletePhoto1Btn clears FotoBird; DeletePhoto2Btn clears FotoEye.
        CType(BirdsBindingSource1.Current, DataRowView).Row(If(sender Is DeletePhoto1Btn, "FotoBird", "FotoEye")) = DBNull.Value
        BirdsBindingSource1_CurrentChanged(BirdsBindingSource1, EventArgs.Empty)
        SaveBird()
    End Sub

    Private Sub BirdColourComboBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles BirdColourComboBox.Validating
        ' An empty colour is accepted; setting e.Cancel keeps the focus in the box until the
        ' colour is one of the list's.
        If BirdColourComboBox.Text <> "" AndAlso DataSet1.BirdColour.FindByBirdColour(BirdColourComboBox.Text) Is Nothing Then
            MsgBox("Bird Colour not in the list ! Add it under Settings first.")
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' A parent must be a bird of the loft of the given sex, and not the bird itself.
    ''' </summary>
    Private Function ParentRefused(ByVal Band As String, ByVal Sex As String) As Boolean
        ' An empty band means no parent and is always accepted.
        If Band = "" Then Return False
        ' Refused when the band is the bird's own or when no bird has that band and that sex, e.g.
        ' a hen's band typed as sire.
        Return Band = BandNoTextBox.Text OrElse Not DataSet1.Birds.Any(Function(b) b("BandNo").ToString = Band AndAlso b("Sex").ToString = Sex)
    End Function

    ''' <summary>
    ''' The sire list holds the loft's cocks and the dam list its hens, as they are when it opens.
    ''' </summary>
    Private Sub ParentComboBox_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles CocksComboBox.DropDown, HensComboBox.DropDown
        Dim List = CType(sender, ComboBox)
        Dim Sex = If(List Is CocksComboBox, "C", "H")
        ' The list is rebuilt at each drop-down, so birds added or resexed since then appear.
        List.Items.Clear()
        ' Deleted rows and the bird shown are left out, and bands come in text order.
        List.Items.AddRange((From b In DataSet1.Birds Where b.RowState <> DataRowState.Deleted AndAlso b("Sex").ToString = Sex AndAlso b("BandNo").ToString <> BandNoTextBox.Text
                             Select Band = b("BandNo").ToString Order By Band).ToArray)
    End Sub

    Private Sub CocksComboBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles CocksComboBox.Validating
        If ParentRefused(CocksComboBox.Text, "C") Then
            MsgBox("The Sire must be a Cock of the Loft !")
            e.Cancel = True
        End If
    End Sub

    Private Sub HensComboBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles HensComboBox.Validating
        If ParentRefused(HensComboBox.Text, "H") Then
            MsgBox("The Dam must be a Hen of the Loft !")
            e.Cancel = True
        End If
    End Sub

    Private Sub SexTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles SexTextBox.Leave
        ' Leave comes before Validating and Validated, so the sex is trimmed and upper-cased, e.g.
        ' " c" to "C", before it is saved and before ParentRefused compares it with "C" or "H".
        SexTextBox.Text = SexTextBox.Text.Trim.ToUpper
    End Sub

    Private Sub TeamComboBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TeamComboBox.Validating
        ' An empty team clears the bird's team and needs no check.
        If TeamComboBox.Text = "" Then Exit Sub
        If Not RaceBirdRadioButton.Checked Then
            MsgBox("Only a Race Bird can be in a Team !")
            e.Cancel = True
        ElseIf DataSet1.RaceTeam.FindByTeamName(TeamComboBox.Text) Is Nothing Then
            MsgBox("Team not in the list ! Add it under Settings first.")
            e.Cancel = True
        End If
    End Sub

    Private Sub ChangeBandNoBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeBandNoBtn.Click
        If BirdsBindingSource1.Current Is Nothing Then Exit Sub
        ' The typed row is needed for the ring setters in SetRing.
        Dim Bird = CType(CType(BirdsBindingSource1.Current, DataRowView).Row, DataSet1.BirdsRow)
        Dim OldBand = Bird.BandNo
        Dim Band = InputBox("New band (letters, year and number, e.g. ZA 24 1234):", "Change Band No", OldBand)
        ' Cancel, empty input or the same band changes nothing.
        If Band = "" OrElse Band = OldBand Then Exit Sub
        Try
            If Not SetRing(Bird, Band) Then Exit Sub
        Catch ex As ConstraintException
            ' RejectChanges undoes every unsaved change of the row, not only the ring columns set
            ' before the refusal.
            Bird.RejectChanges()
            MsgBox("Bird Already Exists !")
            Exit Sub
        End Try
        ' The bird's young and races follow it to its new band.
        For Each Young In DataSet1.Birds
            If Young.RowState = DataRowState.Deleted Then Continue For
            ' The indexer with ToString reads a null Sire or Dam as "", where the typed property
            ' would throw.
            If Young("Sire").ToString = OldBand Then Young.Sire = Bird.BandNo
            If Young("Dam").ToString = OldBand Then Young.Dam = Bird.BandNo
        Next
        ' Races flown are matched on the old band and moved to the new one.
        For Each Flown In DataSet1.RacesFlown.Where(Function(r) r.RowState <> DataRowState.Deleted AndAlso r.BandNo = OldBand).ToList
            Flown.BandNo = Bird.BandNo
        Next
        ' The bird and its renamed young go to the database in one Birds update.
        SaveBird()
        ' The band changed in the row itself, so the bound controls are told to read their values
        ' again.
        BirdsBindingSource1.ResetBindings(False)
        Try
            ' Races flown are saved after the birds, with their own adapter; a refusal is shown
            ' and the rows stay changed in DataSet1.
            RacesFlownTableAdapter.Update(DataSet1.RacesFlown)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub SearchParentBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchSireBtn.Click, SearchDamBtn.Click
        ' The search form is told which parent is wanted before it opens modally.
        SearchBird.SearchFor = If(sender Is SearchSireBtn, "Sire", "Dam")
        SearchBird.ShowDialog()
    End Sub

End Class

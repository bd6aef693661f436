' The Settings page (TabPage2): the loft's lists, the fancier's and club's details and pools, the
' pedigree's look, the slogan and special contact, the live service's user id and token; and the
' File and Tools menus.
Partial Public Class Form1

    Friend WithEvents UnionCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents ClubCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents AddressCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents TownCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents ZipCodeCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents TelCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents CellCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents EmailCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents Pool1CaptionLabel As System.Windows.Forms.Label
    Friend WithEvents Pool2CaptionLabel As System.Windows.Forms.Label
    Friend WithEvents Pool3CaptionLabel As System.Windows.Forms.Label
    Friend WithEvents Pool4CaptionLabel As System.Windows.Forms.Label
    Friend WithEvents Pool5CaptionLabel As System.Windows.Forms.Label
    Friend WithEvents Pool6CaptionLabel As System.Windows.Forms.Label
    Friend WithEvents SloganCaptionLabel As System.Windows.Forms.Label

    Private Sub SettingsPage_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RadioButton1.Checked = Settings2.Default.Pedigree = 0
        RadioButton2.Checked = Settings2.Default.Pedigree = 1
        ShowPedigreeLook()
        SloganTextBox.Text = Settings2.Default.Slogan
        LiveIdTextBox.Text = Settings1.Default.LiveID
        LiveTokenTextBox.Text = Settings1.Default.LiveToken
    End Sub

    ''' <summary>
    ''' The text box, list and save of the loft list that an Add or Del button or a new-entry box
    ''' belongs to.
    ''' </summary>
    Private Function LoftList(ByVal Ctl As Object) As (Entry As TextBox, List As BindingSource, Save As Action)
        If Ctl Is AddColourBtn OrElse Ctl Is DelColourBtn OrElse Ctl Is NewBirdColourTxt Then Return (NewBirdColourTxt, BirdColourBindingSource1, Sub() BirdColourTableAdapter.Update(DataSet1.BirdColour))
        If Ctl Is AddEyeColourBtn OrElse Ctl Is DelEyeColourBtn OrElse Ctl Is NewEyeColourTxt Then Return (NewEyeColourTxt, EyeColourBindingSource1, Sub() EyeColourTableAdapter.Update(DataSet1.EyeColour))
        If Ctl Is AddStrainBtn OrElse Ctl Is DelStrainBtn OrElse Ctl Is NewStrainTxt Then Return (NewStrainTxt, BirdStrainBindingSource1, Sub() BirdStrainTableAdapter.Update(DataSet1.BirdStrain))
        Return (NewTeamTxt, RaceTeamBindingSource1, Sub() RaceTeamTableAdapter.Update(DataSet1.RaceTeam))
    End Function

    Private Sub SaveLoftList(ByVal Save As Action)
        Try
            Save()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub AddListBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddColourBtn.Click, AddEyeColourBtn.Click, AddStrainBtn.Click, AddTeamBtn.Click
        Dim L = LoftList(sender)
        Dim Entry = L.Entry.Text.Trim
        If Entry = "" Then
            MsgBox("Type the new entry first !")
            Exit Sub
        End If
        Dim Table = DataSet1.Tables(L.List.DataMember)
        Try
            Table.Rows.Add(Entry)
        Catch ex As ConstraintException
            MsgBox(Entry & " is already in the list !")
            Exit Sub
        End Try
        SaveLoftList(L.Save)
        L.List.Position = L.List.Find(Table.Columns(0).ColumnName, Entry)
        ' A Birds page list that was empty shows its first entry: the bird's own values show again.
        BirdsBindingSource1.ResetBindings(False)
        L.Entry.Text = ""
    End Sub

    Private Sub DelListBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DelColourBtn.Click, DelEyeColourBtn.Click, DelStrainBtn.Click, DelTeamBtn.Click
        Dim L = LoftList(sender)
        If L.List.Current Is Nothing Then Exit Sub
        L.List.RemoveCurrent()
        SaveLoftList(L.Save)
    End Sub

    Private Sub NewListTxt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles NewBirdColourTxt.Leave, NewEyeColourTxt.Leave, NewStrainTxt.Leave, NewTeamTxt.Leave
        Dim Entry = CType(sender, TextBox)
        ' A colour is a code, as the birds carry it.
        Entry.Text = If(Entry Is NewBirdColourTxt, Entry.Text.Trim.ToUpper, Entry.Text.Trim)
    End Sub

    ''' <summary>
    ''' The fancier's one FancierInfo row; a new loft has none, so it is added (with an empty
    ''' union name, its key, and normal ratings unticked, as the Performance page shows them) the
    ''' first time it is needed.
    ''' </summary>
    Private Function FancierRow() As DataSet1.FancierInfoRow
        If DataSet1.FancierInfo.Count = 0 Then
            Dim Fancier = DataSet1.FancierInfo.NewFancierInfoRow
            Fancier.UnionName = ""
            Fancier.NormalRatings = False
            DataSet1.FancierInfo.AddFancierInfoRow(Fancier)
        End If
        Return DataSet1.FancierInfo(0)
    End Function

    Private Sub SaveFancier()
        Try
            FancierInfoBindingSource1.EndEdit()
            FancierInfoTableAdapter1.Update(DataSet1.FancierInfo)
            LoftName = FancierRow()("FancierName").ToString
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub FancierGroupBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox9.Enter, GroupBox10.Enter, GroupBox15.Enter, GroupBox27.Enter
        FancierRow()
    End Sub

    Private Sub FancierGroupBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox9.Validated, GroupBox10.Validated, GroupBox15.Validated
        SaveFancier()
    End Sub

    ''' <summary>
    ''' The samples show the loft name font of the chosen layout, the heading and body colours and
    ''' the notes font, as the printed pedigree takes them.
    ''' </summary>
    Private Sub ShowPedigreeLook()
        Label22.Font = If(Settings2.Default.Pedigree = 0, Settings1.Default.LoftNameFont1, Settings1.Default.LoftNameFont2)
        Label23.BackColor = Settings1.Default.HeadingColour
        Label24.BackColor = Settings1.Default.BodyColour
        Label25.Font = Settings1.Default.PedNotesFont1
    End Sub

    ''' <summary>
    ''' RadioButton1 is the four-generation layout (Pedigree 0), RadioButton2 the three-generation
    ''' one (Pedigree 1).
    ''' </summary>
    Private Sub PedigreeLayout_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged, RadioButton2.CheckedChanged
        If Not CType(sender, RadioButton).Checked Then Exit Sub
        Settings2.Default.Pedigree = If(RadioButton1.Checked, 0, 1)
        Settings2.Default.Save()
        ShowPedigreeLook()
    End Sub

    ''' <summary>
    ''' The loft name's font, for the layout chosen: each layout keeps its own.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        FontDialog1.Font = Label22.Font
        If FontDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        If Settings2.Default.Pedigree = 0 Then
            Settings1.Default.LoftNameFont1 = FontDialog1.Font
        Else
            Settings1.Default.LoftNameFont2 = FontDialog1.Font
        End If
        Settings1.Default.Save()
        ShowPedigreeLook()
    End Sub

    ''' <summary>
    ''' Button21 sets the heading colour, Button22 the body colour.
    ''' </summary>
    Private Sub PedigreeColour_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click, Button22.Click
        Dim Heading = sender Is Button21
        ColorDialog1.Color = If(Heading, Settings1.Default.HeadingColour, Settings1.Default.BodyColour)
        If ColorDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        If Heading Then
            Settings1.Default.HeadingColour = ColorDialog1.Color
        Else
            Settings1.Default.BodyColour = ColorDialog1.Color
        End If
        Settings1.Default.Save()
        ShowPedigreeLook()
    End Sub

    ''' <summary>
    ''' The pedigree notes' font: the first group of notes takes the font chosen, the other two
    ''' its family and style at their own size in proportion.
    ''' </summary>
    Private Sub PedigreeNotesToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PedigreeNotesToolStripMenuItem1.Click
        TabControl1.SelectedTab = TabPage2
        Dim Fonts = Settings1.Default
        FontDialog1.Font = Fonts.PedNotesFont1
        If FontDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        Dim Chosen = FontDialog1.Font
        Dim Scale = Chosen.Size / Fonts.PedNotesFont1.Size
        Fonts.PedNotesFont2 = New Font(Chosen.FontFamily, Fonts.PedNotesFont2.Size * Scale, Chosen.Style)
        Fonts.PedNotesFont3 = New Font(Chosen.FontFamily, Fonts.PedNotesFont3.Size * Scale, Chosen.Style)
        Fonts.PedNotesFont1 = Chosen
        Fonts.Save()
        ShowPedigreeLook()
    End Sub

    Private Sub LiveSettings_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox38.Validated, UpdateFromLiveButton.Click
        Settings1.Default.LiveID = LiveIdTextBox.Text.Trim
        Settings1.Default.LiveToken = LiveTokenTextBox.Text.Trim
        Settings1.Default.Save()
    End Sub

    ''' <summary>
    ''' The database file, as the connection string's |DataDirectory|\EldaVexData.sdf resolves: the
    ''' AppDomain's "DataDirectory", else the program's folder.
    ''' </summary>
    Private Function DatabaseFile() As String
        Dim Folder = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
        If Folder = "" Then Folder = AppDomain.CurrentDomain.BaseDirectory
        Return IO.Path.Combine(Folder, "EldaVexData.sdf")
    End Function

    Private Sub BackupDatabaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackupDatabaseToolStripMenuItem.Click
        SaveFileDialog1.Filter = "EldaVex database|*.sdf|All files|*.*"
        SaveFileDialog1.DefaultExt = "sdf"
        SaveFileDialog1.FileName = "EldaVexData Backup.sdf"
        If SaveFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        Try
            IO.File.Copy(DatabaseFile(), SaveFileDialog1.FileName, True)
            MsgBox("Backup Completed !")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub RestoreDatabaseToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestoreDatabaseToolStripMenuItem1.Click
        If OpenFileDialog3.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        If MsgBox("The loft's data will be replaced by the backup " & OpenFileDialog3.FileName & " . Continue ?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        Try
            IO.File.Copy(OpenFileDialog3.FileName, DatabaseFile(), True)
            DataSet1.Clear()
            Form1_Load(Me, EventArgs.Empty)
            MsgBox("Restore Completed !")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CompactDatabaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CompactDatabaseToolStripMenuItem.Click
        Try
            Using Engine As New System.Data.SqlServerCe.SqlCeEngine(My.Settings.EldaVexDataConnectionString)
                Engine.Compact(Nothing)
            End Using
            MsgBox("Database Compacted !")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the key typed in FancierInfo.UnlockCode. No key is checked or made here, so the
    ''' program stays a trial version (SWunlocked stays False).
    ''' </summary>
    Private Sub ActivationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActivationToolStripMenuItem.Click
        Dim Fancier = FancierRow()
        Dim Key = InputBox("Activation Key:", "Activation", If(Fancier.IsUnlockCodeNull, "", Fancier.UnlockCode)).Trim
        If Key = "" Then Exit Sub
        Fancier.UnlockCode = Key
        SaveFancier()
        MsgBox("Activation Key kept. It does not unlock this version: EldaVex.Net stays a Trial Version.")
    End Sub

End Class

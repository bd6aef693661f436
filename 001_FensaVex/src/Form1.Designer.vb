Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackupDatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RestoreDatabaseToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CompactDatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportDataFromEldaVexPreviousPlatformToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BradedexRingLetterSettingsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PedigreeNotesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeLetterCasingInPedigreeNotesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RecalculateAllRatingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ActivationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RatingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RaceBirdsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StockCocksToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StockHensToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PairsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UserDefinedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectionOnPredictionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NestboxCardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreateChipringFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox37 = New System.Windows.Forms.GroupBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.RaceDistanceTextBox1 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.PrintPedBtn = New System.Windows.Forms.Button()
        Me.EmailPedBtn = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.BirdColourDataGridView = New System.Windows.Forms.DataGridView()
        Me.BirdColourDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NewBirdColourTxt = New System.Windows.Forms.TextBox()
        Me.AddColourBtn = New System.Windows.Forms.Button()
        Me.DelColourBtn = New System.Windows.Forms.Button()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.EyeColourDataGridView = New System.Windows.Forms.DataGridView()
        Me.EyeColourDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NewEyeColourTxt = New System.Windows.Forms.TextBox()
        Me.AddEyeColourBtn = New System.Windows.Forms.Button()
        Me.DelEyeColourBtn = New System.Windows.Forms.Button()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.BirdStrainDataGridView = New System.Windows.Forms.DataGridView()
        Me.StrainDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NewStrainTxt = New System.Windows.Forms.TextBox()
        Me.AddStrainBtn = New System.Windows.Forms.Button()
        Me.DelStrainBtn = New System.Windows.Forms.Button()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.RaceTeamDataGridView = New System.Windows.Forms.DataGridView()
        Me.TeamNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NewTeamTxt = New System.Windows.Forms.TextBox()
        Me.AddTeamBtn = New System.Windows.Forms.Button()
        Me.DelTeamBtn = New System.Windows.Forms.Button()
        Me.GroupBox38 = New System.Windows.Forms.GroupBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.LiveIdTextBox = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.LiveTokenTextBox = New System.Windows.Forms.TextBox()
        Me.UpdateFromLiveButton = New System.Windows.Forms.Button()
        Me.ImportBirdButton = New System.Windows.Forms.Button()
        Me.ExportBirdButton = New System.Windows.Forms.Button()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.UnionCaptionLabel = New System.Windows.Forms.Label()
        Me.UnionNameTextBox = New System.Windows.Forms.TextBox()
        Me.ClubCaptionLabel = New System.Windows.Forms.Label()
        Me.ClubNameTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.AddressCaptionLabel = New System.Windows.Forms.Label()
        Me.Adres1TextBox = New System.Windows.Forms.TextBox()
        Me.Adres2TextBox = New System.Windows.Forms.TextBox()
        Me.TownCaptionLabel = New System.Windows.Forms.Label()
        Me.TownTextBox = New System.Windows.Forms.TextBox()
        Me.ZipCodeCaptionLabel = New System.Windows.Forms.Label()
        Me.ZipCodeTextBox = New System.Windows.Forms.TextBox()
        Me.TelCaptionLabel = New System.Windows.Forms.Label()
        Me.TelTextBox = New System.Windows.Forms.TextBox()
        Me.CellCaptionLabel = New System.Windows.Forms.Label()
        Me.CellTextBox = New System.Windows.Forms.TextBox()
        Me.EmailCaptionLabel = New System.Windows.Forms.Label()
        Me.EmailTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.Pool1CaptionLabel = New System.Windows.Forms.Label()
        Me.Pool1NameTextBox = New System.Windows.Forms.TextBox()
        Me.Pool1ValTextBox = New System.Windows.Forms.TextBox()
        Me.Pool2CaptionLabel = New System.Windows.Forms.Label()
        Me.Pool2NameTextBox = New System.Windows.Forms.TextBox()
        Me.Pool2ValTextBox = New System.Windows.Forms.TextBox()
        Me.Pool3CaptionLabel = New System.Windows.Forms.Label()
        Me.Pool3NameTextBox = New System.Windows.Forms.TextBox()
        Me.Pool3ValTextBox = New System.Windows.Forms.TextBox()
        Me.Pool4CaptionLabel = New System.Windows.Forms.Label()
        Me.Pool4NameTextBox = New System.Windows.Forms.TextBox()
        Me.Pool4ValTextBox = New System.Windows.Forms.TextBox()
        Me.Pool5CaptionLabel = New System.Windows.Forms.Label()
        Me.Pool5NameTextBox = New System.Windows.Forms.TextBox()
        Me.Pool5ValTextBox = New System.Windows.Forms.TextBox()
        Me.Pool6CaptionLabel = New System.Windows.Forms.Label()
        Me.Pool6NameTextBox = New System.Windows.Forms.TextBox()
        Me.Pool6ValTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox36 = New System.Windows.Forms.GroupBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.SloganCaptionLabel = New System.Windows.Forms.Label()
        Me.SloganTextBox = New System.Windows.Forms.TextBox()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.OpenFileDialog3 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog4 = New System.Windows.Forms.OpenFileDialog()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.RacesDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RaceNameTxt = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.RaceDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DistanceTxt = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.NomFeeTxt = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.AmountPerBirdTxt = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.UnderSchemeTxt = New System.Windows.Forms.TextBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.WeatherCaptionLabel = New System.Windows.Forms.Label()
        Me.WeatherComboBox = New System.Windows.Forms.ComboBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.DeleteRaceBtn = New System.Windows.Forms.Button()
        Me.PrintRaceRprtBtn = New System.Windows.Forms.Button()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title1 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title2 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.PerfMovePrevBtn = New System.Windows.Forms.Button()
        Me.PerfMoveNextBtn = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.GroupBox27 = New System.Windows.Forms.GroupBox()
        Me.NormalRatingsCheckBox = New System.Windows.Forms.CheckBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ToGetPointsComboBox = New System.Windows.Forms.ComboBox()
        Me.UseDisgardingCheckBox = New System.Windows.Forms.CheckBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.RecalculateBtn = New System.Windows.Forms.Button()
        Me.SeasonCaptionLabel = New System.Windows.Forms.Label()
        Me.PickYear1ComboBox = New System.Windows.Forms.ComboBox()
        Me.ShowRaceRecordBtn = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TeamToPrintComboBox = New System.Windows.Forms.ComboBox()
        Me.PrintBirdRaceRecordBtn = New System.Windows.Forms.Button()
        Me.PrintAllBirdRatingsBtn = New System.Windows.Forms.Button()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.GroupBox34 = New System.Windows.Forms.GroupBox()
        Me.Chart2 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.PerfStrainCaptionLabel = New System.Windows.Forms.Label()
        Me.StrainTextBox = New System.Windows.Forms.TextBox()
        Me.PerfRatingCaptionLabel = New System.Windows.Forms.Label()
        Me.FancierRaceRatingTextBox1 = New System.Windows.Forms.TextBox()
        Me.PerfSpecialNoteCaptionLabel = New System.Windows.Forms.Label()
        Me.SpecialNoteTextBox1 = New System.Windows.Forms.TextBox()
        Me.GenNotesTextBox1 = New System.Windows.Forms.TextBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.RacesDataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RaceNameLabel2 = New System.Windows.Forms.Label()
        Me.RaceDateLabel2 = New System.Windows.Forms.Label()
        Me.RaceDistanceLabel2 = New System.Windows.Forms.Label()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.SearchForEntryBtn = New System.Windows.Forms.Button()
        Me.BirdsDataGridView1 = New System.Windows.Forms.DataGridView()
        Me.BandNoDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BirdColourDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SexDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HiddenBandNoTextBox = New System.Windows.Forms.TextBox()
        Me.EnterInRaceBtn = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn4 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn5 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn6 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn7 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn8 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn9 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn10 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.EntryBandCaptionLabel = New System.Windows.Forms.Label()
        Me.BandNoTextBox1 = New System.Windows.Forms.TextBox()
        Me.EntryColourCaptionLabel = New System.Windows.Forms.Label()
        Me.BirdColourTextBox = New System.Windows.Forms.TextBox()
        Me.EntrySexCaptionLabel = New System.Windows.Forms.Label()
        Me.SexTextBox1 = New System.Windows.Forms.TextBox()
        Me.EntryTeamCaptionLabel = New System.Windows.Forms.Label()
        Me.TeamTextBox = New System.Windows.Forms.TextBox()
        Me.EntrySpecialCaptionLabel = New System.Windows.Forms.Label()
        Me.SpecialTextBox = New System.Windows.Forms.TextBox()
        Me.NomCheckBox = New System.Windows.Forms.CheckBox()
        Me.Pool1CheckBox = New System.Windows.Forms.CheckBox()
        Me.Pool1NameLabel2 = New System.Windows.Forms.Label()
        Me.Pool2CheckBox = New System.Windows.Forms.CheckBox()
        Me.Pool2NameLabel2 = New System.Windows.Forms.Label()
        Me.Pool3CheckBox = New System.Windows.Forms.CheckBox()
        Me.Pool3NameLabel2 = New System.Windows.Forms.Label()
        Me.Pool4CheckBox = New System.Windows.Forms.CheckBox()
        Me.Pool4NameLabel2 = New System.Windows.Forms.Label()
        Me.Pool5CheckBox = New System.Windows.Forms.CheckBox()
        Me.Pool5NameLabel2 = New System.Windows.Forms.Label()
        Me.Pool6CheckBox = New System.Windows.Forms.CheckBox()
        Me.Pool6NameLabel1 = New System.Windows.Forms.Label()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TotBirdsEnteredTxt = New System.Windows.Forms.TextBox()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.BirdsInRaceCaptionLabel = New System.Windows.Forms.Label()
        Me.BirdsInRaceTxt = New System.Windows.Forms.TextBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.RaceNoNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.AddFomLiveButton = New System.Windows.Forms.Button()
        Me.GroupBox25 = New System.Windows.Forms.GroupBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.BandNoTextBox2 = New System.Windows.Forms.TextBox()
        Me.BirdNameTextBox1 = New System.Windows.Forms.TextBox()
        Me.SexTextBox2 = New System.Windows.Forms.TextBox()
        Me.BirdColourTextBox1 = New System.Windows.Forms.TextBox()
        Me.GroupBox26 = New System.Windows.Forms.GroupBox()
        Me.RacesFlownDataGridView = New System.Windows.Forms.DataGridView()
        Me.FlownRaceCaptionLabel = New System.Windows.Forms.Label()
        Me.RaceNameTextBox = New System.Windows.Forms.TextBox()
        Me.FlownDateCaptionLabel = New System.Windows.Forms.Label()
        Me.RaceDateTextBox = New System.Windows.Forms.TextBox()
        Me.FlownDistanceCaptionLabel = New System.Windows.Forms.Label()
        Me.RaceDistanceTextBox = New System.Windows.Forms.TextBox()
        Me.FlownVelocityCaptionLabel = New System.Windows.Forms.Label()
        Me.VelocityTextBox = New System.Windows.Forms.TextBox()
        Me.FlownLoftPosCaptionLabel = New System.Windows.Forms.Label()
        Me.LoftPosTextBox = New System.Windows.Forms.TextBox()
        Me.FlownClubPosCaptionLabel = New System.Windows.Forms.Label()
        Me.ClubPosTextBox = New System.Windows.Forms.TextBox()
        Me.FlownFedPosCaptionLabel = New System.Windows.Forms.Label()
        Me.FedPosTextBox = New System.Windows.Forms.TextBox()
        Me.FlownUnionPosCaptionLabel = New System.Windows.Forms.Label()
        Me.UnionPosTextBox = New System.Windows.Forms.TextBox()
        Me.FlownWeatherCaptionLabel = New System.Windows.Forms.Label()
        Me.WeatherTextBox1 = New System.Windows.Forms.TextBox()
        Me.FlownTemperatureCaptionLabel = New System.Windows.Forms.Label()
        Me.TemperatureTextBox = New System.Windows.Forms.TextBox()
        Me.HistoryRaceCaptionLabel = New System.Windows.Forms.Label()
        Me.RaceNameComboBox = New System.Windows.Forms.ComboBox()
        Me.GetRaceHistoryBtn = New System.Windows.Forms.Button()
        Me.RaceHistoryDataGridView = New System.Windows.Forms.DataGridView()
        Me.HistoryDateCaptionLabel = New System.Windows.Forms.Label()
        Me.RaceDateTextBox1 = New System.Windows.Forms.TextBox()
        Me.HistoryDistanceCaptionLabel = New System.Windows.Forms.Label()
        Me.DistanceTextBox = New System.Windows.Forms.TextBox()
        Me.HistoryTemperatureCaptionLabel = New System.Windows.Forms.Label()
        Me.TemperatureTextBox1 = New System.Windows.Forms.TextBox()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.UserClockComboBox = New System.Windows.Forms.ComboBox()
        Me.UpdateM1HistoryBtn = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.GroupBox29 = New System.Windows.Forms.GroupBox()
        Me.M1RacesFlownDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EventNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HiddenEventNoTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox30 = New System.Windows.Forms.GroupBox()
        Me.M1RaceInfoDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.PrintM1HistoryRprtBtn = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.GroupBox31 = New System.Windows.Forms.GroupBox()
        Me.PairsDataGridView = New System.Windows.Forms.DataGridView()
        Me.PairCockCaptionLabel = New System.Windows.Forms.Label()
        Me.CockRingNoTextBox = New System.Windows.Forms.TextBox()
        Me.PairHenCaptionLabel = New System.Windows.Forms.Label()
        Me.HenRingNoTextBox = New System.Windows.Forms.TextBox()
        Me.PairedDateCaptionLabel = New System.Windows.Forms.Label()
        Me.PairedDateTextBox = New System.Windows.Forms.TextBox()
        Me.PairRatingCaptionLabel = New System.Windows.Forms.Label()
        Me.FancierPairRatingTextBox = New System.Windows.Forms.TextBox()
        Me.PairNotesCaptionLabel = New System.Windows.Forms.Label()
        Me.PairNotesTextBox = New System.Windows.Forms.TextBox()
        Me.HiddenPairIdTextBox = New System.Windows.Forms.TextBox()
        Me.HiddenPairNameTextBox = New System.Windows.Forms.TextBox()
        Me.AddPairBtn = New System.Windows.Forms.Button()
        Me.ChangePairNameBtn = New System.Windows.Forms.Button()
        Me.DeletePairBtn = New System.Windows.Forms.Button()
        Me.GroupBox32 = New System.Windows.Forms.GroupBox()
        Me.GroupBox33 = New System.Windows.Forms.GroupBox()
        Me.StockCockComboBox = New System.Windows.Forms.ComboBox()
        Me.SelectStocCockBtn = New System.Windows.Forms.Button()
        Me.SSBandNoTextBox = New System.Windows.Forms.TextBox()
        Me.SDBandNoTextBox = New System.Windows.Forms.TextBox()
        Me.SSSBandNoTextBox = New System.Windows.Forms.TextBox()
        Me.SSDBandNoTextBox = New System.Windows.Forms.TextBox()
        Me.SDSBandNoTextBox = New System.Windows.Forms.TextBox()
        Me.SDDBandNoTextBox = New System.Windows.Forms.TextBox()
        Me.StockHenComboBox = New System.Windows.Forms.ComboBox()
        Me.SelectStockHenBtn = New System.Windows.Forms.Button()
        Me.DSBandNoTextBox = New System.Windows.Forms.TextBox()
        Me.DDBandNoTextBox = New System.Windows.Forms.TextBox()
        Me.DSSBandNoTextBox = New System.Windows.Forms.TextBox()
        Me.DSDBandNoTextBox = New System.Windows.Forms.TextBox()
        Me.DDSBandNoTextBox = New System.Windows.Forms.TextBox()
        Me.DDDBandNoTextBox = New System.Windows.Forms.TextBox()
        Dim ChartArea3 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea4 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea5 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series5 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.Chart3 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart4 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart5 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.BandNoTextBox = New System.Windows.Forms.TextBox()
        Me.ChangeBandNoBtn = New System.Windows.Forms.Button()
        Me.BirdNameTextBox = New System.Windows.Forms.TextBox()
        Me.SexTextBox = New System.Windows.Forms.TextBox()
        Me.HatchDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.BirdColourComboBox = New System.Windows.Forms.ComboBox()
        Me.EyeColourComboBox = New System.Windows.Forms.ComboBox()
        Me.StrainComboBox = New System.Windows.Forms.ComboBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.StockBirdRadioButton = New System.Windows.Forms.RadioButton()
        Me.RaceBirdRadioButton = New System.Windows.Forms.RadioButton()
        Me.NotInLoftRadioButton = New System.Windows.Forms.RadioButton()
        Me.NotInLoftReasonTextBox = New System.Windows.Forms.TextBox()
        Me.TeamComboBox = New System.Windows.Forms.ComboBox()
        Me.FancierRaceRatingTextBox = New System.Windows.Forms.TextBox()
        Me.FancierStockRatingTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.CocksComboBox = New System.Windows.Forms.ComboBox()
        Me.SearchSireBtn = New System.Windows.Forms.Button()
        Me.HensComboBox = New System.Windows.Forms.ComboBox()
        Me.SearchDamBtn = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.PedNotesTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.GenNotesTextBox = New System.Windows.Forms.TextBox()
        Me.SpecialNoteTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DeletePhoto1Btn = New System.Windows.Forms.Button()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.DeletePhoto2Btn = New System.Windows.Forms.Button()
        Me.PreviousBtn = New System.Windows.Forms.Button()
        Me.NextBtn = New System.Windows.Forms.Button()
        Me.AddBirdBtn = New System.Windows.Forms.Button()
        Me.DeleteBirdBtn = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.BandNoCaptionLabel = New System.Windows.Forms.Label()
        Me.NameCaptionLabel = New System.Windows.Forms.Label()
        Me.SexCaptionLabel = New System.Windows.Forms.Label()
        Me.HatchedCaptionLabel = New System.Windows.Forms.Label()
        Me.ColourCaptionLabel = New System.Windows.Forms.Label()
        Me.EyeColourCaptionLabel = New System.Windows.Forms.Label()
        Me.StrainCaptionLabel = New System.Windows.Forms.Label()
        Me.ReasonCaptionLabel = New System.Windows.Forms.Label()
        Me.TeamCaptionLabel = New System.Windows.Forms.Label()
        Me.RaceRatingCaptionLabel = New System.Windows.Forms.Label()
        Me.StockRatingCaptionLabel = New System.Windows.Forms.Label()
        Me.SireCaptionLabel = New System.Windows.Forms.Label()
        Me.DamCaptionLabel = New System.Windows.Forms.Label()
        Me.SpecialNoteCaptionLabel = New System.Windows.Forms.Label()
        Me.DataSet1 = New FensaVex.DataSet1()
        Me.BirdsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BirdColourBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.EyeColourBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BirdStrainBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.RaceTeamBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.RaceTeamBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FancierInfoBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.RacesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RacesRacesFlownBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RacesFlownBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RacesFlownBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.RacesFlownTempBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RacesFlownTempBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BirdsRacersRatingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RacersRatingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StockBirdRatingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PairsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PairsPairRatingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PairRatingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StockCockRatingsTempBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StockHenRatingsTempBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.M1RacesFlownBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.M1RacesFlownM1RaceInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.M1RaceInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BradedexLiveDataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BradedexBasketingDataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SSSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SSDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SDSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SDDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DDSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DDDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SSSSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SSSDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SSDSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SSDDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SDSSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SDSDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SDDSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SDDDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSSSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSSDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSDSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSDDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DDSSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DDSDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DDDSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DDDDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BirdsTableAdapter = New FensaVex.DataSet1TableAdapters.BirdsTableAdapter()
        Me.BirdColourTableAdapter = New FensaVex.DataSet1TableAdapters.BirdColourTableAdapter()
        Me.EyeColourTableAdapter = New FensaVex.DataSet1TableAdapters.EyeColourTableAdapter()
        Me.BirdStrainTableAdapter = New FensaVex.DataSet1TableAdapters.BirdStrainTableAdapter()
        Me.RaceTeamTableAdapter = New FensaVex.DataSet1TableAdapters.RaceTeamTableAdapter()
        Me.FancierInfoTableAdapter1 = New FensaVex.DataSet1TableAdapters.FancierInfoTableAdapter()
        Me.RacesTableAdapter = New FensaVex.DataSet1TableAdapters.RacesTableAdapter()
        Me.RacesFlownTableAdapter = New FensaVex.DataSet1TableAdapters.RacesFlownTableAdapter()
        Me.RacersRatingsTableAdapter = New FensaVex.DataSet1TableAdapters.RacersRatingsTableAdapter()
        Me.StockBirdRatingsTableAdapter = New FensaVex.DataSet1TableAdapters.StockBirdRatingsTableAdapter()
        Me.PairsTableAdapter = New FensaVex.DataSet1TableAdapters.PairsTableAdapter()
        Me.PairRatingsTableAdapter = New FensaVex.DataSet1TableAdapters.PairRatingsTableAdapter()
        Me.M1RacesFlownTableAdapter = New FensaVex.DataSet1TableAdapters.M1RacesFlownTableAdapter()
        Me.M1RaceInfoTableAdapter = New FensaVex.DataSet1TableAdapters.M1RaceInfoTableAdapter()
        Me.TableAdapterManager = New FensaVex.DataSet1TableAdapters.TableAdapterManager()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.MenuStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox37.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox38.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox36.SuspendLayout()
        CType(Me.BirdColourDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EyeColourDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BirdStrainDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RaceTeamDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        CType(Me.RacesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.GroupBox34.SuspendLayout()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.RacesDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BirdsDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        CType(Me.RaceNoNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox25.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        CType(Me.RacesFlownDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RaceHistoryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        CType(Me.M1RacesFlownDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox30.SuspendLayout()
        CType(Me.M1RaceInfoDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        CType(Me.PairsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox32.SuspendLayout()
        Me.GroupBox33.SuspendLayout()
        CType(Me.Chart3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BirdsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BirdColourBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EyeColourBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BirdStrainBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RaceTeamBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RaceTeamBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FancierInfoBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RacesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RacesRacesFlownBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RacesFlownBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RacesFlownBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RacesFlownTempBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RacesFlownTempBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BirdsRacersRatingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RacersRatingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StockBirdRatingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PairsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PairsPairRatingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PairRatingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StockCockRatingsTempBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StockHenRatingsTempBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M1RacesFlownBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M1RacesFlownM1RaceInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M1RaceInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BradedexLiveDataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BradedexBasketingDataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SSSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SSDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SDSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SDDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DDSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DDDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SSSSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SSSDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SSDSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SSDDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SDSSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SDSDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SDDSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SDDDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSSSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSSDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSDSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSDDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DDSSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DDSDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DDDSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DDDDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BirdsBindingSource1
        '
        Me.BirdsBindingSource1.DataMember = "Birds"
        Me.BirdsBindingSource1.DataSource = Me.DataSet1
        '
        'BirdColourBindingSource1
        '
        Me.BirdColourBindingSource1.DataMember = "BirdColour"
        Me.BirdColourBindingSource1.DataSource = Me.DataSet1
        '
        'EyeColourBindingSource1
        '
        Me.EyeColourBindingSource1.DataMember = "EyeColour"
        Me.EyeColourBindingSource1.DataSource = Me.DataSet1
        '
        'BirdStrainBindingSource1
        '
        Me.BirdStrainBindingSource1.DataMember = "BirdStrain"
        Me.BirdStrainBindingSource1.DataSource = Me.DataSet1
        '
        'RaceTeamBindingSource1
        '
        Me.RaceTeamBindingSource1.DataMember = "RaceTeam"
        Me.RaceTeamBindingSource1.DataSource = Me.DataSet1
        '
        'RaceTeamBindingSource
        '
        Me.RaceTeamBindingSource.DataMember = "RaceTeam"
        Me.RaceTeamBindingSource.DataSource = Me.DataSet1
        '
        'FancierInfoBindingSource1
        '
        Me.FancierInfoBindingSource1.DataMember = "FancierInfo"
        Me.FancierInfoBindingSource1.DataSource = Me.DataSet1
        '
        'RacesBindingSource
        '
        Me.RacesBindingSource.DataMember = "Races"
        Me.RacesBindingSource.DataSource = Me.DataSet1
        '
        'RacesRacesFlownBindingSource
        '
        Me.RacesRacesFlownBindingSource.DataSource = Me.RacesBindingSource
        Me.RacesRacesFlownBindingSource.DataMember = "Races_RacesFlown"
        '
        'RacesFlownBindingSource
        '
        Me.RacesFlownBindingSource.DataSource = Me.BirdsBindingSource1
        Me.RacesFlownBindingSource.DataMember = "FK_Birds_RacesFlown"
        '
        'RacesFlownBindingSource1
        '
        Me.RacesFlownBindingSource1.DataMember = "RacesFlown"
        Me.RacesFlownBindingSource1.DataSource = Me.DataSet1
        '
        'RacesFlownTempBindingSource
        '
        Me.RacesFlownTempBindingSource.DataMember = "RacesFlownTemp"
        Me.RacesFlownTempBindingSource.DataSource = Me.DataSet1
        '
        'RacesFlownTempBindingSource1
        '
        Me.RacesFlownTempBindingSource1.DataMember = "RacesFlownTemp"
        Me.RacesFlownTempBindingSource1.DataSource = Me.DataSet1
        '
        'BirdsRacersRatingsBindingSource
        '
        Me.BirdsRacersRatingsBindingSource.DataSource = Me.BirdsBindingSource1
        Me.BirdsRacersRatingsBindingSource.DataMember = "Birds_RacersRatings"
        '
        'RacersRatingsBindingSource
        '
        Me.RacersRatingsBindingSource.DataMember = "RacersRatings"
        Me.RacersRatingsBindingSource.DataSource = Me.DataSet1
        '
        'StockBirdRatingsBindingSource
        '
        Me.StockBirdRatingsBindingSource.DataMember = "StockBirdRatings"
        Me.StockBirdRatingsBindingSource.DataSource = Me.DataSet1
        '
        'PairsBindingSource
        '
        Me.PairsBindingSource.DataMember = "Pairs"
        Me.PairsBindingSource.DataSource = Me.DataSet1
        '
        'PairsPairRatingsBindingSource
        '
        Me.PairsPairRatingsBindingSource.DataSource = Me.PairsBindingSource
        Me.PairsPairRatingsBindingSource.DataMember = "Pairs_PairRatings"
        '
        'PairRatingsBindingSource
        '
        Me.PairRatingsBindingSource.DataMember = "PairRatings"
        Me.PairRatingsBindingSource.DataSource = Me.DataSet1
        '
        'StockCockRatingsTempBindingSource
        '
        Me.StockCockRatingsTempBindingSource.DataMember = "StockCockRatingsTemp"
        Me.StockCockRatingsTempBindingSource.DataSource = Me.DataSet1
        '
        'StockHenRatingsTempBindingSource
        '
        Me.StockHenRatingsTempBindingSource.DataMember = "StockHenRatingsTemp"
        Me.StockHenRatingsTempBindingSource.DataSource = Me.DataSet1
        '
        'M1RacesFlownBindingSource
        '
        Me.M1RacesFlownBindingSource.DataMember = "M1RacesFlown"
        Me.M1RacesFlownBindingSource.DataSource = Me.DataSet1
        '
        'M1RacesFlownM1RaceInfoBindingSource
        '
        Me.M1RacesFlownM1RaceInfoBindingSource.DataSource = Me.M1RacesFlownBindingSource
        Me.M1RacesFlownM1RaceInfoBindingSource.DataMember = "M1RacesFlown_M1RaceInfo"
        '
        'M1RaceInfoBindingSource
        '
        Me.M1RaceInfoBindingSource.DataMember = "M1RaceInfo"
        Me.M1RaceInfoBindingSource.DataSource = Me.DataSet1
        '
        'BradedexLiveDataBindingSource
        '
        Me.BradedexLiveDataBindingSource.DataMember = "BradedexLiveData"
        Me.BradedexLiveDataBindingSource.DataSource = Me.DataSet1
        '
        'BradedexBasketingDataBindingSource
        '
        Me.BradedexBasketingDataBindingSource.DataMember = "BradedexBasketingData"
        Me.BradedexBasketingDataBindingSource.DataSource = Me.DataSet1
        '
        'SBindingSource
        '
        Me.SBindingSource.DataMember = "S"
        Me.SBindingSource.DataSource = Me.DataSet1
        '
        'DBindingSource
        '
        Me.DBindingSource.DataMember = "D"
        Me.DBindingSource.DataSource = Me.DataSet1
        '
        'SSBindingSource
        '
        Me.SSBindingSource.DataMember = "SS"
        Me.SSBindingSource.DataSource = Me.DataSet1
        '
        'SDBindingSource
        '
        Me.SDBindingSource.DataMember = "SD"
        Me.SDBindingSource.DataSource = Me.DataSet1
        '
        'DSBindingSource
        '
        Me.DSBindingSource.DataMember = "DS"
        Me.DSBindingSource.DataSource = Me.DataSet1
        '
        'DDBindingSource
        '
        Me.DDBindingSource.DataMember = "DD"
        Me.DDBindingSource.DataSource = Me.DataSet1
        '
        'SSSBindingSource
        '
        Me.SSSBindingSource.DataMember = "SSS"
        Me.SSSBindingSource.DataSource = Me.DataSet1
        '
        'SSDBindingSource
        '
        Me.SSDBindingSource.DataMember = "SSD"
        Me.SSDBindingSource.DataSource = Me.DataSet1
        '
        'SDSBindingSource
        '
        Me.SDSBindingSource.DataMember = "SDS"
        Me.SDSBindingSource.DataSource = Me.DataSet1
        '
        'SDDBindingSource
        '
        Me.SDDBindingSource.DataMember = "SDD"
        Me.SDDBindingSource.DataSource = Me.DataSet1
        '
        'DSSBindingSource
        '
        Me.DSSBindingSource.DataMember = "DSS"
        Me.DSSBindingSource.DataSource = Me.DataSet1
        '
        'DSDBindingSource
        '
        Me.DSDBindingSource.DataMember = "DSD"
        Me.DSDBindingSource.DataSource = Me.DataSet1
        '
        'DDSBindingSource
        '
        Me.DDSBindingSource.DataMember = "DDS"
        Me.DDSBindingSource.DataSource = Me.DataSet1
        '
        'DDDBindingSource
        '
        Me.DDDBindingSource.DataMember = "DDD"
        Me.DDDBindingSource.DataSource = Me.DataSet1
        '
        'SSSSBindingSource
        '
        Me.SSSSBindingSource.DataMember = "SSSS"
        Me.SSSSBindingSource.DataSource = Me.DataSet1
        '
        'SSSDBindingSource
        '
        Me.SSSDBindingSource.DataMember = "SSSD"
        Me.SSSDBindingSource.DataSource = Me.DataSet1
        '
        'SSDSBindingSource
        '
        Me.SSDSBindingSource.DataMember = "SSDS"
        Me.SSDSBindingSource.DataSource = Me.DataSet1
        '
        'SSDDBindingSource
        '
        Me.SSDDBindingSource.DataMember = "SSDD"
        Me.SSDDBindingSource.DataSource = Me.DataSet1
        '
        'SDSSBindingSource
        '
        Me.SDSSBindingSource.DataMember = "SDSS"
        Me.SDSSBindingSource.DataSource = Me.DataSet1
        '
        'SDSDBindingSource
        '
        Me.SDSDBindingSource.DataMember = "SDSD"
        Me.SDSDBindingSource.DataSource = Me.DataSet1
        '
        'SDDSBindingSource
        '
        Me.SDDSBindingSource.DataMember = "SDDS"
        Me.SDDSBindingSource.DataSource = Me.DataSet1
        '
        'SDDDBindingSource
        '
        Me.SDDDBindingSource.DataMember = "SDDD"
        Me.SDDDBindingSource.DataSource = Me.DataSet1
        '
        'DSSSBindingSource
        '
        Me.DSSSBindingSource.DataMember = "DSSS"
        Me.DSSSBindingSource.DataSource = Me.DataSet1
        '
        'DSSDBindingSource
        '
        Me.DSSDBindingSource.DataMember = "DSSD"
        Me.DSSDBindingSource.DataSource = Me.DataSet1
        '
        'DSDSBindingSource
        '
        Me.DSDSBindingSource.DataMember = "DSDS"
        Me.DSDSBindingSource.DataSource = Me.DataSet1
        '
        'DSDDBindingSource
        '
        Me.DSDDBindingSource.DataMember = "DSDD"
        Me.DSDDBindingSource.DataSource = Me.DataSet1
        '
        'DDSSBindingSource
        '
        Me.DDSSBindingSource.DataMember = "DDSS"
        Me.DDSSBindingSource.DataSource = Me.DataSet1
        '
        'DDSDBindingSource
        '
        Me.DDSDBindingSource.DataMember = "DDSD"
        Me.DDSDBindingSource.DataSource = Me.DataSet1
        '
        'DDDSBindingSource
        '
        Me.DDDSBindingSource.DataMember = "DDDS"
        Me.DDDSBindingSource.DataSource = Me.DataSet1
        '
        'DDDDBindingSource
        '
        Me.DDDDBindingSource.DataMember = "DDDD"
        Me.DDDDBindingSource.DataSource = Me.DataSet1
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem1, Me.ToolsToolStripMenuItem, Me.ReportsToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(984, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'FileToolStripMenuItem1
        '
        Me.FileToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BackupDatabaseToolStripMenuItem, Me.RestoreDatabaseToolStripMenuItem1, Me.CompactDatabaseToolStripMenuItem, Me.ImportDataFromEldaVexPreviousPlatformToolStripMenuItem})
        Me.FileToolStripMenuItem1.Name = "FileToolStripMenuItem1"
        Me.FileToolStripMenuItem1.Text = "&File"
        '
        'BackupDatabaseToolStripMenuItem
        '
        Me.BackupDatabaseToolStripMenuItem.Name = "BackupDatabaseToolStripMenuItem"
        Me.BackupDatabaseToolStripMenuItem.Text = "Backup Database"
        '
        'RestoreDatabaseToolStripMenuItem1
        '
        Me.RestoreDatabaseToolStripMenuItem1.Name = "RestoreDatabaseToolStripMenuItem1"
        Me.RestoreDatabaseToolStripMenuItem1.Text = "Restore Database"
        '
        'CompactDatabaseToolStripMenuItem
        '
        Me.CompactDatabaseToolStripMenuItem.Name = "CompactDatabaseToolStripMenuItem"
        Me.CompactDatabaseToolStripMenuItem.Text = "Compact Database"
        '
        'ImportDataFromEldaVexPreviousPlatformToolStripMenuItem
        '
        Me.ImportDataFromEldaVexPreviousPlatformToolStripMenuItem.Name = "ImportDataFromEldaVexPreviousPlatformToolStripMenuItem"
        Me.ImportDataFromEldaVexPreviousPlatformToolStripMenuItem.Text = "Import Data From EldaVex Previous Platform"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SettingsToolStripMenuItem1, Me.RecalculateAllRatingsToolStripMenuItem, Me.ActivationToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Text = "&Tools"
        '
        'SettingsToolStripMenuItem1
        '
        Me.SettingsToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BradedexRingLetterSettingsToolStripMenuItem1, Me.PedigreeNotesToolStripMenuItem1, Me.ChangeLetterCasingInPedigreeNotesToolStripMenuItem})
        Me.SettingsToolStripMenuItem1.Name = "SettingsToolStripMenuItem1"
        Me.SettingsToolStripMenuItem1.Text = "Settings"
        '
        'BradedexRingLetterSettingsToolStripMenuItem1
        '
        Me.BradedexRingLetterSettingsToolStripMenuItem1.Name = "BradedexRingLetterSettingsToolStripMenuItem1"
        Me.BradedexRingLetterSettingsToolStripMenuItem1.Text = "Bradedex Ring Letter Settings"
        '
        'PedigreeNotesToolStripMenuItem1
        '
        Me.PedigreeNotesToolStripMenuItem1.Name = "PedigreeNotesToolStripMenuItem1"
        Me.PedigreeNotesToolStripMenuItem1.Text = "Pedigree Notes"
        '
        'ChangeLetterCasingInPedigreeNotesToolStripMenuItem
        '
        Me.ChangeLetterCasingInPedigreeNotesToolStripMenuItem.Name = "ChangeLetterCasingInPedigreeNotesToolStripMenuItem"
        Me.ChangeLetterCasingInPedigreeNotesToolStripMenuItem.Text = "Change Letter Casing In Pedigree Notes"
        '
        'RecalculateAllRatingsToolStripMenuItem
        '
        Me.RecalculateAllRatingsToolStripMenuItem.Name = "RecalculateAllRatingsToolStripMenuItem"
        Me.RecalculateAllRatingsToolStripMenuItem.Text = "Recalculate All Ratings"
        '
        'ActivationToolStripMenuItem
        '
        Me.ActivationToolStripMenuItem.Name = "ActivationToolStripMenuItem"
        Me.ActivationToolStripMenuItem.Text = "Activation"
        '
        'ReportsToolStripMenuItem
        '
        Me.ReportsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RatingsToolStripMenuItem, Me.UserDefinedToolStripMenuItem, Me.SelectionOnPredictionToolStripMenuItem, Me.NestboxCardToolStripMenuItem, Me.CreateChipringFileToolStripMenuItem})
        Me.ReportsToolStripMenuItem.Name = "ReportsToolStripMenuItem"
        Me.ReportsToolStripMenuItem.Text = "&Reports"
        '
        'RatingsToolStripMenuItem
        '
        Me.RatingsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RaceBirdsToolStripMenuItem, Me.StockCocksToolStripMenuItem, Me.StockHensToolStripMenuItem, Me.PairsToolStripMenuItem})
        Me.RatingsToolStripMenuItem.Name = "RatingsToolStripMenuItem"
        Me.RatingsToolStripMenuItem.Text = "Ratings"
        '
        'RaceBirdsToolStripMenuItem
        '
        Me.RaceBirdsToolStripMenuItem.Name = "RaceBirdsToolStripMenuItem"
        Me.RaceBirdsToolStripMenuItem.Text = "Race Birds"
        '
        'StockCocksToolStripMenuItem
        '
        Me.StockCocksToolStripMenuItem.Name = "StockCocksToolStripMenuItem"
        Me.StockCocksToolStripMenuItem.Text = "Stock Cocks"
        '
        'StockHensToolStripMenuItem
        '
        Me.StockHensToolStripMenuItem.Name = "StockHensToolStripMenuItem"
        Me.StockHensToolStripMenuItem.Text = "Stock Hens"
        '
        'PairsToolStripMenuItem
        '
        Me.PairsToolStripMenuItem.Name = "PairsToolStripMenuItem"
        Me.PairsToolStripMenuItem.Text = "Pairs"
        '
        'UserDefinedToolStripMenuItem
        '
        Me.UserDefinedToolStripMenuItem.Name = "UserDefinedToolStripMenuItem"
        Me.UserDefinedToolStripMenuItem.Text = "User Defined"
        '
        'SelectionOnPredictionToolStripMenuItem
        '
        Me.SelectionOnPredictionToolStripMenuItem.Name = "SelectionOnPredictionToolStripMenuItem"
        Me.SelectionOnPredictionToolStripMenuItem.Text = "Selection On Prediction"
        '
        'NestboxCardToolStripMenuItem
        '
        Me.NestboxCardToolStripMenuItem.Name = "NestboxCardToolStripMenuItem"
        Me.NestboxCardToolStripMenuItem.Text = "Nestbox Card"
        '
        'CreateChipringFileToolStripMenuItem
        '
        Me.CreateChipringFileToolStripMenuItem.Name = "CreateChipringFileToolStripMenuItem"
        Me.CreateChipringFileToolStripMenuItem.Text = "Create Chipring File"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 24)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(984, 638)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox37)
        Me.TabPage1.Controls.Add(Me.EmailPedBtn)
        Me.TabPage1.Controls.Add(Me.PrintPedBtn)
        Me.TabPage1.Controls.Add(Me.Button7)
        Me.TabPage1.Controls.Add(Me.Button5)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.DeleteBirdBtn)
        Me.TabPage1.Controls.Add(Me.AddBirdBtn)
        Me.TabPage1.Controls.Add(Me.NextBtn)
        Me.TabPage1.Controls.Add(Me.PreviousBtn)
        Me.TabPage1.Controls.Add(Me.GroupBox7)
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.GroupBox8)
        Me.TabPage1.Controls.Add(Me.GroupBox5)
        Me.TabPage1.Controls.Add(Me.GroupBox6)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(976, 612)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Birds"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox37
        '
        Me.GroupBox37.Controls.Add(Me.Button24)
        Me.GroupBox37.Controls.Add(Me.Button23)
        Me.GroupBox37.Controls.Add(Me.TextBox8)
        Me.GroupBox37.Controls.Add(Me.Label30)
        Me.GroupBox37.Controls.Add(Me.TextBox7)
        Me.GroupBox37.Controls.Add(Me.Label29)
        Me.GroupBox37.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox37.Controls.Add(Me.Label28)
        Me.GroupBox37.Controls.Add(Me.RaceDistanceTextBox1)
        Me.GroupBox37.Controls.Add(Me.Label27)
        Me.GroupBox37.Location = New System.Drawing.Point(654, 448)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(300, 112)
        Me.GroupBox37.TabIndex = 17
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "Vinyl Labels"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(8, 21)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(49, 13)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "Distance"
        '
        'RaceDistanceTextBox1
        '
        Me.RaceDistanceTextBox1.Location = New System.Drawing.Point(64, 18)
        Me.RaceDistanceTextBox1.Name = "RaceDistanceTextBox1"
        Me.RaceDistanceTextBox1.Size = New System.Drawing.Size(70, 20)
        Me.RaceDistanceTextBox1.TabIndex = 1
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(144, 21)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(30, 13)
        Me.Label28.TabIndex = 2
        Me.Label28.Text = "Date"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(190, 18)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(100, 20)
        Me.DateTimePicker1.TabIndex = 3
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(8, 49)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(44, 13)
        Me.Label29.TabIndex = 4
        Me.Label29.Text = "Position"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(64, 46)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(70, 20)
        Me.TextBox7.TabIndex = 5
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(144, 49)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(28, 13)
        Me.Label30.TabIndex = 6
        Me.Label30.Text = "Text"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(190, 46)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(100, 20)
        Me.TextBox8.TabIndex = 7
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(8, 78)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(100, 25)
        Me.Button23.TabIndex = 8
        Me.Button23.Text = "Print Label"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(114, 78)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(100, 25)
        Me.Button24.TabIndex = 9
        Me.Button24.Text = "Siblings"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(8, 570)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(100, 25)
        Me.Button5.TabIndex = 13
        Me.Button5.Text = "Pedigree"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(114, 570)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(100, 25)
        Me.Button7.TabIndex = 14
        Me.Button7.Text = "Offspring"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'PrintPedBtn
        '
        Me.PrintPedBtn.Location = New System.Drawing.Point(220, 570)
        Me.PrintPedBtn.Name = "PrintPedBtn"
        Me.PrintPedBtn.Size = New System.Drawing.Size(100, 25)
        Me.PrintPedBtn.TabIndex = 15
        Me.PrintPedBtn.Text = "Print Pedigree"
        Me.PrintPedBtn.UseVisualStyleBackColor = True
        '
        'EmailPedBtn
        '
        Me.EmailPedBtn.Location = New System.Drawing.Point(326, 570)
        Me.EmailPedBtn.Name = "EmailPedBtn"
        Me.EmailPedBtn.Size = New System.Drawing.Size(100, 25)
        Me.EmailPedBtn.TabIndex = 16
        Me.EmailPedBtn.Text = "Email Pedigree"
        Me.EmailPedBtn.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Button25)
        Me.TabPage2.Controls.Add(Me.SloganTextBox)
        Me.TabPage2.Controls.Add(Me.SloganCaptionLabel)
        Me.TabPage2.Controls.Add(Me.GroupBox36)
        Me.TabPage2.Controls.Add(Me.GroupBox15)
        Me.TabPage2.Controls.Add(Me.GroupBox10)
        Me.TabPage2.Controls.Add(Me.GroupBox9)
        Me.TabPage2.Controls.Add(Me.ImportBirdButton)
        Me.TabPage2.Controls.Add(Me.ExportBirdButton)
        Me.TabPage2.Controls.Add(Me.GroupBox38)
        Me.TabPage2.Controls.Add(Me.GroupBox14)
        Me.TabPage2.Controls.Add(Me.GroupBox13)
        Me.TabPage2.Controls.Add(Me.GroupBox12)
        Me.TabPage2.Controls.Add(Me.GroupBox11)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(976, 612)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Settings"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.DelColourBtn)
        Me.GroupBox11.Controls.Add(Me.AddColourBtn)
        Me.GroupBox11.Controls.Add(Me.NewBirdColourTxt)
        Me.GroupBox11.Controls.Add(Me.BirdColourDataGridView)
        Me.GroupBox11.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(236, 200)
        Me.GroupBox11.TabIndex = 0
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Bird Colours"
        '
        'BirdColourDataGridView
        '
        Me.BirdColourDataGridView.AllowUserToAddRows = False
        Me.BirdColourDataGridView.AllowUserToDeleteRows = False
        Me.BirdColourDataGridView.AutoGenerateColumns = False
        Me.BirdColourDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BirdColourDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BirdColourDataGridViewTextBoxColumn})
        Me.BirdColourDataGridView.DataSource = Me.BirdColourBindingSource1
        Me.BirdColourDataGridView.Location = New System.Drawing.Point(6, 19)
        Me.BirdColourDataGridView.MultiSelect = False
        Me.BirdColourDataGridView.Name = "BirdColourDataGridView"
        Me.BirdColourDataGridView.ReadOnly = True
        Me.BirdColourDataGridView.RowHeadersVisible = False
        Me.BirdColourDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.BirdColourDataGridView.Size = New System.Drawing.Size(130, 172)
        Me.BirdColourDataGridView.TabIndex = 0
        '
        'BirdColourDataGridViewTextBoxColumn
        '
        Me.BirdColourDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.BirdColourDataGridViewTextBoxColumn.DataPropertyName = "BirdColour"
        Me.BirdColourDataGridViewTextBoxColumn.HeaderText = "Colour"
        Me.BirdColourDataGridViewTextBoxColumn.Name = "BirdColourDataGridViewTextBoxColumn"
        Me.BirdColourDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NewBirdColourTxt
        '
        Me.NewBirdColourTxt.Location = New System.Drawing.Point(142, 19)
        Me.NewBirdColourTxt.MaxLength = 5
        Me.NewBirdColourTxt.Name = "NewBirdColourTxt"
        Me.NewBirdColourTxt.Size = New System.Drawing.Size(88, 20)
        Me.NewBirdColourTxt.TabIndex = 1
        '
        'AddColourBtn
        '
        Me.AddColourBtn.Location = New System.Drawing.Point(142, 45)
        Me.AddColourBtn.Name = "AddColourBtn"
        Me.AddColourBtn.Size = New System.Drawing.Size(88, 23)
        Me.AddColourBtn.TabIndex = 2
        Me.AddColourBtn.Text = "Add"
        Me.AddColourBtn.UseVisualStyleBackColor = True
        '
        'DelColourBtn
        '
        Me.DelColourBtn.Location = New System.Drawing.Point(142, 74)
        Me.DelColourBtn.Name = "DelColourBtn"
        Me.DelColourBtn.Size = New System.Drawing.Size(88, 23)
        Me.DelColourBtn.TabIndex = 3
        Me.DelColourBtn.Text = "Delete"
        Me.DelColourBtn.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.DelEyeColourBtn)
        Me.GroupBox12.Controls.Add(Me.AddEyeColourBtn)
        Me.GroupBox12.Controls.Add(Me.NewEyeColourTxt)
        Me.GroupBox12.Controls.Add(Me.EyeColourDataGridView)
        Me.GroupBox12.Location = New System.Drawing.Point(250, 8)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(236, 200)
        Me.GroupBox12.TabIndex = 1
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Eye Colours"
        '
        'EyeColourDataGridView
        '
        Me.EyeColourDataGridView.AllowUserToAddRows = False
        Me.EyeColourDataGridView.AllowUserToDeleteRows = False
        Me.EyeColourDataGridView.AutoGenerateColumns = False
        Me.EyeColourDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.EyeColourDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.EyeColourDataGridViewTextBoxColumn})
        Me.EyeColourDataGridView.DataSource = Me.EyeColourBindingSource1
        Me.EyeColourDataGridView.Location = New System.Drawing.Point(6, 19)
        Me.EyeColourDataGridView.MultiSelect = False
        Me.EyeColourDataGridView.Name = "EyeColourDataGridView"
        Me.EyeColourDataGridView.ReadOnly = True
        Me.EyeColourDataGridView.RowHeadersVisible = False
        Me.EyeColourDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.EyeColourDataGridView.Size = New System.Drawing.Size(130, 172)
        Me.EyeColourDataGridView.TabIndex = 0
        '
        'EyeColourDataGridViewTextBoxColumn
        '
        Me.EyeColourDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.EyeColourDataGridViewTextBoxColumn.DataPropertyName = "EyeColour"
        Me.EyeColourDataGridViewTextBoxColumn.HeaderText = "Eye Colour"
        Me.EyeColourDataGridViewTextBoxColumn.Name = "EyeColourDataGridViewTextBoxColumn"
        Me.EyeColourDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NewEyeColourTxt
        '
        Me.NewEyeColourTxt.Location = New System.Drawing.Point(142, 19)
        Me.NewEyeColourTxt.MaxLength = 10
        Me.NewEyeColourTxt.Name = "NewEyeColourTxt"
        Me.NewEyeColourTxt.Size = New System.Drawing.Size(88, 20)
        Me.NewEyeColourTxt.TabIndex = 1
        '
        'AddEyeColourBtn
        '
        Me.AddEyeColourBtn.Location = New System.Drawing.Point(142, 45)
        Me.AddEyeColourBtn.Name = "AddEyeColourBtn"
        Me.AddEyeColourBtn.Size = New System.Drawing.Size(88, 23)
        Me.AddEyeColourBtn.TabIndex = 2
        Me.AddEyeColourBtn.Text = "Add"
        Me.AddEyeColourBtn.UseVisualStyleBackColor = True
        '
        'DelEyeColourBtn
        '
        Me.DelEyeColourBtn.Location = New System.Drawing.Point(142, 74)
        Me.DelEyeColourBtn.Name = "DelEyeColourBtn"
        Me.DelEyeColourBtn.Size = New System.Drawing.Size(88, 23)
        Me.DelEyeColourBtn.TabIndex = 3
        Me.DelEyeColourBtn.Text = "Delete"
        Me.DelEyeColourBtn.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.DelStrainBtn)
        Me.GroupBox13.Controls.Add(Me.AddStrainBtn)
        Me.GroupBox13.Controls.Add(Me.NewStrainTxt)
        Me.GroupBox13.Controls.Add(Me.BirdStrainDataGridView)
        Me.GroupBox13.Location = New System.Drawing.Point(8, 214)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(236, 200)
        Me.GroupBox13.TabIndex = 2
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Strains"
        '
        'BirdStrainDataGridView
        '
        Me.BirdStrainDataGridView.AllowUserToAddRows = False
        Me.BirdStrainDataGridView.AllowUserToDeleteRows = False
        Me.BirdStrainDataGridView.AutoGenerateColumns = False
        Me.BirdStrainDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BirdStrainDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.StrainDataGridViewTextBoxColumn})
        Me.BirdStrainDataGridView.DataSource = Me.BirdStrainBindingSource1
        Me.BirdStrainDataGridView.Location = New System.Drawing.Point(6, 19)
        Me.BirdStrainDataGridView.MultiSelect = False
        Me.BirdStrainDataGridView.Name = "BirdStrainDataGridView"
        Me.BirdStrainDataGridView.ReadOnly = True
        Me.BirdStrainDataGridView.RowHeadersVisible = False
        Me.BirdStrainDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.BirdStrainDataGridView.Size = New System.Drawing.Size(130, 172)
        Me.BirdStrainDataGridView.TabIndex = 0
        '
        'StrainDataGridViewTextBoxColumn
        '
        Me.StrainDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.StrainDataGridViewTextBoxColumn.DataPropertyName = "Strain"
        Me.StrainDataGridViewTextBoxColumn.HeaderText = "Strain"
        Me.StrainDataGridViewTextBoxColumn.Name = "StrainDataGridViewTextBoxColumn"
        Me.StrainDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NewStrainTxt
        '
        Me.NewStrainTxt.Location = New System.Drawing.Point(142, 19)
        Me.NewStrainTxt.MaxLength = 40
        Me.NewStrainTxt.Name = "NewStrainTxt"
        Me.NewStrainTxt.Size = New System.Drawing.Size(88, 20)
        Me.NewStrainTxt.TabIndex = 1
        '
        'AddStrainBtn
        '
        Me.AddStrainBtn.Location = New System.Drawing.Point(142, 45)
        Me.AddStrainBtn.Name = "AddStrainBtn"
        Me.AddStrainBtn.Size = New System.Drawing.Size(88, 23)
        Me.AddStrainBtn.TabIndex = 2
        Me.AddStrainBtn.Text = "Add"
        Me.AddStrainBtn.UseVisualStyleBackColor = True
        '
        'DelStrainBtn
        '
        Me.DelStrainBtn.Location = New System.Drawing.Point(142, 74)
        Me.DelStrainBtn.Name = "DelStrainBtn"
        Me.DelStrainBtn.Size = New System.Drawing.Size(88, 23)
        Me.DelStrainBtn.TabIndex = 3
        Me.DelStrainBtn.Text = "Delete"
        Me.DelStrainBtn.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.DelTeamBtn)
        Me.GroupBox14.Controls.Add(Me.AddTeamBtn)
        Me.GroupBox14.Controls.Add(Me.NewTeamTxt)
        Me.GroupBox14.Controls.Add(Me.RaceTeamDataGridView)
        Me.GroupBox14.Location = New System.Drawing.Point(250, 214)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(236, 200)
        Me.GroupBox14.TabIndex = 3
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Race Teams"
        '
        'RaceTeamDataGridView
        '
        Me.RaceTeamDataGridView.AllowUserToAddRows = False
        Me.RaceTeamDataGridView.AllowUserToDeleteRows = False
        Me.RaceTeamDataGridView.AutoGenerateColumns = False
        Me.RaceTeamDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RaceTeamDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TeamNameDataGridViewTextBoxColumn})
        Me.RaceTeamDataGridView.DataSource = Me.RaceTeamBindingSource1
        Me.RaceTeamDataGridView.Location = New System.Drawing.Point(6, 19)
        Me.RaceTeamDataGridView.MultiSelect = False
        Me.RaceTeamDataGridView.Name = "RaceTeamDataGridView"
        Me.RaceTeamDataGridView.ReadOnly = True
        Me.RaceTeamDataGridView.RowHeadersVisible = False
        Me.RaceTeamDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.RaceTeamDataGridView.Size = New System.Drawing.Size(130, 172)
        Me.RaceTeamDataGridView.TabIndex = 0
        '
        'TeamNameDataGridViewTextBoxColumn
        '
        Me.TeamNameDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.TeamNameDataGridViewTextBoxColumn.DataPropertyName = "TeamName"
        Me.TeamNameDataGridViewTextBoxColumn.HeaderText = "Team"
        Me.TeamNameDataGridViewTextBoxColumn.Name = "TeamNameDataGridViewTextBoxColumn"
        Me.TeamNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NewTeamTxt
        '
        Me.NewTeamTxt.Location = New System.Drawing.Point(142, 19)
        Me.NewTeamTxt.MaxLength = 30
        Me.NewTeamTxt.Name = "NewTeamTxt"
        Me.NewTeamTxt.Size = New System.Drawing.Size(88, 20)
        Me.NewTeamTxt.TabIndex = 1
        '
        'AddTeamBtn
        '
        Me.AddTeamBtn.Location = New System.Drawing.Point(142, 45)
        Me.AddTeamBtn.Name = "AddTeamBtn"
        Me.AddTeamBtn.Size = New System.Drawing.Size(88, 23)
        Me.AddTeamBtn.TabIndex = 2
        Me.AddTeamBtn.Text = "Add"
        Me.AddTeamBtn.UseVisualStyleBackColor = True
        '
        'DelTeamBtn
        '
        Me.DelTeamBtn.Location = New System.Drawing.Point(142, 74)
        Me.DelTeamBtn.Name = "DelTeamBtn"
        Me.DelTeamBtn.Size = New System.Drawing.Size(88, 23)
        Me.DelTeamBtn.TabIndex = 3
        Me.DelTeamBtn.Text = "Delete"
        Me.DelTeamBtn.UseVisualStyleBackColor = True
        '
        'GroupBox38
        '
        Me.GroupBox38.Controls.Add(Me.UpdateFromLiveButton)
        Me.GroupBox38.Controls.Add(Me.LiveTokenTextBox)
        Me.GroupBox38.Controls.Add(Me.Label32)
        Me.GroupBox38.Controls.Add(Me.LiveIdTextBox)
        Me.GroupBox38.Controls.Add(Me.Label31)
        Me.GroupBox38.Location = New System.Drawing.Point(8, 420)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Size = New System.Drawing.Size(478, 76)
        Me.GroupBox38.TabIndex = 4
        Me.GroupBox38.TabStop = False
        Me.GroupBox38.Text = "Bradedex Live"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(6, 22)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(49, 13)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "User Id"
        '
        'LiveIdTextBox
        '
        Me.LiveIdTextBox.Location = New System.Drawing.Point(80, 19)
        Me.LiveIdTextBox.Name = "LiveIdTextBox"
        Me.LiveIdTextBox.Size = New System.Drawing.Size(150, 20)
        Me.LiveIdTextBox.TabIndex = 0
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(6, 48)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(70, 13)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "User Token"
        '
        'LiveTokenTextBox
        '
        Me.LiveTokenTextBox.Location = New System.Drawing.Point(80, 45)
        Me.LiveTokenTextBox.Name = "LiveTokenTextBox"
        Me.LiveTokenTextBox.Size = New System.Drawing.Size(300, 20)
        Me.LiveTokenTextBox.TabIndex = 1
        '
        'UpdateFromLiveButton
        '
        Me.UpdateFromLiveButton.Location = New System.Drawing.Point(386, 43)
        Me.UpdateFromLiveButton.Name = "UpdateFromLiveButton"
        Me.UpdateFromLiveButton.Size = New System.Drawing.Size(86, 23)
        Me.UpdateFromLiveButton.TabIndex = 2
        Me.UpdateFromLiveButton.Text = "Update"
        Me.UpdateFromLiveButton.UseVisualStyleBackColor = True
        '
        'ImportBirdButton
        '
        Me.ImportBirdButton.Location = New System.Drawing.Point(8, 504)
        Me.ImportBirdButton.Name = "ImportBirdButton"
        Me.ImportBirdButton.Size = New System.Drawing.Size(150, 23)
        Me.ImportBirdButton.TabIndex = 5
        Me.ImportBirdButton.Text = "Import Birds..."
        Me.ImportBirdButton.UseVisualStyleBackColor = True
        '
        'ExportBirdButton
        '
        Me.ExportBirdButton.Location = New System.Drawing.Point(164, 504)
        Me.ExportBirdButton.Name = "ExportBirdButton"
        Me.ExportBirdButton.Size = New System.Drawing.Size(150, 23)
        Me.ExportBirdButton.TabIndex = 6
        Me.ExportBirdButton.Text = "Export Birds..."
        Me.ExportBirdButton.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.ClubNameTextBox)
        Me.GroupBox9.Controls.Add(Me.ClubCaptionLabel)
        Me.GroupBox9.Controls.Add(Me.UnionNameTextBox)
        Me.GroupBox9.Controls.Add(Me.UnionCaptionLabel)
        Me.GroupBox9.Location = New System.Drawing.Point(494, 8)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(474, 74)
        Me.GroupBox9.TabIndex = 6
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Club"
        '
        'UnionCaptionLabel
        '
        Me.UnionCaptionLabel.AutoSize = True
        Me.UnionCaptionLabel.Location = New System.Drawing.Point(6, 22)
        Me.UnionCaptionLabel.Name = "UnionCaptionLabel"
        Me.UnionCaptionLabel.Size = New System.Drawing.Size(35, 13)
        Me.UnionCaptionLabel.TabIndex = 0
        Me.UnionCaptionLabel.Text = "Union"
        '
        'UnionNameTextBox
        '
        Me.UnionNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FancierInfoBindingSource1, "UnionName", True))
        Me.UnionNameTextBox.Location = New System.Drawing.Point(80, 19)
        Me.UnionNameTextBox.MaxLength = 40
        Me.UnionNameTextBox.Name = "UnionNameTextBox"
        Me.UnionNameTextBox.Size = New System.Drawing.Size(384, 20)
        Me.UnionNameTextBox.TabIndex = 0
        '
        'ClubCaptionLabel
        '
        Me.ClubCaptionLabel.AutoSize = True
        Me.ClubCaptionLabel.Location = New System.Drawing.Point(6, 48)
        Me.ClubCaptionLabel.Name = "ClubCaptionLabel"
        Me.ClubCaptionLabel.Size = New System.Drawing.Size(28, 13)
        Me.ClubCaptionLabel.TabIndex = 0
        Me.ClubCaptionLabel.Text = "Club"
        '
        'ClubNameTextBox
        '
        Me.ClubNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FancierInfoBindingSource1, "ClubName", True))
        Me.ClubNameTextBox.Location = New System.Drawing.Point(80, 45)
        Me.ClubNameTextBox.MaxLength = 40
        Me.ClubNameTextBox.Name = "ClubNameTextBox"
        Me.ClubNameTextBox.Size = New System.Drawing.Size(384, 20)
        Me.ClubNameTextBox.TabIndex = 1
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.TextBox1)
        Me.GroupBox10.Controls.Add(Me.Label1)
        Me.GroupBox10.Controls.Add(Me.EmailTextBox)
        Me.GroupBox10.Controls.Add(Me.EmailCaptionLabel)
        Me.GroupBox10.Controls.Add(Me.CellTextBox)
        Me.GroupBox10.Controls.Add(Me.CellCaptionLabel)
        Me.GroupBox10.Controls.Add(Me.TelTextBox)
        Me.GroupBox10.Controls.Add(Me.TelCaptionLabel)
        Me.GroupBox10.Controls.Add(Me.ZipCodeTextBox)
        Me.GroupBox10.Controls.Add(Me.ZipCodeCaptionLabel)
        Me.GroupBox10.Controls.Add(Me.TownTextBox)
        Me.GroupBox10.Controls.Add(Me.TownCaptionLabel)
        Me.GroupBox10.Controls.Add(Me.Adres2TextBox)
        Me.GroupBox10.Controls.Add(Me.Adres1TextBox)
        Me.GroupBox10.Controls.Add(Me.AddressCaptionLabel)
        Me.GroupBox10.Location = New System.Drawing.Point(494, 86)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(474, 176)
        Me.GroupBox10.TabIndex = 7
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Fancier"
        '
        'AddressCaptionLabel
        '
        Me.AddressCaptionLabel.AutoSize = True
        Me.AddressCaptionLabel.Location = New System.Drawing.Point(6, 22)
        Me.AddressCaptionLabel.Name = "AddressCaptionLabel"
        Me.AddressCaptionLabel.Size = New System.Drawing.Size(49, 13)
        Me.AddressCaptionLabel.TabIndex = 0
        Me.AddressCaptionLabel.Text = "Address"
        '
        'Adres1TextBox
        '
        Me.Adres1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FancierInfoBindingSource1, "Adres1", True))
        Me.Adres1TextBox.Location = New System.Drawing.Point(80, 19)
        Me.Adres1TextBox.MaxLength = 50
        Me.Adres1TextBox.Name = "Adres1TextBox"
        Me.Adres1TextBox.Size = New System.Drawing.Size(384, 20)
        Me.Adres1TextBox.TabIndex = 0
        '
        'Adres2TextBox
        '
        Me.Adres2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FancierInfoBindingSource1, "Adres2", True))
        Me.Adres2TextBox.Location = New System.Drawing.Point(80, 45)
        Me.Adres2TextBox.MaxLength = 50
        Me.Adres2TextBox.Name = "Adres2TextBox"
        Me.Adres2TextBox.Size = New System.Drawing.Size(384, 20)
        Me.Adres2TextBox.TabIndex = 1
        '
        'TownCaptionLabel
        '
        Me.TownCaptionLabel.AutoSize = True
        Me.TownCaptionLabel.Location = New System.Drawing.Point(6, 74)
        Me.TownCaptionLabel.Name = "TownCaptionLabel"
        Me.TownCaptionLabel.Size = New System.Drawing.Size(28, 13)
        Me.TownCaptionLabel.TabIndex = 0
        Me.TownCaptionLabel.Text = "Town"
        '
        'TownTextBox
        '
        Me.TownTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FancierInfoBindingSource1, "Town", True))
        Me.TownTextBox.Location = New System.Drawing.Point(80, 71)
        Me.TownTextBox.MaxLength = 40
        Me.TownTextBox.Name = "TownTextBox"
        Me.TownTextBox.Size = New System.Drawing.Size(200, 20)
        Me.TownTextBox.TabIndex = 2
        '
        'ZipCodeCaptionLabel
        '
        Me.ZipCodeCaptionLabel.AutoSize = True
        Me.ZipCodeCaptionLabel.Location = New System.Drawing.Point(290, 74)
        Me.ZipCodeCaptionLabel.Name = "ZipCodeCaptionLabel"
        Me.ZipCodeCaptionLabel.Size = New System.Drawing.Size(28, 13)
        Me.ZipCodeCaptionLabel.TabIndex = 0
        Me.ZipCodeCaptionLabel.Text = "Code"
        '
        'ZipCodeTextBox
        '
        Me.ZipCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FancierInfoBindingSource1, "ZipCode", True))
        Me.ZipCodeTextBox.Location = New System.Drawing.Point(344, 71)
        Me.ZipCodeTextBox.MaxLength = 10
        Me.ZipCodeTextBox.Name = "ZipCodeTextBox"
        Me.ZipCodeTextBox.Size = New System.Drawing.Size(120, 20)
        Me.ZipCodeTextBox.TabIndex = 3
        '
        'TelCaptionLabel
        '
        Me.TelCaptionLabel.AutoSize = True
        Me.TelCaptionLabel.Location = New System.Drawing.Point(6, 100)
        Me.TelCaptionLabel.Name = "TelCaptionLabel"
        Me.TelCaptionLabel.Size = New System.Drawing.Size(21, 13)
        Me.TelCaptionLabel.TabIndex = 0
        Me.TelCaptionLabel.Text = "Tel"
        '
        'TelTextBox
        '
        Me.TelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FancierInfoBindingSource1, "Tel", True))
        Me.TelTextBox.Location = New System.Drawing.Point(80, 97)
        Me.TelTextBox.MaxLength = 15
        Me.TelTextBox.Name = "TelTextBox"
        Me.TelTextBox.Size = New System.Drawing.Size(140, 20)
        Me.TelTextBox.TabIndex = 4
        '
        'CellCaptionLabel
        '
        Me.CellCaptionLabel.AutoSize = True
        Me.CellCaptionLabel.Location = New System.Drawing.Point(290, 100)
        Me.CellCaptionLabel.Name = "CellCaptionLabel"
        Me.CellCaptionLabel.Size = New System.Drawing.Size(28, 13)
        Me.CellCaptionLabel.TabIndex = 0
        Me.CellCaptionLabel.Text = "Cell"
        '
        'CellTextBox
        '
        Me.CellTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FancierInfoBindingSource1, "Cell", True))
        Me.CellTextBox.Location = New System.Drawing.Point(344, 97)
        Me.CellTextBox.MaxLength = 15
        Me.CellTextBox.Name = "CellTextBox"
        Me.CellTextBox.Size = New System.Drawing.Size(120, 20)
        Me.CellTextBox.TabIndex = 5
        '
        'EmailCaptionLabel
        '
        Me.EmailCaptionLabel.AutoSize = True
        Me.EmailCaptionLabel.Location = New System.Drawing.Point(6, 126)
        Me.EmailCaptionLabel.Name = "EmailCaptionLabel"
        Me.EmailCaptionLabel.Size = New System.Drawing.Size(35, 13)
        Me.EmailCaptionLabel.TabIndex = 0
        Me.EmailCaptionLabel.Text = "Email"
        '
        'EmailTextBox
        '
        Me.EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FancierInfoBindingSource1, "Email", True))
        Me.EmailTextBox.Location = New System.Drawing.Point(80, 123)
        Me.EmailTextBox.MaxLength = 50
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.Size = New System.Drawing.Size(384, 20)
        Me.EmailTextBox.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 152)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Loft Name"
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FancierInfoBindingSource1, "FancierName", True))
        Me.TextBox1.Location = New System.Drawing.Point(80, 149)
        Me.TextBox1.MaxLength = 50
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(384, 20)
        Me.TextBox1.TabIndex = 7
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Pool6ValTextBox)
        Me.GroupBox15.Controls.Add(Me.Pool6NameTextBox)
        Me.GroupBox15.Controls.Add(Me.Pool6CaptionLabel)
        Me.GroupBox15.Controls.Add(Me.Pool5ValTextBox)
        Me.GroupBox15.Controls.Add(Me.Pool5NameTextBox)
        Me.GroupBox15.Controls.Add(Me.Pool5CaptionLabel)
        Me.GroupBox15.Controls.Add(Me.Pool4ValTextBox)
        Me.GroupBox15.Controls.Add(Me.Pool4NameTextBox)
        Me.GroupBox15.Controls.Add(Me.Pool4CaptionLabel)
        Me.GroupBox15.Controls.Add(Me.Pool3ValTextBox)
        Me.GroupBox15.Controls.Add(Me.Pool3NameTextBox)
        Me.GroupBox15.Controls.Add(Me.Pool3CaptionLabel)
        Me.GroupBox15.Controls.Add(Me.Pool2ValTextBox)
        Me.GroupBox15.Controls.Add(Me.Pool2NameTextBox)
        Me.GroupBox15.Controls.Add(Me.Pool2CaptionLabel)
        Me.GroupBox15.Controls.Add(Me.Pool1ValTextBox)
        Me.GroupBox15.Controls.Add(Me.Pool1NameTextBox)
        Me.GroupBox15.Controls.Add(Me.Pool1CaptionLabel)
        Me.GroupBox15.Location = New System.Drawing.Point(494, 266)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(474, 100)
        Me.GroupBox15.TabIndex = 8
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Pools (Name and Value)"
        '
        'Pool1CaptionLabel
        '
        Me.Pool1CaptionLabel.AutoSize = True
        Me.Pool1CaptionLabel.Location = New System.Drawing.Point(6, 22)
        Me.Pool1CaptionLabel.Name = "Pool1CaptionLabel"
        Me.Pool1CaptionLabel.Size = New System.Drawing.Size(42, 13)
        Me.Pool1CaptionLabel.TabIndex = 0
        Me.Pool1CaptionLabel.Text = "Pool 1"
        '
        'Pool1NameTextBox
        '
        Me.Pool1NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FancierInfoBindingSource1, "Pool1Name", True))
        Me.Pool1NameTextBox.Location = New System.Drawing.Point(60, 19)
        Me.Pool1NameTextBox.MaxLength = 10
        Me.Pool1NameTextBox.Name = "Pool1NameTextBox"
        Me.Pool1NameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Pool1NameTextBox.TabIndex = 0
        '
        'Pool1ValTextBox
        '
        Me.Pool1ValTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FancierInfoBindingSource1, "Pool1Val", True))
        Me.Pool1ValTextBox.Location = New System.Drawing.Point(166, 19)
        Me.Pool1ValTextBox.Name = "Pool1ValTextBox"
        Me.Pool1ValTextBox.Size = New System.Drawing.Size(60, 20)
        Me.Pool1ValTextBox.TabIndex = 1
        '
        'Pool2CaptionLabel
        '
        Me.Pool2CaptionLabel.AutoSize = True
        Me.Pool2CaptionLabel.Location = New System.Drawing.Point(6, 48)
        Me.Pool2CaptionLabel.Name = "Pool2CaptionLabel"
        Me.Pool2CaptionLabel.Size = New System.Drawing.Size(42, 13)
        Me.Pool2CaptionLabel.TabIndex = 0
        Me.Pool2CaptionLabel.Text = "Pool 2"
        '
        'Pool2NameTextBox
        '
        Me.Pool2NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FancierInfoBindingSource1, "Pool2Name", True))
        Me.Pool2NameTextBox.Location = New System.Drawing.Point(60, 45)
        Me.Pool2NameTextBox.MaxLength = 10
        Me.Pool2NameTextBox.Name = "Pool2NameTextBox"
        Me.Pool2NameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Pool2NameTextBox.TabIndex = 2
        '
        'Pool2ValTextBox
        '
        Me.Pool2ValTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FancierInfoBindingSource1, "Pool2Val", True))
        Me.Pool2ValTextBox.Location = New System.Drawing.Point(166, 45)
        Me.Pool2ValTextBox.Name = "Pool2ValTextBox"
        Me.Pool2ValTextBox.Size = New System.Drawing.Size(60, 20)
        Me.Pool2ValTextBox.TabIndex = 3
        '
        'Pool3CaptionLabel
        '
        Me.Pool3CaptionLabel.AutoSize = True
        Me.Pool3CaptionLabel.Location = New System.Drawing.Point(6, 74)
        Me.Pool3CaptionLabel.Name = "Pool3CaptionLabel"
        Me.Pool3CaptionLabel.Size = New System.Drawing.Size(42, 13)
        Me.Pool3CaptionLabel.TabIndex = 0
        Me.Pool3CaptionLabel.Text = "Pool 3"
        '
        'Pool3NameTextBox
        '
        Me.Pool3NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FancierInfoBindingSource1, "Pool3Name", True))
        Me.Pool3NameTextBox.Location = New System.Drawing.Point(60, 71)
        Me.Pool3NameTextBox.MaxLength = 10
        Me.Pool3NameTextBox.Name = "Pool3NameTextBox"
        Me.Pool3NameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Pool3NameTextBox.TabIndex = 4
        '
        'Pool3ValTextBox
        '
        Me.Pool3ValTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FancierInfoBindingSource1, "Pool3Val", True))
        Me.Pool3ValTextBox.Location = New System.Drawing.Point(166, 71)
        Me.Pool3ValTextBox.Name = "Pool3ValTextBox"
        Me.Pool3ValTextBox.Size = New System.Drawing.Size(60, 20)
        Me.Pool3ValTextBox.TabIndex = 5
        '
        'Pool4CaptionLabel
        '
        Me.Pool4CaptionLabel.AutoSize = True
        Me.Pool4CaptionLabel.Location = New System.Drawing.Point(244, 22)
        Me.Pool4CaptionLabel.Name = "Pool4CaptionLabel"
        Me.Pool4CaptionLabel.Size = New System.Drawing.Size(42, 13)
        Me.Pool4CaptionLabel.TabIndex = 0
        Me.Pool4CaptionLabel.Text = "Pool 4"
        '
        'Pool4NameTextBox
        '
        Me.Pool4NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FancierInfoBindingSource1, "Pool4Name", True))
        Me.Pool4NameTextBox.Location = New System.Drawing.Point(298, 19)
        Me.Pool4NameTextBox.MaxLength = 10
        Me.Pool4NameTextBox.Name = "Pool4NameTextBox"
        Me.Pool4NameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Pool4NameTextBox.TabIndex = 6
        '
        'Pool4ValTextBox
        '
        Me.Pool4ValTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FancierInfoBindingSource1, "Pool4Val", True))
        Me.Pool4ValTextBox.Location = New System.Drawing.Point(404, 19)
        Me.Pool4ValTextBox.Name = "Pool4ValTextBox"
        Me.Pool4ValTextBox.Size = New System.Drawing.Size(60, 20)
        Me.Pool4ValTextBox.TabIndex = 7
        '
        'Pool5CaptionLabel
        '
        Me.Pool5CaptionLabel.AutoSize = True
        Me.Pool5CaptionLabel.Location = New System.Drawing.Point(244, 48)
        Me.Pool5CaptionLabel.Name = "Pool5CaptionLabel"
        Me.Pool5CaptionLabel.Size = New System.Drawing.Size(42, 13)
        Me.Pool5CaptionLabel.TabIndex = 0
        Me.Pool5CaptionLabel.Text = "Pool 5"
        '
        'Pool5NameTextBox
        '
        Me.Pool5NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FancierInfoBindingSource1, "Pool5Name", True))
        Me.Pool5NameTextBox.Location = New System.Drawing.Point(298, 45)
        Me.Pool5NameTextBox.MaxLength = 10
        Me.Pool5NameTextBox.Name = "Pool5NameTextBox"
        Me.Pool5NameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Pool5NameTextBox.TabIndex = 8
        '
        'Pool5ValTextBox
        '
        Me.Pool5ValTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FancierInfoBindingSource1, "Pool5Val", True))
        Me.Pool5ValTextBox.Location = New System.Drawing.Point(404, 45)
        Me.Pool5ValTextBox.Name = "Pool5ValTextBox"
        Me.Pool5ValTextBox.Size = New System.Drawing.Size(60, 20)
        Me.Pool5ValTextBox.TabIndex = 9
        '
        'Pool6CaptionLabel
        '
        Me.Pool6CaptionLabel.AutoSize = True
        Me.Pool6CaptionLabel.Location = New System.Drawing.Point(244, 74)
        Me.Pool6CaptionLabel.Name = "Pool6CaptionLabel"
        Me.Pool6CaptionLabel.Size = New System.Drawing.Size(42, 13)
        Me.Pool6CaptionLabel.TabIndex = 0
        Me.Pool6CaptionLabel.Text = "Pool 6"
        '
        'Pool6NameTextBox
        '
        Me.Pool6NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FancierInfoBindingSource1, "Pool6Name", True))
        Me.Pool6NameTextBox.Location = New System.Drawing.Point(298, 71)
        Me.Pool6NameTextBox.MaxLength = 10
        Me.Pool6NameTextBox.Name = "Pool6NameTextBox"
        Me.Pool6NameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Pool6NameTextBox.TabIndex = 10
        '
        'Pool6ValTextBox
        '
        Me.Pool6ValTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FancierInfoBindingSource1, "Pool6Val", True))
        Me.Pool6ValTextBox.Location = New System.Drawing.Point(404, 71)
        Me.Pool6ValTextBox.Name = "Pool6ValTextBox"
        Me.Pool6ValTextBox.Size = New System.Drawing.Size(60, 20)
        Me.Pool6ValTextBox.TabIndex = 11
        '
        'GroupBox36
        '
        Me.GroupBox36.Controls.Add(Me.Label25)
        Me.GroupBox36.Controls.Add(Me.Label24)
        Me.GroupBox36.Controls.Add(Me.Button22)
        Me.GroupBox36.Controls.Add(Me.Label23)
        Me.GroupBox36.Controls.Add(Me.Button21)
        Me.GroupBox36.Controls.Add(Me.Label22)
        Me.GroupBox36.Controls.Add(Me.Button20)
        Me.GroupBox36.Controls.Add(Me.RadioButton2)
        Me.GroupBox36.Controls.Add(Me.RadioButton1)
        Me.GroupBox36.Location = New System.Drawing.Point(494, 370)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(474, 176)
        Me.GroupBox36.TabIndex = 9
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "Pedigree"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(10, 20)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(110, 17)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Four Generations"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(160, 20)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(110, 17)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Three Generations"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(6, 46)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(120, 23)
        Me.Button20.TabIndex = 2
        Me.Button20.Text = "Loft Name Font..."
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(132, 44)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(336, 36)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "Loft Name"
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(6, 86)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(120, 23)
        Me.Button21.TabIndex = 3
        Me.Button21.Text = "Heading Colour..."
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Location = New System.Drawing.Point(132, 86)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(150, 23)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "Heading"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(6, 115)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(120, 23)
        Me.Button22.TabIndex = 4
        Me.Button22.Text = "Body Colour..."
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Location = New System.Drawing.Point(132, 115)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(150, 23)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "Body"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(6, 146)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(462, 22)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "Pedigree Notes (Tools, Settings, Pedigree Notes)"
        '
        'SloganCaptionLabel
        '
        Me.SloganCaptionLabel.AutoSize = True
        Me.SloganCaptionLabel.Location = New System.Drawing.Point(494, 557)
        Me.SloganCaptionLabel.Name = "SloganCaptionLabel"
        Me.SloganCaptionLabel.Size = New System.Drawing.Size(42, 13)
        Me.SloganCaptionLabel.TabIndex = 0
        Me.SloganCaptionLabel.Text = "Slogan"
        '
        'SloganTextBox
        '
        Me.SloganTextBox.Location = New System.Drawing.Point(550, 554)
        Me.SloganTextBox.Name = "SloganTextBox"
        Me.SloganTextBox.Size = New System.Drawing.Size(270, 20)
        Me.SloganTextBox.TabIndex = 10
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(828, 552)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(140, 23)
        Me.Button25.TabIndex = 11
        Me.Button25.Text = "Special Contact..."
        Me.Button25.UseVisualStyleBackColor = True
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "sdf"
        Me.SaveFileDialog1.FileName = "EldaVexData Backup.sdf"
        Me.SaveFileDialog1.Filter = "EldaVex database|*.sdf|All files|*.*"
        '
        'OpenFileDialog3
        '
        Me.OpenFileDialog3.DefaultExt = "sdf"
        Me.OpenFileDialog3.Filter = "EldaVex database|*.sdf|All files|*.*"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox20)
        Me.TabPage3.Controls.Add(Me.GroupBox19)
        Me.TabPage3.Controls.Add(Me.GroupBox18)
        Me.TabPage3.Controls.Add(Me.GroupBox16)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(976, 612)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Races"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.RacesDataGridView)
        Me.GroupBox16.Text = "Races"
        Me.GroupBox16.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(600, 596)
        Me.GroupBox16.TabIndex = 0
        '
        'RacesDataGridView
        '
        Me.RacesDataGridView.AllowUserToAddRows = False
        Me.RacesDataGridView.AllowUserToDeleteRows = False
        Me.RacesDataGridView.AutoGenerateColumns = False
        Me.RacesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RacesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10})
        Me.RacesDataGridView.DataSource = Me.RacesBindingSource
        Me.RacesDataGridView.MultiSelect = False
        Me.RacesDataGridView.ReadOnly = True
        Me.RacesDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.RacesDataGridView.Location = New System.Drawing.Point(6, 19)
        Me.RacesDataGridView.Name = "RacesDataGridView"
        Me.RacesDataGridView.Size = New System.Drawing.Size(588, 571)
        Me.RacesDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "RaceName"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Race"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 150
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "RaceDate"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle.Format = "d"
        Me.DataGridViewTextBoxColumn6.Width = 80
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "RaceDistance"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Distance"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 70
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "BirdsUnderScheme"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Under Scheme"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 80
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "AmountPerBird"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Per Bird"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 70
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "NomFee"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Nom Fee"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 70
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.Button9)
        Me.GroupBox18.Controls.Add(Me.UnderSchemeTxt)
        Me.GroupBox18.Controls.Add(Me.Label8)
        Me.GroupBox18.Controls.Add(Me.AmountPerBirdTxt)
        Me.GroupBox18.Controls.Add(Me.Label7)
        Me.GroupBox18.Controls.Add(Me.NomFeeTxt)
        Me.GroupBox18.Controls.Add(Me.Label6)
        Me.GroupBox18.Controls.Add(Me.DistanceTxt)
        Me.GroupBox18.Controls.Add(Me.Label5)
        Me.GroupBox18.Controls.Add(Me.RaceDateTimePicker)
        Me.GroupBox18.Controls.Add(Me.Label4)
        Me.GroupBox18.Controls.Add(Me.RaceNameTxt)
        Me.GroupBox18.Controls.Add(Me.Label3)
        Me.GroupBox18.Text = "New Race"
        Me.GroupBox18.Location = New System.Drawing.Point(616, 8)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(352, 216)
        Me.GroupBox18.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Text = "Race Name"
        Me.Label3.Location = New System.Drawing.Point(8, 23)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 0
        '
        'RaceNameTxt
        '
        Me.RaceNameTxt.MaxLength = 30
        Me.RaceNameTxt.Location = New System.Drawing.Point(130, 20)
        Me.RaceNameTxt.Name = "RaceNameTxt"
        Me.RaceNameTxt.Size = New System.Drawing.Size(210, 20)
        Me.RaceNameTxt.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Text = "Race Date"
        Me.Label4.Location = New System.Drawing.Point(8, 49)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 2
        '
        'RaceDateTimePicker
        '
        Me.RaceDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.RaceDateTimePicker.Location = New System.Drawing.Point(130, 46)
        Me.RaceDateTimePicker.Name = "RaceDateTimePicker"
        Me.RaceDateTimePicker.Size = New System.Drawing.Size(120, 20)
        Me.RaceDateTimePicker.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Text = "Distance (km)"
        Me.Label5.Location = New System.Drawing.Point(8, 75)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 4
        '
        'DistanceTxt
        '
        Me.DistanceTxt.Location = New System.Drawing.Point(130, 72)
        Me.DistanceTxt.Name = "DistanceTxt"
        Me.DistanceTxt.Size = New System.Drawing.Size(80, 20)
        Me.DistanceTxt.TabIndex = 5
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Text = "Nom Fee"
        Me.Label6.Location = New System.Drawing.Point(8, 101)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 6
        '
        'NomFeeTxt
        '
        Me.NomFeeTxt.Location = New System.Drawing.Point(130, 98)
        Me.NomFeeTxt.Name = "NomFeeTxt"
        Me.NomFeeTxt.Size = New System.Drawing.Size(80, 20)
        Me.NomFeeTxt.TabIndex = 7
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Text = "Amount per Bird"
        Me.Label7.Location = New System.Drawing.Point(8, 127)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 8
        '
        'AmountPerBirdTxt
        '
        Me.AmountPerBirdTxt.Location = New System.Drawing.Point(130, 124)
        Me.AmountPerBirdTxt.Name = "AmountPerBirdTxt"
        Me.AmountPerBirdTxt.Size = New System.Drawing.Size(80, 20)
        Me.AmountPerBirdTxt.TabIndex = 9
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Text = "Birds under Scheme"
        Me.Label8.Location = New System.Drawing.Point(8, 153)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 10
        '
        'UnderSchemeTxt
        '
        Me.UnderSchemeTxt.Location = New System.Drawing.Point(130, 150)
        Me.UnderSchemeTxt.Name = "UnderSchemeTxt"
        Me.UnderSchemeTxt.Size = New System.Drawing.Size(80, 20)
        Me.UnderSchemeTxt.TabIndex = 11
        '
        'Button9
        '
        Me.Button9.Text = "Add Race"
        Me.Button9.UseVisualStyleBackColor = True
        Me.Button9.Location = New System.Drawing.Point(130, 180)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(90, 25)
        Me.Button9.TabIndex = 12
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.Button10)
        Me.GroupBox19.Controls.Add(Me.WeatherComboBox)
        Me.GroupBox19.Controls.Add(Me.WeatherCaptionLabel)
        Me.GroupBox19.Controls.Add(Me.TextBox6)
        Me.GroupBox19.Controls.Add(Me.Label12)
        Me.GroupBox19.Controls.Add(Me.TextBox5)
        Me.GroupBox19.Controls.Add(Me.Label11)
        Me.GroupBox19.Controls.Add(Me.TextBox4)
        Me.GroupBox19.Controls.Add(Me.Label10)
        Me.GroupBox19.Controls.Add(Me.TextBox3)
        Me.GroupBox19.Controls.Add(Me.Label9)
        Me.GroupBox19.Text = "Race Day (selected race)"
        Me.GroupBox19.Location = New System.Drawing.Point(616, 230)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(352, 190)
        Me.GroupBox19.TabIndex = 2
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Text = "Birds under Scheme"
        Me.Label9.Location = New System.Drawing.Point(8, 23)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 0
        '
        'TextBox3
        '
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RacesBindingSource, "BirdsUnderScheme", True))
        Me.TextBox3.Location = New System.Drawing.Point(130, 20)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(80, 20)
        Me.TextBox3.TabIndex = 1
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Text = "Amount per Bird"
        Me.Label10.Location = New System.Drawing.Point(8, 49)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 2
        '
        'TextBox4
        '
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RacesBindingSource, "AmountPerBird", True))
        Me.TextBox4.Location = New System.Drawing.Point(130, 46)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(80, 20)
        Me.TextBox4.TabIndex = 3
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Text = "Nom Fee"
        Me.Label11.Location = New System.Drawing.Point(8, 75)
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 4
        '
        'TextBox5
        '
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RacesBindingSource, "NomFee", True))
        Me.TextBox5.Location = New System.Drawing.Point(130, 72)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(80, 20)
        Me.TextBox5.TabIndex = 5
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Text = "Temperature"
        Me.Label12.Location = New System.Drawing.Point(8, 101)
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 6
        '
        'TextBox6
        '
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RacesBindingSource, "Temperature", True))
        Me.TextBox6.Location = New System.Drawing.Point(130, 98)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(80, 20)
        Me.TextBox6.TabIndex = 7
        '
        'WeatherCaptionLabel
        '
        Me.WeatherCaptionLabel.AutoSize = True
        Me.WeatherCaptionLabel.Text = "Weather"
        Me.WeatherCaptionLabel.Location = New System.Drawing.Point(8, 127)
        Me.WeatherCaptionLabel.Name = "WeatherCaptionLabel"
        Me.WeatherCaptionLabel.TabIndex = 8
        '
        'WeatherComboBox
        '
        Me.WeatherComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RacesBindingSource, "Weather", True))
        Me.WeatherComboBox.Items.AddRange(New Object() {"Sunny", "Cloudy", "Rain", "Head Wind", "Tail Wind", "Cross Wind"})
        Me.WeatherComboBox.Location = New System.Drawing.Point(130, 124)
        Me.WeatherComboBox.Name = "WeatherComboBox"
        Me.WeatherComboBox.Size = New System.Drawing.Size(210, 21)
        Me.WeatherComboBox.TabIndex = 9
        '
        'Button10
        '
        Me.Button10.Text = "Save Race"
        Me.Button10.UseVisualStyleBackColor = True
        Me.Button10.Location = New System.Drawing.Point(130, 155)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(90, 25)
        Me.Button10.TabIndex = 10
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.PrintRaceRprtBtn)
        Me.GroupBox20.Controls.Add(Me.DeleteRaceBtn)
        Me.GroupBox20.Controls.Add(Me.CheckBox1)
        Me.GroupBox20.Text = "Selected Race"
        Me.GroupBox20.Location = New System.Drawing.Point(616, 426)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(352, 90)
        Me.GroupBox20.TabIndex = 3
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Text = "Allow Delete"
        Me.CheckBox1.UseVisualStyleBackColor = True
        Me.CheckBox1.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(90, 17)
        Me.CheckBox1.TabIndex = 0
        '
        'DeleteRaceBtn
        '
        Me.DeleteRaceBtn.Enabled = False
        Me.DeleteRaceBtn.Text = "Delete Race"
        Me.DeleteRaceBtn.UseVisualStyleBackColor = True
        Me.DeleteRaceBtn.Location = New System.Drawing.Point(10, 52)
        Me.DeleteRaceBtn.Name = "DeleteRaceBtn"
        Me.DeleteRaceBtn.Size = New System.Drawing.Size(100, 25)
        Me.DeleteRaceBtn.TabIndex = 1
        '
        'PrintRaceRprtBtn
        '
        Me.PrintRaceRprtBtn.Text = "Print Race Report"
        Me.PrintRaceRprtBtn.UseVisualStyleBackColor = True
        Me.PrintRaceRprtBtn.Location = New System.Drawing.Point(120, 52)
        Me.PrintRaceRprtBtn.Name = "PrintRaceRprtBtn"
        Me.PrintRaceRprtBtn.Size = New System.Drawing.Size(130, 25)
        Me.PrintRaceRprtBtn.TabIndex = 2
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox34)
        Me.TabPage4.Controls.Add(Me.Chart1)
        Me.TabPage4.Controls.Add(Me.PrintAllBirdRatingsBtn)
        Me.TabPage4.Controls.Add(Me.PrintBirdRaceRecordBtn)
        Me.TabPage4.Controls.Add(Me.TeamToPrintComboBox)
        Me.TabPage4.Controls.Add(Me.Label19)
        Me.TabPage4.Controls.Add(Me.ShowRaceRecordBtn)
        Me.TabPage4.Controls.Add(Me.PickYear1ComboBox)
        Me.TabPage4.Controls.Add(Me.SeasonCaptionLabel)
        Me.TabPage4.Controls.Add(Me.GroupBox27)
        Me.TabPage4.Controls.Add(Me.GroupBox17)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(976, 612)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Performance"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.Button4)
        Me.GroupBox17.Controls.Add(Me.PerfMoveNextBtn)
        Me.GroupBox17.Controls.Add(Me.PerfMovePrevBtn)
        Me.GroupBox17.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BirdsBindingSource1, "BandNo", True))
        Me.GroupBox17.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(300, 56)
        Me.GroupBox17.TabIndex = 0
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Bird"
        '
        'PerfMovePrevBtn
        '
        Me.PerfMovePrevBtn.Location = New System.Drawing.Point(8, 20)
        Me.PerfMovePrevBtn.Name = "PerfMovePrevBtn"
        Me.PerfMovePrevBtn.Size = New System.Drawing.Size(70, 23)
        Me.PerfMovePrevBtn.TabIndex = 0
        Me.PerfMovePrevBtn.Text = "< Previous"
        Me.PerfMovePrevBtn.UseVisualStyleBackColor = True
        '
        'PerfMoveNextBtn
        '
        Me.PerfMoveNextBtn.Location = New System.Drawing.Point(84, 20)
        Me.PerfMoveNextBtn.Name = "PerfMoveNextBtn"
        Me.PerfMoveNextBtn.Size = New System.Drawing.Size(70, 23)
        Me.PerfMoveNextBtn.TabIndex = 1
        Me.PerfMoveNextBtn.Text = "Next >"
        Me.PerfMoveNextBtn.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(160, 20)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(130, 23)
        Me.Button4.TabIndex = 2
        Me.Button4.Text = "Search Race Bird"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.RecalculateBtn)
        Me.GroupBox27.Controls.Add(Me.Button8)
        Me.GroupBox27.Controls.Add(Me.UseDisgardingCheckBox)
        Me.GroupBox27.Controls.Add(Me.ToGetPointsComboBox)
        Me.GroupBox27.Controls.Add(Me.Label15)
        Me.GroupBox27.Controls.Add(Me.NormalRatingsCheckBox)
        Me.GroupBox27.Location = New System.Drawing.Point(316, 8)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(652, 56)
        Me.GroupBox27.TabIndex = 1
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "Ratings"
        '
        'NormalRatingsCheckBox
        '
        Me.NormalRatingsCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.FancierInfoBindingSource1, "NormalRatings", True))
        Me.NormalRatingsCheckBox.AutoSize = True
        Me.NormalRatingsCheckBox.Location = New System.Drawing.Point(10, 24)
        Me.NormalRatingsCheckBox.Name = "NormalRatingsCheckBox"
        Me.NormalRatingsCheckBox.Size = New System.Drawing.Size(100, 17)
        Me.NormalRatingsCheckBox.TabIndex = 0
        Me.NormalRatingsCheckBox.Text = "Normal Ratings"
        Me.NormalRatingsCheckBox.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(124, 26)
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "Birds to get points:"
        '
        'ToGetPointsComboBox
        '
        Me.ToGetPointsComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FancierInfoBindingSource1, "ToGetPoints", True))
        Me.ToGetPointsComboBox.Items.AddRange(New Object() {"5", "10", "20", "25", "50", "100"})
        Me.ToGetPointsComboBox.FormattingEnabled = True
        Me.ToGetPointsComboBox.Location = New System.Drawing.Point(230, 22)
        Me.ToGetPointsComboBox.Name = "ToGetPointsComboBox"
        Me.ToGetPointsComboBox.Size = New System.Drawing.Size(60, 21)
        Me.ToGetPointsComboBox.TabIndex = 2
        '
        'UseDisgardingCheckBox
        '
        Me.UseDisgardingCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.FancierInfoBindingSource1, "UseDisgarding", True))
        Me.UseDisgardingCheckBox.AutoSize = True
        Me.UseDisgardingCheckBox.Location = New System.Drawing.Point(310, 24)
        Me.UseDisgardingCheckBox.Name = "UseDisgardingCheckBox"
        Me.UseDisgardingCheckBox.Size = New System.Drawing.Size(130, 17)
        Me.UseDisgardingCheckBox.TabIndex = 3
        Me.UseDisgardingCheckBox.Text = "Discard Worst Race"
        Me.UseDisgardingCheckBox.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(450, 20)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(24, 23)
        Me.Button8.TabIndex = 4
        Me.Button8.Text = "?"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'RecalculateBtn
        '
        Me.RecalculateBtn.Visible = False
        Me.RecalculateBtn.Location = New System.Drawing.Point(490, 20)
        Me.RecalculateBtn.Name = "RecalculateBtn"
        Me.RecalculateBtn.Size = New System.Drawing.Size(150, 23)
        Me.RecalculateBtn.TabIndex = 5
        Me.RecalculateBtn.Text = "Recalculate"
        Me.RecalculateBtn.UseVisualStyleBackColor = True
        '
        'SeasonCaptionLabel
        '
        Me.SeasonCaptionLabel.AutoSize = True
        Me.SeasonCaptionLabel.Location = New System.Drawing.Point(8, 81)
        Me.SeasonCaptionLabel.Name = "SeasonCaptionLabel"
        Me.SeasonCaptionLabel.TabIndex = 2
        Me.SeasonCaptionLabel.Text = "Season:"
        '
        'PickYear1ComboBox
        '
        Me.PickYear1ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PickYear1ComboBox.FormattingEnabled = True
        Me.PickYear1ComboBox.Location = New System.Drawing.Point(60, 78)
        Me.PickYear1ComboBox.Name = "PickYear1ComboBox"
        Me.PickYear1ComboBox.Size = New System.Drawing.Size(80, 21)
        Me.PickYear1ComboBox.TabIndex = 3
        '
        'ShowRaceRecordBtn
        '
        Me.ShowRaceRecordBtn.Location = New System.Drawing.Point(150, 77)
        Me.ShowRaceRecordBtn.Name = "ShowRaceRecordBtn"
        Me.ShowRaceRecordBtn.Size = New System.Drawing.Size(130, 23)
        Me.ShowRaceRecordBtn.TabIndex = 4
        Me.ShowRaceRecordBtn.Text = "Show Race Record"
        Me.ShowRaceRecordBtn.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(296, 81)
        Me.Label19.Name = "Label19"
        Me.Label19.TabIndex = 5
        Me.Label19.Text = "Team:"
        '
        'TeamToPrintComboBox
        '
        Me.TeamToPrintComboBox.FormattingEnabled = True
        Me.TeamToPrintComboBox.Location = New System.Drawing.Point(338, 78)
        Me.TeamToPrintComboBox.Name = "TeamToPrintComboBox"
        Me.TeamToPrintComboBox.Size = New System.Drawing.Size(140, 21)
        Me.TeamToPrintComboBox.TabIndex = 6
        '
        'PrintBirdRaceRecordBtn
        '
        Me.PrintBirdRaceRecordBtn.Visible = False
        Me.PrintBirdRaceRecordBtn.Location = New System.Drawing.Point(490, 77)
        Me.PrintBirdRaceRecordBtn.Name = "PrintBirdRaceRecordBtn"
        Me.PrintBirdRaceRecordBtn.Size = New System.Drawing.Size(160, 23)
        Me.PrintBirdRaceRecordBtn.TabIndex = 7
        Me.PrintBirdRaceRecordBtn.Text = "Print Bird Race Record"
        Me.PrintBirdRaceRecordBtn.UseVisualStyleBackColor = True
        '
        'PrintAllBirdRatingsBtn
        '
        Me.PrintAllBirdRatingsBtn.Location = New System.Drawing.Point(660, 77)
        Me.PrintAllBirdRatingsBtn.Name = "PrintAllBirdRatingsBtn"
        Me.PrintAllBirdRatingsBtn.Size = New System.Drawing.Size(308, 23)
        Me.PrintAllBirdRatingsBtn.TabIndex = 8
        Me.PrintAllBirdRatingsBtn.Text = "Print All Race Bird Ratings"
        Me.PrintAllBirdRatingsBtn.UseVisualStyleBackColor = True
        '
        'Chart1
        '
        ChartArea1.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Me.Chart1.Location = New System.Drawing.Point(8, 108)
        Me.Chart1.Name = "Chart1"
        Series1.ChartArea = "ChartArea1"
        Series1.Name = "Series1"
        Me.Chart1.Series.Add(Series1)
        Me.Chart1.Size = New System.Drawing.Size(960, 252)
        Me.Chart1.TabIndex = 9
        Title1.Name = "Title1"
        Title1.Text = "RACE  HISTORY"
        Me.Chart1.Titles.Add(Title1)
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.GenNotesTextBox1)
        Me.GroupBox34.Controls.Add(Me.SpecialNoteTextBox1)
        Me.GroupBox34.Controls.Add(Me.PerfSpecialNoteCaptionLabel)
        Me.GroupBox34.Controls.Add(Me.FancierRaceRatingTextBox1)
        Me.GroupBox34.Controls.Add(Me.PerfRatingCaptionLabel)
        Me.GroupBox34.Controls.Add(Me.StrainTextBox)
        Me.GroupBox34.Controls.Add(Me.PerfStrainCaptionLabel)
        Me.GroupBox34.Controls.Add(Me.Chart2)
        Me.GroupBox34.Location = New System.Drawing.Point(8, 366)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(960, 240)
        Me.GroupBox34.TabIndex = 10
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "Ratings By Year and Notes"
        '
        'Chart2
        '
        ChartArea2.Name = "ChartArea1"
        Me.Chart2.ChartAreas.Add(ChartArea2)
        Me.Chart2.DataSource = Me.BirdsRacersRatingsBindingSource
        Me.Chart2.Location = New System.Drawing.Point(8, 18)
        Me.Chart2.Name = "Chart2"
        Series2.ChartArea = "ChartArea1"
        Series2.Name = "Series1"
        Series2.XValueMember = "RatedYear"
        Series2.YValueMembers = "Rating"
        Me.Chart2.Series.Add(Series2)
        Me.Chart2.Size = New System.Drawing.Size(560, 214)
        Me.Chart2.TabIndex = 0
        Title2.Name = "Title1"
        Title2.Text = "RATINGS  BY  YEAR"
        Me.Chart2.Titles.Add(Title2)
        '
        'PerfStrainCaptionLabel
        '
        Me.PerfStrainCaptionLabel.AutoSize = True
        Me.PerfStrainCaptionLabel.Location = New System.Drawing.Point(576, 23)
        Me.PerfStrainCaptionLabel.Name = "PerfStrainCaptionLabel"
        Me.PerfStrainCaptionLabel.TabIndex = 1
        Me.PerfStrainCaptionLabel.Text = "Strain:"
        '
        'StrainTextBox
        '
        Me.StrainTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BirdsBindingSource1, "Strain", True))
        Me.StrainTextBox.Location = New System.Drawing.Point(680, 20)
        Me.StrainTextBox.Name = "StrainTextBox"
        Me.StrainTextBox.ReadOnly = True
        Me.StrainTextBox.Size = New System.Drawing.Size(270, 20)
        Me.StrainTextBox.TabIndex = 2
        '
        'PerfRatingCaptionLabel
        '
        Me.PerfRatingCaptionLabel.AutoSize = True
        Me.PerfRatingCaptionLabel.Location = New System.Drawing.Point(576, 49)
        Me.PerfRatingCaptionLabel.Name = "PerfRatingCaptionLabel"
        Me.PerfRatingCaptionLabel.TabIndex = 3
        Me.PerfRatingCaptionLabel.Text = "Fancier Rating:"
        '
        'FancierRaceRatingTextBox1
        '
        Me.FancierRaceRatingTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BirdsBindingSource1, "FancierRaceRating", True))
        Me.FancierRaceRatingTextBox1.Location = New System.Drawing.Point(680, 46)
        Me.FancierRaceRatingTextBox1.Name = "FancierRaceRatingTextBox1"
        Me.FancierRaceRatingTextBox1.Size = New System.Drawing.Size(50, 20)
        Me.FancierRaceRatingTextBox1.TabIndex = 4
        '
        'PerfSpecialNoteCaptionLabel
        '
        Me.PerfSpecialNoteCaptionLabel.AutoSize = True
        Me.PerfSpecialNoteCaptionLabel.Location = New System.Drawing.Point(576, 75)
        Me.PerfSpecialNoteCaptionLabel.Name = "PerfSpecialNoteCaptionLabel"
        Me.PerfSpecialNoteCaptionLabel.TabIndex = 5
        Me.PerfSpecialNoteCaptionLabel.Text = "Special Note:"
        '
        'SpecialNoteTextBox1
        '
        Me.SpecialNoteTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BirdsBindingSource1, "SpecialNote", True))
        Me.SpecialNoteTextBox1.MaxLength = 30
        Me.SpecialNoteTextBox1.Location = New System.Drawing.Point(680, 72)
        Me.SpecialNoteTextBox1.Name = "SpecialNoteTextBox1"
        Me.SpecialNoteTextBox1.Size = New System.Drawing.Size(270, 20)
        Me.SpecialNoteTextBox1.TabIndex = 6
        '
        'GenNotesTextBox1
        '
        Me.GenNotesTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BirdsBindingSource1, "GenNotes", True))
        Me.GenNotesTextBox1.Multiline = True
        Me.GenNotesTextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.GenNotesTextBox1.Location = New System.Drawing.Point(576, 100)
        Me.GenNotesTextBox1.Name = "GenNotesTextBox1"
        Me.GenNotesTextBox1.Size = New System.Drawing.Size(374, 130)
        Me.GenNotesTextBox1.TabIndex = 7
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Label13)
        Me.TabPage5.Controls.Add(Me.RacesDataGridView1)
        Me.TabPage5.Controls.Add(Me.RaceNameLabel2)
        Me.TabPage5.Controls.Add(Me.RaceDateLabel2)
        Me.TabPage5.Controls.Add(Me.RaceDistanceLabel2)
        Me.TabPage5.Controls.Add(Me.CheckBox2)
        Me.TabPage5.Controls.Add(Me.SearchForEntryBtn)
        Me.TabPage5.Controls.Add(Me.BirdsDataGridView1)
        Me.TabPage5.Controls.Add(Me.HiddenBandNoTextBox)
        Me.TabPage5.Controls.Add(Me.EnterInRaceBtn)
        Me.TabPage5.Controls.Add(Me.TextBox2)
        Me.TabPage5.Controls.Add(Me.Button15)
        Me.TabPage5.Controls.Add(Me.Button16)
        Me.TabPage5.Controls.Add(Me.Button17)
        Me.TabPage5.Controls.Add(Me.Button19)
        Me.TabPage5.Controls.Add(Me.DataGridView1)
        Me.TabPage5.Controls.Add(Me.GroupBox23)
        Me.TabPage5.Controls.Add(Me.GroupBox24)
        Me.TabPage5.Controls.Add(Me.BirdsInRaceCaptionLabel)
        Me.TabPage5.Controls.Add(Me.BirdsInRaceTxt)
        Me.TabPage5.Controls.Add(Me.Button11)
        Me.TabPage5.Controls.Add(Me.Label33)
        Me.TabPage5.Controls.Add(Me.RaceNoNumericUpDown)
        Me.TabPage5.Controls.Add(Me.AddFomLiveButton)
        Me.TabPage5.Controls.Add(Me.GroupBox25)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(976, 612)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Race Entry"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(8, 8)
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Races"
        '
        'RacesDataGridView1
        '
        Me.RacesDataGridView1.AllowUserToAddRows = False
        Me.RacesDataGridView1.AllowUserToDeleteRows = False
        Me.RacesDataGridView1.AutoGenerateColumns = False
        Me.RacesDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn41})
        Me.RacesDataGridView1.DataSource = Me.RacesBindingSource
        Me.RacesDataGridView1.MultiSelect = False
        Me.RacesDataGridView1.ReadOnly = True
        Me.RacesDataGridView1.RowHeadersVisible = False
        Me.RacesDataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.RacesDataGridView1.Location = New System.Drawing.Point(8, 26)
        Me.RacesDataGridView1.Name = "RacesDataGridView1"
        Me.RacesDataGridView1.Size = New System.Drawing.Size(330, 140)
        Me.RacesDataGridView1.TabIndex = 1
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "RaceName"
        Me.DataGridViewTextBoxColumn52.HeaderText = "Race"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.ReadOnly = True
        Me.DataGridViewTextBoxColumn52.Width = 120
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "RaceDate"
        Me.DataGridViewTextBoxColumn39.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
        Me.DataGridViewTextBoxColumn39.Width = 100
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "RaceDistance"
        Me.DataGridViewTextBoxColumn41.HeaderText = "Distance"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.ReadOnly = True
        Me.DataGridViewTextBoxColumn41.Width = 70
        '
        'RaceNameLabel2
        '
        Me.RaceNameLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RaceNameLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RaceNameLabel2.Location = New System.Drawing.Point(8, 172)
        Me.RaceNameLabel2.Name = "RaceNameLabel2"
        Me.RaceNameLabel2.Size = New System.Drawing.Size(150, 20)
        Me.RaceNameLabel2.TabIndex = 2
        '
        'RaceDateLabel2
        '
        Me.RaceDateLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RaceDateLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RaceDateLabel2.Location = New System.Drawing.Point(162, 172)
        Me.RaceDateLabel2.Name = "RaceDateLabel2"
        Me.RaceDateLabel2.Size = New System.Drawing.Size(90, 20)
        Me.RaceDateLabel2.TabIndex = 3
        '
        'RaceDistanceLabel2
        '
        Me.RaceDistanceLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RaceDistanceLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RaceDistanceLabel2.Location = New System.Drawing.Point(256, 172)
        Me.RaceDistanceLabel2.Name = "RaceDistanceLabel2"
        Me.RaceDistanceLabel2.Size = New System.Drawing.Size(82, 20)
        Me.RaceDistanceLabel2.TabIndex = 4
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.UseVisualStyleBackColor = True
        Me.CheckBox2.Location = New System.Drawing.Point(8, 200)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.TabIndex = 5
        Me.CheckBox2.Text = "Race Birds Only"
        '
        'SearchForEntryBtn
        '
        Me.SearchForEntryBtn.UseVisualStyleBackColor = True
        Me.SearchForEntryBtn.Location = New System.Drawing.Point(218, 196)
        Me.SearchForEntryBtn.Name = "SearchForEntryBtn"
        Me.SearchForEntryBtn.Size = New System.Drawing.Size(120, 23)
        Me.SearchForEntryBtn.TabIndex = 6
        Me.SearchForEntryBtn.Text = "Search Bird"
        '
        'BirdsDataGridView1
        '
        Me.BirdsDataGridView1.AllowUserToAddRows = False
        Me.BirdsDataGridView1.AllowUserToDeleteRows = False
        Me.BirdsDataGridView1.AutoGenerateColumns = False
        Me.BirdsDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BandNoDataGridViewTextBoxColumn2, Me.BirdColourDataGridViewTextBoxColumn3, Me.SexDataGridViewTextBoxColumn2})
        Me.BirdsDataGridView1.DataSource = Me.BirdsBindingSource1
        Me.BirdsDataGridView1.MultiSelect = False
        Me.BirdsDataGridView1.ReadOnly = True
        Me.BirdsDataGridView1.RowHeadersVisible = False
        Me.BirdsDataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.BirdsDataGridView1.Location = New System.Drawing.Point(8, 224)
        Me.BirdsDataGridView1.Name = "BirdsDataGridView1"
        Me.BirdsDataGridView1.Size = New System.Drawing.Size(330, 290)
        Me.BirdsDataGridView1.TabIndex = 7
        '
        'BandNoDataGridViewTextBoxColumn2
        '
        Me.BandNoDataGridViewTextBoxColumn2.DataPropertyName = "BandNo"
        Me.BandNoDataGridViewTextBoxColumn2.HeaderText = "Band No"
        Me.BandNoDataGridViewTextBoxColumn2.Name = "BandNoDataGridViewTextBoxColumn2"
        Me.BandNoDataGridViewTextBoxColumn2.ReadOnly = True
        Me.BandNoDataGridViewTextBoxColumn2.Width = 150
        '
        'BirdColourDataGridViewTextBoxColumn3
        '
        Me.BirdColourDataGridViewTextBoxColumn3.DataPropertyName = "BirdColour"
        Me.BirdColourDataGridViewTextBoxColumn3.HeaderText = "Colour"
        Me.BirdColourDataGridViewTextBoxColumn3.Name = "BirdColourDataGridViewTextBoxColumn3"
        Me.BirdColourDataGridViewTextBoxColumn3.ReadOnly = True
        Me.BirdColourDataGridViewTextBoxColumn3.Width = 80
        '
        'SexDataGridViewTextBoxColumn2
        '
        Me.SexDataGridViewTextBoxColumn2.DataPropertyName = "Sex"
        Me.SexDataGridViewTextBoxColumn2.HeaderText = "Sex"
        Me.SexDataGridViewTextBoxColumn2.Name = "SexDataGridViewTextBoxColumn2"
        Me.SexDataGridViewTextBoxColumn2.ReadOnly = True
        Me.SexDataGridViewTextBoxColumn2.Width = 60
        '
        'HiddenBandNoTextBox
        '
        Me.HiddenBandNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BirdsBindingSource1, "BandNo", True))
        Me.HiddenBandNoTextBox.Visible = False
        Me.HiddenBandNoTextBox.Location = New System.Drawing.Point(8, 520)
        Me.HiddenBandNoTextBox.Name = "HiddenBandNoTextBox"
        Me.HiddenBandNoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.HiddenBandNoTextBox.TabIndex = 8
        '
        'EnterInRaceBtn
        '
        Me.EnterInRaceBtn.UseVisualStyleBackColor = True
        Me.EnterInRaceBtn.Location = New System.Drawing.Point(8, 520)
        Me.EnterInRaceBtn.Name = "EnterInRaceBtn"
        Me.EnterInRaceBtn.Size = New System.Drawing.Size(330, 25)
        Me.EnterInRaceBtn.TabIndex = 9
        Me.EnterInRaceBtn.Text = "Enter In Race"
        '
        'TextBox2
        '
        Me.TextBox2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox2.Location = New System.Drawing.Point(8, 553)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(150, 20)
        Me.TextBox2.TabIndex = 10
        '
        'Button15
        '
        Me.Button15.UseVisualStyleBackColor = True
        Me.Button15.Location = New System.Drawing.Point(164, 551)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(80, 23)
        Me.Button15.TabIndex = 11
        Me.Button15.Text = "Find"
        '
        'Button16
        '
        Me.Button16.UseVisualStyleBackColor = True
        Me.Button16.Location = New System.Drawing.Point(250, 551)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(88, 23)
        Me.Button16.TabIndex = 12
        Me.Button16.Text = "Find && Enter"
        '
        'Button17
        '
        Me.Button17.UseVisualStyleBackColor = True
        Me.Button17.Location = New System.Drawing.Point(8, 581)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(160, 23)
        Me.Button17.TabIndex = 13
        Me.Button17.Text = "Enter All Race Birds"
        '
        'Button19
        '
        Me.Button19.UseVisualStyleBackColor = True
        Me.Button19.Location = New System.Drawing.Point(178, 581)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(160, 23)
        Me.Button19.TabIndex = 14
        Me.Button19.Text = "Remove All Entries"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewCheckBoxColumn4, Me.DataGridViewCheckBoxColumn5, Me.DataGridViewCheckBoxColumn6, Me.DataGridViewCheckBoxColumn7, Me.DataGridViewCheckBoxColumn8, Me.DataGridViewCheckBoxColumn9, Me.DataGridViewCheckBoxColumn10})
        Me.DataGridView1.DataSource = Me.RacesRacesFlownBindingSource
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Location = New System.Drawing.Point(346, 8)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(622, 250)
        Me.DataGridView1.TabIndex = 15
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "BandNo"
        Me.DataGridViewTextBoxColumn36.HeaderText = "Band No"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        Me.DataGridViewTextBoxColumn36.Width = 120
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "BirdColour"
        Me.DataGridViewTextBoxColumn42.HeaderText = "Colour"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.ReadOnly = True
        Me.DataGridViewTextBoxColumn42.Width = 60
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "Sex"
        Me.DataGridViewTextBoxColumn43.HeaderText = "Sex"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.ReadOnly = True
        Me.DataGridViewTextBoxColumn43.Width = 40
        '
        'DataGridViewCheckBoxColumn4
        '
        Me.DataGridViewCheckBoxColumn4.DataPropertyName = "Nom"
        Me.DataGridViewCheckBoxColumn4.HeaderText = "Nom"
        Me.DataGridViewCheckBoxColumn4.Name = "DataGridViewCheckBoxColumn4"
        Me.DataGridViewCheckBoxColumn4.ReadOnly = True
        Me.DataGridViewCheckBoxColumn4.Width = 50
        '
        'DataGridViewCheckBoxColumn5
        '
        Me.DataGridViewCheckBoxColumn5.DataPropertyName = "Pool1"
        Me.DataGridViewCheckBoxColumn5.HeaderText = "Pool 1"
        Me.DataGridViewCheckBoxColumn5.Name = "DataGridViewCheckBoxColumn5"
        Me.DataGridViewCheckBoxColumn5.ReadOnly = True
        Me.DataGridViewCheckBoxColumn5.Width = 50
        '
        'DataGridViewCheckBoxColumn6
        '
        Me.DataGridViewCheckBoxColumn6.DataPropertyName = "Pool2"
        Me.DataGridViewCheckBoxColumn6.HeaderText = "Pool 2"
        Me.DataGridViewCheckBoxColumn6.Name = "DataGridViewCheckBoxColumn6"
        Me.DataGridViewCheckBoxColumn6.ReadOnly = True
        Me.DataGridViewCheckBoxColumn6.Width = 50
        '
        'DataGridViewCheckBoxColumn7
        '
        Me.DataGridViewCheckBoxColumn7.DataPropertyName = "Pool3"
        Me.DataGridViewCheckBoxColumn7.HeaderText = "Pool 3"
        Me.DataGridViewCheckBoxColumn7.Name = "DataGridViewCheckBoxColumn7"
        Me.DataGridViewCheckBoxColumn7.ReadOnly = True
        Me.DataGridViewCheckBoxColumn7.Width = 50
        '
        'DataGridViewCheckBoxColumn8
        '
        Me.DataGridViewCheckBoxColumn8.DataPropertyName = "Pool4"
        Me.DataGridViewCheckBoxColumn8.HeaderText = "Pool 4"
        Me.DataGridViewCheckBoxColumn8.Name = "DataGridViewCheckBoxColumn8"
        Me.DataGridViewCheckBoxColumn8.ReadOnly = True
        Me.DataGridViewCheckBoxColumn8.Width = 50
        '
        'DataGridViewCheckBoxColumn9
        '
        Me.DataGridViewCheckBoxColumn9.DataPropertyName = "Pool5"
        Me.DataGridViewCheckBoxColumn9.HeaderText = "Pool 5"
        Me.DataGridViewCheckBoxColumn9.Name = "DataGridViewCheckBoxColumn9"
        Me.DataGridViewCheckBoxColumn9.ReadOnly = True
        Me.DataGridViewCheckBoxColumn9.Width = 50
        '
        'DataGridViewCheckBoxColumn10
        '
        Me.DataGridViewCheckBoxColumn10.DataPropertyName = "Pool6"
        Me.DataGridViewCheckBoxColumn10.HeaderText = "Pool 6"
        Me.DataGridViewCheckBoxColumn10.Name = "DataGridViewCheckBoxColumn10"
        Me.DataGridViewCheckBoxColumn10.ReadOnly = True
        Me.DataGridViewCheckBoxColumn10.Width = 50
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.Button13)
        Me.GroupBox23.Controls.Add(Me.Button12)
        Me.GroupBox23.Controls.Add(Me.Pool6NameLabel1)
        Me.GroupBox23.Controls.Add(Me.Pool6CheckBox)
        Me.GroupBox23.Controls.Add(Me.Pool5NameLabel2)
        Me.GroupBox23.Controls.Add(Me.Pool5CheckBox)
        Me.GroupBox23.Controls.Add(Me.Pool4NameLabel2)
        Me.GroupBox23.Controls.Add(Me.Pool4CheckBox)
        Me.GroupBox23.Controls.Add(Me.Pool3NameLabel2)
        Me.GroupBox23.Controls.Add(Me.Pool3CheckBox)
        Me.GroupBox23.Controls.Add(Me.Pool2NameLabel2)
        Me.GroupBox23.Controls.Add(Me.Pool2CheckBox)
        Me.GroupBox23.Controls.Add(Me.Pool1NameLabel2)
        Me.GroupBox23.Controls.Add(Me.Pool1CheckBox)
        Me.GroupBox23.Controls.Add(Me.NomCheckBox)
        Me.GroupBox23.Controls.Add(Me.SpecialTextBox)
        Me.GroupBox23.Controls.Add(Me.EntrySpecialCaptionLabel)
        Me.GroupBox23.Controls.Add(Me.TeamTextBox)
        Me.GroupBox23.Controls.Add(Me.EntryTeamCaptionLabel)
        Me.GroupBox23.Controls.Add(Me.SexTextBox1)
        Me.GroupBox23.Controls.Add(Me.EntrySexCaptionLabel)
        Me.GroupBox23.Controls.Add(Me.BirdColourTextBox)
        Me.GroupBox23.Controls.Add(Me.EntryColourCaptionLabel)
        Me.GroupBox23.Controls.Add(Me.BandNoTextBox1)
        Me.GroupBox23.Controls.Add(Me.EntryBandCaptionLabel)
        Me.GroupBox23.Location = New System.Drawing.Point(346, 264)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(400, 220)
        Me.GroupBox23.TabIndex = 16
        Me.GroupBox23.Text = "Entry"
        '
        'EntryBandCaptionLabel
        '
        Me.EntryBandCaptionLabel.AutoSize = True
        Me.EntryBandCaptionLabel.Location = New System.Drawing.Point(8, 23)
        Me.EntryBandCaptionLabel.Name = "EntryBandCaptionLabel"
        Me.EntryBandCaptionLabel.TabIndex = 0
        Me.EntryBandCaptionLabel.Text = "Band"
        '
        'BandNoTextBox1
        '
        Me.BandNoTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RacesRacesFlownBindingSource, "BandNo", True))
        Me.BandNoTextBox1.ReadOnly = True
        Me.BandNoTextBox1.Location = New System.Drawing.Point(60, 20)
        Me.BandNoTextBox1.Name = "BandNoTextBox1"
        Me.BandNoTextBox1.Size = New System.Drawing.Size(130, 20)
        Me.BandNoTextBox1.TabIndex = 1
        '
        'EntryColourCaptionLabel
        '
        Me.EntryColourCaptionLabel.AutoSize = True
        Me.EntryColourCaptionLabel.Location = New System.Drawing.Point(200, 23)
        Me.EntryColourCaptionLabel.Name = "EntryColourCaptionLabel"
        Me.EntryColourCaptionLabel.TabIndex = 2
        Me.EntryColourCaptionLabel.Text = "Colour"
        '
        'BirdColourTextBox
        '
        Me.BirdColourTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RacesRacesFlownBindingSource, "BirdColour", True))
        Me.BirdColourTextBox.ReadOnly = True
        Me.BirdColourTextBox.Location = New System.Drawing.Point(245, 20)
        Me.BirdColourTextBox.Name = "BirdColourTextBox"
        Me.BirdColourTextBox.Size = New System.Drawing.Size(50, 20)
        Me.BirdColourTextBox.TabIndex = 3
        '
        'EntrySexCaptionLabel
        '
        Me.EntrySexCaptionLabel.AutoSize = True
        Me.EntrySexCaptionLabel.Location = New System.Drawing.Point(305, 23)
        Me.EntrySexCaptionLabel.Name = "EntrySexCaptionLabel"
        Me.EntrySexCaptionLabel.TabIndex = 4
        Me.EntrySexCaptionLabel.Text = "Sex"
        '
        'SexTextBox1
        '
        Me.SexTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RacesRacesFlownBindingSource, "Sex", True))
        Me.SexTextBox1.ReadOnly = True
        Me.SexTextBox1.Location = New System.Drawing.Point(335, 20)
        Me.SexTextBox1.Name = "SexTextBox1"
        Me.SexTextBox1.Size = New System.Drawing.Size(55, 20)
        Me.SexTextBox1.TabIndex = 5
        '
        'EntryTeamCaptionLabel
        '
        Me.EntryTeamCaptionLabel.AutoSize = True
        Me.EntryTeamCaptionLabel.Location = New System.Drawing.Point(8, 49)
        Me.EntryTeamCaptionLabel.Name = "EntryTeamCaptionLabel"
        Me.EntryTeamCaptionLabel.TabIndex = 6
        Me.EntryTeamCaptionLabel.Text = "Team"
        '
        'TeamTextBox
        '
        Me.TeamTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RacesRacesFlownBindingSource, "Team", True))
        Me.TeamTextBox.MaxLength = 30
        Me.TeamTextBox.Location = New System.Drawing.Point(60, 46)
        Me.TeamTextBox.Name = "TeamTextBox"
        Me.TeamTextBox.Size = New System.Drawing.Size(130, 20)
        Me.TeamTextBox.TabIndex = 7
        '
        'EntrySpecialCaptionLabel
        '
        Me.EntrySpecialCaptionLabel.AutoSize = True
        Me.EntrySpecialCaptionLabel.Location = New System.Drawing.Point(200, 49)
        Me.EntrySpecialCaptionLabel.Name = "EntrySpecialCaptionLabel"
        Me.EntrySpecialCaptionLabel.TabIndex = 8
        Me.EntrySpecialCaptionLabel.Text = "Special"
        '
        'SpecialTextBox
        '
        Me.SpecialTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RacesRacesFlownBindingSource, "Special", True))
        Me.SpecialTextBox.MaxLength = 30
        Me.SpecialTextBox.Location = New System.Drawing.Point(245, 46)
        Me.SpecialTextBox.Name = "SpecialTextBox"
        Me.SpecialTextBox.Size = New System.Drawing.Size(145, 20)
        Me.SpecialTextBox.TabIndex = 9
        '
        'NomCheckBox
        '
        Me.NomCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.RacesRacesFlownBindingSource, "Nom", True))
        Me.NomCheckBox.AutoSize = True
        Me.NomCheckBox.UseVisualStyleBackColor = True
        Me.NomCheckBox.Location = New System.Drawing.Point(8, 76)
        Me.NomCheckBox.Name = "NomCheckBox"
        Me.NomCheckBox.TabIndex = 10
        Me.NomCheckBox.Text = "Nominated"
        '
        'Pool1CheckBox
        '
        Me.Pool1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.RacesRacesFlownBindingSource, "Pool1", True))
        Me.Pool1CheckBox.AutoSize = True
        Me.Pool1CheckBox.UseVisualStyleBackColor = True
        Me.Pool1CheckBox.Location = New System.Drawing.Point(8, 102)
        Me.Pool1CheckBox.Name = "Pool1CheckBox"
        Me.Pool1CheckBox.TabIndex = 11
        Me.Pool1CheckBox.Text = "Pool 1"
        '
        'Pool1NameLabel2
        '
        Me.Pool1NameLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FancierInfoBindingSource1, "Pool1Name", True))
        Me.Pool1NameLabel2.AutoSize = True
        Me.Pool1NameLabel2.Location = New System.Drawing.Point(75, 103)
        Me.Pool1NameLabel2.Name = "Pool1NameLabel2"
        Me.Pool1NameLabel2.TabIndex = 12
        '
        'Pool2CheckBox
        '
        Me.Pool2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.RacesRacesFlownBindingSource, "Pool2", True))
        Me.Pool2CheckBox.AutoSize = True
        Me.Pool2CheckBox.UseVisualStyleBackColor = True
        Me.Pool2CheckBox.Location = New System.Drawing.Point(8, 126)
        Me.Pool2CheckBox.Name = "Pool2CheckBox"
        Me.Pool2CheckBox.TabIndex = 13
        Me.Pool2CheckBox.Text = "Pool 2"
        '
        'Pool2NameLabel2
        '
        Me.Pool2NameLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FancierInfoBindingSource1, "Pool2Name", True))
        Me.Pool2NameLabel2.AutoSize = True
        Me.Pool2NameLabel2.Location = New System.Drawing.Point(75, 127)
        Me.Pool2NameLabel2.Name = "Pool2NameLabel2"
        Me.Pool2NameLabel2.TabIndex = 14
        '
        'Pool3CheckBox
        '
        Me.Pool3CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.RacesRacesFlownBindingSource, "Pool3", True))
        Me.Pool3CheckBox.AutoSize = True
        Me.Pool3CheckBox.UseVisualStyleBackColor = True
        Me.Pool3CheckBox.Location = New System.Drawing.Point(8, 150)
        Me.Pool3CheckBox.Name = "Pool3CheckBox"
        Me.Pool3CheckBox.TabIndex = 15
        Me.Pool3CheckBox.Text = "Pool 3"
        '
        'Pool3NameLabel2
        '
        Me.Pool3NameLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FancierInfoBindingSource1, "Pool3Name", True))
        Me.Pool3NameLabel2.AutoSize = True
        Me.Pool3NameLabel2.Location = New System.Drawing.Point(75, 151)
        Me.Pool3NameLabel2.Name = "Pool3NameLabel2"
        Me.Pool3NameLabel2.TabIndex = 16
        '
        'Pool4CheckBox
        '
        Me.Pool4CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.RacesRacesFlownBindingSource, "Pool4", True))
        Me.Pool4CheckBox.AutoSize = True
        Me.Pool4CheckBox.UseVisualStyleBackColor = True
        Me.Pool4CheckBox.Location = New System.Drawing.Point(200, 102)
        Me.Pool4CheckBox.Name = "Pool4CheckBox"
        Me.Pool4CheckBox.TabIndex = 17
        Me.Pool4CheckBox.Text = "Pool 4"
        '
        'Pool4NameLabel2
        '
        Me.Pool4NameLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FancierInfoBindingSource1, "Pool4Name", True))
        Me.Pool4NameLabel2.AutoSize = True
        Me.Pool4NameLabel2.Location = New System.Drawing.Point(267, 103)
        Me.Pool4NameLabel2.Name = "Pool4NameLabel2"
        Me.Pool4NameLabel2.TabIndex = 18
        '
        'Pool5CheckBox
        '
        Me.Pool5CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.RacesRacesFlownBindingSource, "Pool5", True))
        Me.Pool5CheckBox.AutoSize = True
        Me.Pool5CheckBox.UseVisualStyleBackColor = True
        Me.Pool5CheckBox.Location = New System.Drawing.Point(200, 126)
        Me.Pool5CheckBox.Name = "Pool5CheckBox"
        Me.Pool5CheckBox.TabIndex = 19
        Me.Pool5CheckBox.Text = "Pool 5"
        '
        'Pool5NameLabel2
        '
        Me.Pool5NameLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FancierInfoBindingSource1, "Pool5Name", True))
        Me.Pool5NameLabel2.AutoSize = True
        Me.Pool5NameLabel2.Location = New System.Drawing.Point(267, 127)
        Me.Pool5NameLabel2.Name = "Pool5NameLabel2"
        Me.Pool5NameLabel2.TabIndex = 20
        '
        'Pool6CheckBox
        '
        Me.Pool6CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.RacesRacesFlownBindingSource, "Pool6", True))
        Me.Pool6CheckBox.AutoSize = True
        Me.Pool6CheckBox.UseVisualStyleBackColor = True
        Me.Pool6CheckBox.Location = New System.Drawing.Point(200, 150)
        Me.Pool6CheckBox.Name = "Pool6CheckBox"
        Me.Pool6CheckBox.TabIndex = 21
        Me.Pool6CheckBox.Text = "Pool 6"
        '
        'Pool6NameLabel1
        '
        Me.Pool6NameLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FancierInfoBindingSource1, "Pool6Name", True))
        Me.Pool6NameLabel1.AutoSize = True
        Me.Pool6NameLabel1.Location = New System.Drawing.Point(267, 151)
        Me.Pool6NameLabel1.Name = "Pool6NameLabel1"
        Me.Pool6NameLabel1.TabIndex = 22
        '
        'Button12
        '
        Me.Button12.UseVisualStyleBackColor = True
        Me.Button12.Location = New System.Drawing.Point(8, 186)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(110, 25)
        Me.Button12.TabIndex = 23
        Me.Button12.Text = "Remove Entry"
        '
        'Button13
        '
        Me.Button13.UseVisualStyleBackColor = True
        Me.Button13.Location = New System.Drawing.Point(280, 186)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(110, 25)
        Me.Button13.TabIndex = 24
        Me.Button13.Text = "Save Entry"
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.Button14)
        Me.GroupBox24.Controls.Add(Me.TotBirdsEnteredTxt)
        Me.GroupBox24.Controls.Add(Me.Label14)
        Me.GroupBox24.Location = New System.Drawing.Point(754, 264)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(214, 96)
        Me.GroupBox24.TabIndex = 17
        Me.GroupBox24.Text = "Entered"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(8, 23)
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "Birds Entered"
        '
        'TotBirdsEnteredTxt
        '
        Me.TotBirdsEnteredTxt.ReadOnly = True
        Me.TotBirdsEnteredTxt.Location = New System.Drawing.Point(110, 20)
        Me.TotBirdsEnteredTxt.Name = "TotBirdsEnteredTxt"
        Me.TotBirdsEnteredTxt.Size = New System.Drawing.Size(96, 20)
        Me.TotBirdsEnteredTxt.TabIndex = 1
        '
        'Button14
        '
        Me.Button14.UseVisualStyleBackColor = True
        Me.Button14.Location = New System.Drawing.Point(8, 56)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(198, 25)
        Me.Button14.TabIndex = 2
        Me.Button14.Text = "Print Entry Form"
        '
        'BirdsInRaceCaptionLabel
        '
        Me.BirdsInRaceCaptionLabel.AutoSize = True
        Me.BirdsInRaceCaptionLabel.Location = New System.Drawing.Point(754, 373)
        Me.BirdsInRaceCaptionLabel.Name = "BirdsInRaceCaptionLabel"
        Me.BirdsInRaceCaptionLabel.TabIndex = 18
        Me.BirdsInRaceCaptionLabel.Text = "Birds In Race"
        '
        'BirdsInRaceTxt
        '
        Me.BirdsInRaceTxt.Location = New System.Drawing.Point(840, 370)
        Me.BirdsInRaceTxt.Name = "BirdsInRaceTxt"
        Me.BirdsInRaceTxt.Size = New System.Drawing.Size(60, 20)
        Me.BirdsInRaceTxt.TabIndex = 19
        '
        'Button11
        '
        Me.Button11.UseVisualStyleBackColor = True
        Me.Button11.Location = New System.Drawing.Point(906, 368)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(62, 23)
        Me.Button11.TabIndex = 20
        Me.Button11.Text = "Save"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(754, 405)
        Me.Label33.Name = "Label33"
        Me.Label33.TabIndex = 21
        Me.Label33.Text = "Flight No"
        '
        'RaceNoNumericUpDown
        '
        Me.RaceNoNumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.RaceNoNumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.RaceNoNumericUpDown.Location = New System.Drawing.Point(840, 402)
        Me.RaceNoNumericUpDown.Name = "RaceNoNumericUpDown"
        Me.RaceNoNumericUpDown.Size = New System.Drawing.Size(60, 20)
        Me.RaceNoNumericUpDown.TabIndex = 22
        '
        'AddFomLiveButton
        '
        Me.AddFomLiveButton.UseVisualStyleBackColor = True
        Me.AddFomLiveButton.Location = New System.Drawing.Point(754, 430)
        Me.AddFomLiveButton.Name = "AddFomLiveButton"
        Me.AddFomLiveButton.Size = New System.Drawing.Size(214, 25)
        Me.AddFomLiveButton.TabIndex = 23
        Me.AddFomLiveButton.Text = "Add From Live"
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.DataGridView2)
        Me.GroupBox25.Controls.Add(Me.CheckBox3)
        Me.GroupBox25.Location = New System.Drawing.Point(346, 490)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(622, 116)
        Me.GroupBox25.TabIndex = 24
        Me.GroupBox25.Text = "Bird's Races"
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Checked = True
        Me.CheckBox3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox3.UseVisualStyleBackColor = True
        Me.CheckBox3.Location = New System.Drawing.Point(8, 18)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.TabIndex = 0
        Me.CheckBox3.Text = "Show"
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35})
        Me.DataGridView2.DataSource = Me.RacesFlownBindingSource
        Me.DataGridView2.MultiSelect = False
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView2.Location = New System.Drawing.Point(8, 40)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(606, 70)
        Me.DataGridView2.TabIndex = 1
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "RaceName"
        Me.DataGridViewTextBoxColumn34.HeaderText = "Race"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        Me.DataGridViewTextBoxColumn34.Width = 300
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "RaceDate"
        Me.DataGridViewTextBoxColumn35.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        Me.DataGridViewTextBoxColumn35.Width = 150
        Me.ToolTip1.SetToolTip(Me.TextBox2, "Band No of a bird to find")
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.TemperatureTextBox1)
        Me.TabPage6.Controls.Add(Me.HistoryTemperatureCaptionLabel)
        Me.TabPage6.Controls.Add(Me.DistanceTextBox)
        Me.TabPage6.Controls.Add(Me.HistoryDistanceCaptionLabel)
        Me.TabPage6.Controls.Add(Me.RaceDateTextBox1)
        Me.TabPage6.Controls.Add(Me.HistoryDateCaptionLabel)
        Me.TabPage6.Controls.Add(Me.RaceHistoryDataGridView)
        Me.TabPage6.Controls.Add(Me.GetRaceHistoryBtn)
        Me.TabPage6.Controls.Add(Me.RaceNameComboBox)
        Me.TabPage6.Controls.Add(Me.HistoryRaceCaptionLabel)
        Me.TabPage6.Controls.Add(Me.GroupBox26)
        Me.TabPage6.Controls.Add(Me.BirdColourTextBox1)
        Me.TabPage6.Controls.Add(Me.SexTextBox2)
        Me.TabPage6.Controls.Add(Me.BirdNameTextBox1)
        Me.TabPage6.Controls.Add(Me.BandNoTextBox2)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(976, 612)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Results"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'BandNoTextBox2
        '
        Me.BandNoTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BirdsBindingSource1, "BandNo", True))
        Me.BandNoTextBox2.Location = New System.Drawing.Point(8, 10)
        Me.BandNoTextBox2.Name = "BandNoTextBox2"
        Me.BandNoTextBox2.ReadOnly = True
        Me.BandNoTextBox2.Size = New System.Drawing.Size(110, 20)
        Me.BandNoTextBox2.TabIndex = 0
        '
        'BirdNameTextBox1
        '
        Me.BirdNameTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BirdsBindingSource1, "BirdName", True))
        Me.BirdNameTextBox1.Location = New System.Drawing.Point(124, 10)
        Me.BirdNameTextBox1.Name = "BirdNameTextBox1"
        Me.BirdNameTextBox1.ReadOnly = True
        Me.BirdNameTextBox1.Size = New System.Drawing.Size(180, 20)
        Me.BirdNameTextBox1.TabIndex = 1
        '
        'SexTextBox2
        '
        Me.SexTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BirdsBindingSource1, "Sex", True))
        Me.SexTextBox2.Location = New System.Drawing.Point(310, 10)
        Me.SexTextBox2.Name = "SexTextBox2"
        Me.SexTextBox2.ReadOnly = True
        Me.SexTextBox2.Size = New System.Drawing.Size(30, 20)
        Me.SexTextBox2.TabIndex = 2
        '
        'BirdColourTextBox1
        '
        Me.BirdColourTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BirdsBindingSource1, "BirdColour", True))
        Me.BirdColourTextBox1.Location = New System.Drawing.Point(346, 10)
        Me.BirdColourTextBox1.Name = "BirdColourTextBox1"
        Me.BirdColourTextBox1.ReadOnly = True
        Me.BirdColourTextBox1.Size = New System.Drawing.Size(60, 20)
        Me.BirdColourTextBox1.TabIndex = 3
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.TemperatureTextBox)
        Me.GroupBox26.Controls.Add(Me.FlownTemperatureCaptionLabel)
        Me.GroupBox26.Controls.Add(Me.WeatherTextBox1)
        Me.GroupBox26.Controls.Add(Me.FlownWeatherCaptionLabel)
        Me.GroupBox26.Controls.Add(Me.UnionPosTextBox)
        Me.GroupBox26.Controls.Add(Me.FlownUnionPosCaptionLabel)
        Me.GroupBox26.Controls.Add(Me.FedPosTextBox)
        Me.GroupBox26.Controls.Add(Me.FlownFedPosCaptionLabel)
        Me.GroupBox26.Controls.Add(Me.ClubPosTextBox)
        Me.GroupBox26.Controls.Add(Me.FlownClubPosCaptionLabel)
        Me.GroupBox26.Controls.Add(Me.LoftPosTextBox)
        Me.GroupBox26.Controls.Add(Me.FlownLoftPosCaptionLabel)
        Me.GroupBox26.Controls.Add(Me.VelocityTextBox)
        Me.GroupBox26.Controls.Add(Me.FlownVelocityCaptionLabel)
        Me.GroupBox26.Controls.Add(Me.RaceDistanceTextBox)
        Me.GroupBox26.Controls.Add(Me.FlownDistanceCaptionLabel)
        Me.GroupBox26.Controls.Add(Me.RaceDateTextBox)
        Me.GroupBox26.Controls.Add(Me.FlownDateCaptionLabel)
        Me.GroupBox26.Controls.Add(Me.RaceNameTextBox)
        Me.GroupBox26.Controls.Add(Me.FlownRaceCaptionLabel)
        Me.GroupBox26.Controls.Add(Me.RacesFlownDataGridView)
        Me.GroupBox26.Location = New System.Drawing.Point(8, 38)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(560, 568)
        Me.GroupBox26.TabIndex = 4
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "Races Flown"
        '
        'RacesFlownDataGridView
        '
        Me.RacesFlownDataGridView.AllowUserToAddRows = False
        Me.RacesFlownDataGridView.AllowUserToDeleteRows = False
        Me.RacesFlownDataGridView.DataSource = Me.RacesFlownBindingSource
        Me.RacesFlownDataGridView.Location = New System.Drawing.Point(8, 18)
        Me.RacesFlownDataGridView.Name = "RacesFlownDataGridView"
        Me.RacesFlownDataGridView.ReadOnly = True
        Me.RacesFlownDataGridView.Size = New System.Drawing.Size(544, 360)
        Me.RacesFlownDataGridView.TabIndex = 0
        '
        'FlownRaceCaptionLabel
        '
        Me.FlownRaceCaptionLabel.AutoSize = True
        Me.FlownRaceCaptionLabel.Location = New System.Drawing.Point(8, 395)
        Me.FlownRaceCaptionLabel.Name = "FlownRaceCaptionLabel"
        Me.FlownRaceCaptionLabel.TabIndex = 1
        Me.FlownRaceCaptionLabel.Text = "Race:"
        '
        'RaceNameTextBox
        '
        Me.RaceNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RacesFlownBindingSource, "RaceName", True))
        Me.RaceNameTextBox.Location = New System.Drawing.Point(82, 392)
        Me.RaceNameTextBox.Name = "RaceNameTextBox"
        Me.RaceNameTextBox.ReadOnly = True
        Me.RaceNameTextBox.Size = New System.Drawing.Size(180, 20)
        Me.RaceNameTextBox.TabIndex = 2
        '
        'FlownDateCaptionLabel
        '
        Me.FlownDateCaptionLabel.AutoSize = True
        Me.FlownDateCaptionLabel.Location = New System.Drawing.Point(280, 395)
        Me.FlownDateCaptionLabel.Name = "FlownDateCaptionLabel"
        Me.FlownDateCaptionLabel.TabIndex = 3
        Me.FlownDateCaptionLabel.Text = "Date:"
        '
        'RaceDateTextBox
        '
        Me.RaceDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RacesFlownBindingSource, "RaceDate", True))
        Me.RaceDateTextBox.Location = New System.Drawing.Point(354, 392)
        Me.RaceDateTextBox.Name = "RaceDateTextBox"
        Me.RaceDateTextBox.ReadOnly = True
        Me.RaceDateTextBox.Size = New System.Drawing.Size(180, 20)
        Me.RaceDateTextBox.TabIndex = 4
        '
        'FlownDistanceCaptionLabel
        '
        Me.FlownDistanceCaptionLabel.AutoSize = True
        Me.FlownDistanceCaptionLabel.Location = New System.Drawing.Point(8, 421)
        Me.FlownDistanceCaptionLabel.Name = "FlownDistanceCaptionLabel"
        Me.FlownDistanceCaptionLabel.TabIndex = 5
        Me.FlownDistanceCaptionLabel.Text = "Distance:"
        '
        'RaceDistanceTextBox
        '
        Me.RaceDistanceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RacesFlownBindingSource, "Distance", True))
        Me.RaceDistanceTextBox.Location = New System.Drawing.Point(82, 418)
        Me.RaceDistanceTextBox.Name = "RaceDistanceTextBox"
        Me.RaceDistanceTextBox.Size = New System.Drawing.Size(180, 20)
        Me.RaceDistanceTextBox.TabIndex = 6
        '
        'FlownVelocityCaptionLabel
        '
        Me.FlownVelocityCaptionLabel.AutoSize = True
        Me.FlownVelocityCaptionLabel.Location = New System.Drawing.Point(280, 421)
        Me.FlownVelocityCaptionLabel.Name = "FlownVelocityCaptionLabel"
        Me.FlownVelocityCaptionLabel.TabIndex = 7
        Me.FlownVelocityCaptionLabel.Text = "Velocity:"
        '
        'VelocityTextBox
        '
        Me.VelocityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RacesFlownBindingSource, "Velocity", True))
        Me.VelocityTextBox.Location = New System.Drawing.Point(354, 418)
        Me.VelocityTextBox.Name = "VelocityTextBox"
        Me.VelocityTextBox.Size = New System.Drawing.Size(180, 20)
        Me.VelocityTextBox.TabIndex = 8
        '
        'FlownLoftPosCaptionLabel
        '
        Me.FlownLoftPosCaptionLabel.AutoSize = True
        Me.FlownLoftPosCaptionLabel.Location = New System.Drawing.Point(8, 447)
        Me.FlownLoftPosCaptionLabel.Name = "FlownLoftPosCaptionLabel"
        Me.FlownLoftPosCaptionLabel.TabIndex = 9
        Me.FlownLoftPosCaptionLabel.Text = "Loft Pos:"
        '
        'LoftPosTextBox
        '
        Me.LoftPosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RacesFlownBindingSource, "LoftPos", True))
        Me.LoftPosTextBox.Location = New System.Drawing.Point(82, 444)
        Me.LoftPosTextBox.Name = "LoftPosTextBox"
        Me.LoftPosTextBox.Size = New System.Drawing.Size(180, 20)
        Me.LoftPosTextBox.TabIndex = 10
        '
        'FlownClubPosCaptionLabel
        '
        Me.FlownClubPosCaptionLabel.AutoSize = True
        Me.FlownClubPosCaptionLabel.Location = New System.Drawing.Point(280, 447)
        Me.FlownClubPosCaptionLabel.Name = "FlownClubPosCaptionLabel"
        Me.FlownClubPosCaptionLabel.TabIndex = 11
        Me.FlownClubPosCaptionLabel.Text = "Club Pos:"
        '
        'ClubPosTextBox
        '
        Me.ClubPosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RacesFlownBindingSource, "ClubPos", True))
        Me.ClubPosTextBox.Location = New System.Drawing.Point(354, 444)
        Me.ClubPosTextBox.Name = "ClubPosTextBox"
        Me.ClubPosTextBox.Size = New System.Drawing.Size(180, 20)
        Me.ClubPosTextBox.TabIndex = 12
        '
        'FlownFedPosCaptionLabel
        '
        Me.FlownFedPosCaptionLabel.AutoSize = True
        Me.FlownFedPosCaptionLabel.Location = New System.Drawing.Point(8, 473)
        Me.FlownFedPosCaptionLabel.Name = "FlownFedPosCaptionLabel"
        Me.FlownFedPosCaptionLabel.TabIndex = 13
        Me.FlownFedPosCaptionLabel.Text = "Fed Pos:"
        '
        'FedPosTextBox
        '
        Me.FedPosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RacesFlownBindingSource, "FedPos", True))
        Me.FedPosTextBox.Location = New System.Drawing.Point(82, 470)
        Me.FedPosTextBox.Name = "FedPosTextBox"
        Me.FedPosTextBox.Size = New System.Drawing.Size(180, 20)
        Me.FedPosTextBox.TabIndex = 14
        '
        'FlownUnionPosCaptionLabel
        '
        Me.FlownUnionPosCaptionLabel.AutoSize = True
        Me.FlownUnionPosCaptionLabel.Location = New System.Drawing.Point(280, 473)
        Me.FlownUnionPosCaptionLabel.Name = "FlownUnionPosCaptionLabel"
        Me.FlownUnionPosCaptionLabel.TabIndex = 15
        Me.FlownUnionPosCaptionLabel.Text = "Union Pos:"
        '
        'UnionPosTextBox
        '
        Me.UnionPosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RacesFlownBindingSource, "UnionPos", True))
        Me.UnionPosTextBox.Location = New System.Drawing.Point(354, 470)
        Me.UnionPosTextBox.Name = "UnionPosTextBox"
        Me.UnionPosTextBox.Size = New System.Drawing.Size(180, 20)
        Me.UnionPosTextBox.TabIndex = 16
        '
        'FlownWeatherCaptionLabel
        '
        Me.FlownWeatherCaptionLabel.AutoSize = True
        Me.FlownWeatherCaptionLabel.Location = New System.Drawing.Point(8, 499)
        Me.FlownWeatherCaptionLabel.Name = "FlownWeatherCaptionLabel"
        Me.FlownWeatherCaptionLabel.TabIndex = 17
        Me.FlownWeatherCaptionLabel.Text = "Weather:"
        '
        'WeatherTextBox1
        '
        Me.WeatherTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RacesFlownBindingSource, "Weather", True))
        Me.WeatherTextBox1.Location = New System.Drawing.Point(82, 496)
        Me.WeatherTextBox1.Name = "WeatherTextBox1"
        Me.WeatherTextBox1.Size = New System.Drawing.Size(180, 20)
        Me.WeatherTextBox1.TabIndex = 18
        '
        'FlownTemperatureCaptionLabel
        '
        Me.FlownTemperatureCaptionLabel.AutoSize = True
        Me.FlownTemperatureCaptionLabel.Location = New System.Drawing.Point(280, 499)
        Me.FlownTemperatureCaptionLabel.Name = "FlownTemperatureCaptionLabel"
        Me.FlownTemperatureCaptionLabel.TabIndex = 19
        Me.FlownTemperatureCaptionLabel.Text = "Temperature:"
        '
        'TemperatureTextBox
        '
        Me.TemperatureTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RacesFlownBindingSource, "Temperature", True))
        Me.TemperatureTextBox.Location = New System.Drawing.Point(354, 496)
        Me.TemperatureTextBox.Name = "TemperatureTextBox"
        Me.TemperatureTextBox.Size = New System.Drawing.Size(180, 20)
        Me.TemperatureTextBox.TabIndex = 20
        '
        'HistoryRaceCaptionLabel
        '
        Me.HistoryRaceCaptionLabel.AutoSize = True
        Me.HistoryRaceCaptionLabel.Location = New System.Drawing.Point(576, 13)
        Me.HistoryRaceCaptionLabel.Name = "HistoryRaceCaptionLabel"
        Me.HistoryRaceCaptionLabel.TabIndex = 5
        Me.HistoryRaceCaptionLabel.Text = "Race History:"
        '
        'RaceNameComboBox
        '
        Me.RaceNameComboBox.FormattingEnabled = True
        Me.RaceNameComboBox.Location = New System.Drawing.Point(660, 10)
        Me.RaceNameComboBox.Name = "RaceNameComboBox"
        Me.RaceNameComboBox.Size = New System.Drawing.Size(180, 21)
        Me.RaceNameComboBox.TabIndex = 6
        '
        'GetRaceHistoryBtn
        '
        Me.GetRaceHistoryBtn.Location = New System.Drawing.Point(846, 9)
        Me.GetRaceHistoryBtn.Name = "GetRaceHistoryBtn"
        Me.GetRaceHistoryBtn.Size = New System.Drawing.Size(122, 23)
        Me.GetRaceHistoryBtn.TabIndex = 7
        Me.GetRaceHistoryBtn.Text = "Get Race History"
        Me.GetRaceHistoryBtn.UseVisualStyleBackColor = True
        '
        'RaceHistoryDataGridView
        '
        Me.RaceHistoryDataGridView.AllowUserToAddRows = False
        Me.RaceHistoryDataGridView.AllowUserToDeleteRows = False
        Me.RaceHistoryDataGridView.DataSource = Me.RacesFlownBindingSource1
        Me.RaceHistoryDataGridView.Location = New System.Drawing.Point(576, 40)
        Me.RaceHistoryDataGridView.Name = "RaceHistoryDataGridView"
        Me.RaceHistoryDataGridView.ReadOnly = True
        Me.RaceHistoryDataGridView.Size = New System.Drawing.Size(392, 480)
        Me.RaceHistoryDataGridView.TabIndex = 8
        '
        'HistoryDateCaptionLabel
        '
        Me.HistoryDateCaptionLabel.AutoSize = True
        Me.HistoryDateCaptionLabel.Location = New System.Drawing.Point(576, 533)
        Me.HistoryDateCaptionLabel.Name = "HistoryDateCaptionLabel"
        Me.HistoryDateCaptionLabel.TabIndex = 9
        Me.HistoryDateCaptionLabel.Text = "Date:"
        '
        'RaceDateTextBox1
        '
        Me.RaceDateTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RacesFlownBindingSource1, "RaceDate", True))
        Me.RaceDateTextBox1.Location = New System.Drawing.Point(660, 530)
        Me.RaceDateTextBox1.Name = "RaceDateTextBox1"
        Me.RaceDateTextBox1.ReadOnly = True
        Me.RaceDateTextBox1.Size = New System.Drawing.Size(180, 20)
        Me.RaceDateTextBox1.TabIndex = 10
        '
        'HistoryDistanceCaptionLabel
        '
        Me.HistoryDistanceCaptionLabel.AutoSize = True
        Me.HistoryDistanceCaptionLabel.Location = New System.Drawing.Point(576, 559)
        Me.HistoryDistanceCaptionLabel.Name = "HistoryDistanceCaptionLabel"
        Me.HistoryDistanceCaptionLabel.TabIndex = 11
        Me.HistoryDistanceCaptionLabel.Text = "Distance:"
        '
        'DistanceTextBox
        '
        Me.DistanceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RacesFlownBindingSource1, "Distance", True))
        Me.DistanceTextBox.Location = New System.Drawing.Point(660, 556)
        Me.DistanceTextBox.Name = "DistanceTextBox"
        Me.DistanceTextBox.ReadOnly = True
        Me.DistanceTextBox.Size = New System.Drawing.Size(180, 20)
        Me.DistanceTextBox.TabIndex = 12
        '
        'HistoryTemperatureCaptionLabel
        '
        Me.HistoryTemperatureCaptionLabel.AutoSize = True
        Me.HistoryTemperatureCaptionLabel.Location = New System.Drawing.Point(576, 585)
        Me.HistoryTemperatureCaptionLabel.Name = "HistoryTemperatureCaptionLabel"
        Me.HistoryTemperatureCaptionLabel.TabIndex = 13
        Me.HistoryTemperatureCaptionLabel.Text = "Temperature:"
        '
        'TemperatureTextBox1
        '
        Me.TemperatureTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RacesFlownBindingSource1, "Temperature", True))
        Me.TemperatureTextBox1.Location = New System.Drawing.Point(660, 582)
        Me.TemperatureTextBox1.Name = "TemperatureTextBox1"
        Me.TemperatureTextBox1.ReadOnly = True
        Me.TemperatureTextBox1.Size = New System.Drawing.Size(180, 20)
        Me.TemperatureTextBox1.TabIndex = 14
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.RichTextBox1)
        Me.TabPage7.Controls.Add(Me.Button18)
        Me.TabPage7.Controls.Add(Me.PrintM1HistoryRprtBtn)
        Me.TabPage7.Controls.Add(Me.Button6)
        Me.TabPage7.Controls.Add(Me.Button26)
        Me.TabPage7.Controls.Add(Me.Label18)
        Me.TabPage7.Controls.Add(Me.GroupBox30)
        Me.TabPage7.Controls.Add(Me.GroupBox29)
        Me.TabPage7.Controls.Add(Me.Label17)
        Me.TabPage7.Controls.Add(Me.UpdateM1HistoryBtn)
        Me.TabPage7.Controls.Add(Me.UserClockComboBox)
        Me.TabPage7.Controls.Add(Me.Label16)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(976, 612)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Clock"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(8, 14)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(63, 13)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Clock used:"
        '
        'UserClockComboBox
        '
        Me.UserClockComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UserClockComboBox.FormattingEnabled = True
        Me.UserClockComboBox.Items.AddRange(New Object() {"Bradedex M1"})
        Me.UserClockComboBox.Location = New System.Drawing.Point(80, 10)
        Me.UserClockComboBox.Name = "UserClockComboBox"
        Me.UserClockComboBox.Size = New System.Drawing.Size(150, 21)
        Me.UserClockComboBox.TabIndex = 1
        '
        'UpdateM1HistoryBtn
        '
        Me.UpdateM1HistoryBtn.Location = New System.Drawing.Point(240, 8)
        Me.UpdateM1HistoryBtn.Name = "UpdateM1HistoryBtn"
        Me.UpdateM1HistoryBtn.Size = New System.Drawing.Size(300, 25)
        Me.UpdateM1HistoryBtn.TabIndex = 2
        Me.UpdateM1HistoryBtn.Text = "Load New Race Data From XL File"
        Me.UpdateM1HistoryBtn.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(550, 14)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(330, 13)
        Me.Label17.TabIndex = 3
        Me.Label17.Text = "Save a race from the clock as an .xlsx file, then load it here."
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.HiddenEventNoTextBox)
        Me.GroupBox29.Controls.Add(Me.M1RacesFlownDataGridView)
        Me.GroupBox29.Location = New System.Drawing.Point(8, 44)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(360, 480)
        Me.GroupBox29.TabIndex = 4
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "Races From The Clock"
        '
        'M1RacesFlownDataGridView
        '
        Me.M1RacesFlownDataGridView.AllowUserToAddRows = False
        Me.M1RacesFlownDataGridView.AllowUserToDeleteRows = False
        Me.M1RacesFlownDataGridView.AutoGenerateColumns = False
        Me.M1RacesFlownDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.EventNo})
        Me.M1RacesFlownDataGridView.DataSource = Me.M1RacesFlownBindingSource
        Me.M1RacesFlownDataGridView.Location = New System.Drawing.Point(6, 19)
        Me.M1RacesFlownDataGridView.Name = "M1RacesFlownDataGridView"
        Me.M1RacesFlownDataGridView.ReadOnly = True
        Me.M1RacesFlownDataGridView.RowHeadersWidth = 24
        Me.M1RacesFlownDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.M1RacesFlownDataGridView.Size = New System.Drawing.Size(348, 455)
        Me.M1RacesFlownDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "RaceType"
        Me.DataGridViewTextBoxColumn11.HeaderText = "RaceType"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Width = 100
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "DateFlown"
        Me.DataGridViewTextBoxColumn12.HeaderText = "DateFlown"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Width = 100
        '
        'EventNo
        '
        Me.EventNo.DataPropertyName = "EventNo"
        Me.EventNo.HeaderText = "EventNo"
        Me.EventNo.Name = "EventNo"
        Me.EventNo.ReadOnly = True
        Me.EventNo.Width = 80
        '
        'HiddenEventNoTextBox
        '
        Me.HiddenEventNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.M1RacesFlownBindingSource, "EventNo", True))
        Me.HiddenEventNoTextBox.Location = New System.Drawing.Point(290, 0)
        Me.HiddenEventNoTextBox.Name = "HiddenEventNoTextBox"
        Me.HiddenEventNoTextBox.Size = New System.Drawing.Size(60, 20)
        Me.HiddenEventNoTextBox.TabIndex = 1
        Me.HiddenEventNoTextBox.Visible = False
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.M1RaceInfoDataGridView)
        Me.GroupBox30.Location = New System.Drawing.Point(376, 44)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(592, 480)
        Me.GroupBox30.TabIndex = 5
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "Birds Clocked In The Selected Race"
        '
        'M1RaceInfoDataGridView
        '
        Me.M1RaceInfoDataGridView.AllowUserToAddRows = False
        Me.M1RaceInfoDataGridView.AllowUserToDeleteRows = False
        Me.M1RaceInfoDataGridView.AutoGenerateColumns = False
        Me.M1RaceInfoDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21})
        Me.M1RaceInfoDataGridView.DataSource = Me.M1RacesFlownM1RaceInfoBindingSource
        Me.M1RaceInfoDataGridView.Location = New System.Drawing.Point(6, 19)
        Me.M1RaceInfoDataGridView.Name = "M1RaceInfoDataGridView"
        Me.M1RaceInfoDataGridView.ReadOnly = True
        Me.M1RaceInfoDataGridView.RowHeadersWidth = 24
        Me.M1RaceInfoDataGridView.Size = New System.Drawing.Size(580, 455)
        Me.M1RaceInfoDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "BandNo"
        Me.DataGridViewTextBoxColumn16.HeaderText = "BandNo"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Width = 130
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "ClockDate"
        Me.DataGridViewTextBoxColumn17.HeaderText = "ClockDate"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Width = 90
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "ClockTime"
        Me.DataGridViewTextBoxColumn18.HeaderText = "ClockTime"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Width = 90
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "Colour"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Colour"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Width = 70
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "Sex"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Sex"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Width = 50
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "Position"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Position"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.Width = 70
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(376, 44)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(592, 480)
        Me.RichTextBox1.TabIndex = 11
        Me.RichTextBox1.Text = ""
        Me.RichTextBox1.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(8, 568)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(400, 13)
        Me.Label18.TabIndex = 10
        Me.Label18.Text = "Select a race to see the birds clocked in it; Delete removes the race with its birds."
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(8, 534)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(160, 25)
        Me.Button26.TabIndex = 6
        Me.Button26.Text = "Delete Selected Race"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(176, 534)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(160, 25)
        Me.Button6.TabIndex = 7
        Me.Button6.Text = "Print Selected Race"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'PrintM1HistoryRprtBtn
        '
        Me.PrintM1HistoryRprtBtn.Location = New System.Drawing.Point(344, 534)
        Me.PrintM1HistoryRprtBtn.Name = "PrintM1HistoryRprtBtn"
        Me.PrintM1HistoryRprtBtn.Size = New System.Drawing.Size(160, 25)
        Me.PrintM1HistoryRprtBtn.TabIndex = 8
        Me.PrintM1HistoryRprtBtn.Text = "Print Clock History"
        Me.PrintM1HistoryRprtBtn.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(808, 534)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(160, 25)
        Me.Button18.TabIndex = 9
        Me.Button18.Text = "How To Load A Race"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'OpenFileDialog4
        '
        Me.OpenFileDialog4.Filter = "Excel files|*.xlsx|All files|*.*"
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.GroupBox33)
        Me.TabPage8.Controls.Add(Me.GroupBox32)
        Me.TabPage8.Controls.Add(Me.GroupBox31)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(976, 612)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Pairs and Stock Birds"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.DeletePairBtn)
        Me.GroupBox31.Controls.Add(Me.ChangePairNameBtn)
        Me.GroupBox31.Controls.Add(Me.AddPairBtn)
        Me.GroupBox31.Controls.Add(Me.HiddenPairNameTextBox)
        Me.GroupBox31.Controls.Add(Me.HiddenPairIdTextBox)
        Me.GroupBox31.Controls.Add(Me.PairNotesTextBox)
        Me.GroupBox31.Controls.Add(Me.PairNotesCaptionLabel)
        Me.GroupBox31.Controls.Add(Me.FancierPairRatingTextBox)
        Me.GroupBox31.Controls.Add(Me.PairRatingCaptionLabel)
        Me.GroupBox31.Controls.Add(Me.PairedDateTextBox)
        Me.GroupBox31.Controls.Add(Me.PairedDateCaptionLabel)
        Me.GroupBox31.Controls.Add(Me.HenRingNoTextBox)
        Me.GroupBox31.Controls.Add(Me.PairHenCaptionLabel)
        Me.GroupBox31.Controls.Add(Me.CockRingNoTextBox)
        Me.GroupBox31.Controls.Add(Me.PairCockCaptionLabel)
        Me.GroupBox31.Controls.Add(Me.PairsDataGridView)
        Me.GroupBox31.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(600, 300)
        Me.GroupBox31.TabIndex = 0
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "Pairs"
        '
        'PairsDataGridView
        '
        Me.PairsDataGridView.AllowUserToAddRows = False
        Me.PairsDataGridView.AllowUserToDeleteRows = False
        Me.PairsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PairsDataGridView.DataSource = Me.PairsBindingSource
        Me.PairsDataGridView.MultiSelect = False
        Me.PairsDataGridView.ReadOnly = True
        Me.PairsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.PairsDataGridView.Location = New System.Drawing.Point(10, 20)
        Me.PairsDataGridView.Name = "PairsDataGridView"
        Me.PairsDataGridView.Size = New System.Drawing.Size(580, 150)
        Me.PairsDataGridView.TabIndex = 0
        '
        'PairCockCaptionLabel
        '
        Me.PairCockCaptionLabel.AutoSize = True
        Me.PairCockCaptionLabel.Location = New System.Drawing.Point(10, 183)
        Me.PairCockCaptionLabel.Name = "PairCockCaptionLabel"
        Me.PairCockCaptionLabel.Size = New System.Drawing.Size(40, 13)
        Me.PairCockCaptionLabel.TabIndex = 1
        Me.PairCockCaptionLabel.Text = "Cock"
        '
        'CockRingNoTextBox
        '
        Me.CockRingNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PairsBindingSource, "CockRingNo", True))
        Me.CockRingNoTextBox.ReadOnly = True
        Me.CockRingNoTextBox.Location = New System.Drawing.Point(60, 180)
        Me.CockRingNoTextBox.Name = "CockRingNoTextBox"
        Me.CockRingNoTextBox.Size = New System.Drawing.Size(130, 20)
        Me.CockRingNoTextBox.TabIndex = 2
        '
        'PairHenCaptionLabel
        '
        Me.PairHenCaptionLabel.AutoSize = True
        Me.PairHenCaptionLabel.Location = New System.Drawing.Point(200, 183)
        Me.PairHenCaptionLabel.Name = "PairHenCaptionLabel"
        Me.PairHenCaptionLabel.Size = New System.Drawing.Size(40, 13)
        Me.PairHenCaptionLabel.TabIndex = 3
        Me.PairHenCaptionLabel.Text = "Hen"
        '
        'HenRingNoTextBox
        '
        Me.HenRingNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PairsBindingSource, "HenRingNo", True))
        Me.HenRingNoTextBox.ReadOnly = True
        Me.HenRingNoTextBox.Location = New System.Drawing.Point(240, 180)
        Me.HenRingNoTextBox.Name = "HenRingNoTextBox"
        Me.HenRingNoTextBox.Size = New System.Drawing.Size(130, 20)
        Me.HenRingNoTextBox.TabIndex = 4
        '
        'PairedDateCaptionLabel
        '
        Me.PairedDateCaptionLabel.AutoSize = True
        Me.PairedDateCaptionLabel.Location = New System.Drawing.Point(380, 183)
        Me.PairedDateCaptionLabel.Name = "PairedDateCaptionLabel"
        Me.PairedDateCaptionLabel.Size = New System.Drawing.Size(40, 13)
        Me.PairedDateCaptionLabel.TabIndex = 5
        Me.PairedDateCaptionLabel.Text = "Paired"
        '
        'PairedDateTextBox
        '
        Me.PairedDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PairsBindingSource, "PairedDate", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "d"))
        Me.PairedDateTextBox.Location = New System.Drawing.Point(430, 180)
        Me.PairedDateTextBox.Name = "PairedDateTextBox"
        Me.PairedDateTextBox.Size = New System.Drawing.Size(90, 20)
        Me.PairedDateTextBox.TabIndex = 6
        '
        'PairRatingCaptionLabel
        '
        Me.PairRatingCaptionLabel.AutoSize = True
        Me.PairRatingCaptionLabel.Location = New System.Drawing.Point(10, 209)
        Me.PairRatingCaptionLabel.Name = "PairRatingCaptionLabel"
        Me.PairRatingCaptionLabel.Size = New System.Drawing.Size(40, 13)
        Me.PairRatingCaptionLabel.TabIndex = 7
        Me.PairRatingCaptionLabel.Text = "Rating"
        '
        'FancierPairRatingTextBox
        '
        Me.FancierPairRatingTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PairsBindingSource, "FancierPairRating", True))
        Me.FancierPairRatingTextBox.Location = New System.Drawing.Point(60, 206)
        Me.FancierPairRatingTextBox.Name = "FancierPairRatingTextBox"
        Me.FancierPairRatingTextBox.Size = New System.Drawing.Size(50, 20)
        Me.FancierPairRatingTextBox.TabIndex = 8
        '
        'PairNotesCaptionLabel
        '
        Me.PairNotesCaptionLabel.AutoSize = True
        Me.PairNotesCaptionLabel.Location = New System.Drawing.Point(200, 209)
        Me.PairNotesCaptionLabel.Name = "PairNotesCaptionLabel"
        Me.PairNotesCaptionLabel.Size = New System.Drawing.Size(40, 13)
        Me.PairNotesCaptionLabel.TabIndex = 9
        Me.PairNotesCaptionLabel.Text = "Notes"
        '
        'PairNotesTextBox
        '
        Me.PairNotesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PairsBindingSource, "PairNotes", True))
        Me.PairNotesTextBox.Multiline = True
        Me.PairNotesTextBox.Location = New System.Drawing.Point(240, 206)
        Me.PairNotesTextBox.Name = "PairNotesTextBox"
        Me.PairNotesTextBox.Size = New System.Drawing.Size(350, 50)
        Me.PairNotesTextBox.TabIndex = 10
        '
        'HiddenPairIdTextBox
        '
        Me.HiddenPairIdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PairsBindingSource, "PairId", True))
        Me.HiddenPairIdTextBox.Visible = False
        Me.HiddenPairIdTextBox.Location = New System.Drawing.Point(440, 266)
        Me.HiddenPairIdTextBox.Name = "HiddenPairIdTextBox"
        Me.HiddenPairIdTextBox.Size = New System.Drawing.Size(40, 20)
        Me.HiddenPairIdTextBox.TabIndex = 11
        '
        'HiddenPairNameTextBox
        '
        Me.HiddenPairNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PairsBindingSource, "PairName", True))
        Me.HiddenPairNameTextBox.Visible = False
        Me.HiddenPairNameTextBox.Location = New System.Drawing.Point(490, 266)
        Me.HiddenPairNameTextBox.Name = "HiddenPairNameTextBox"
        Me.HiddenPairNameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.HiddenPairNameTextBox.TabIndex = 12
        '
        'AddPairBtn
        '
        Me.AddPairBtn.UseVisualStyleBackColor = True
        Me.AddPairBtn.Location = New System.Drawing.Point(10, 265)
        Me.AddPairBtn.Name = "AddPairBtn"
        Me.AddPairBtn.Size = New System.Drawing.Size(90, 23)
        Me.AddPairBtn.TabIndex = 13
        Me.AddPairBtn.Text = "Add Pair"
        '
        'ChangePairNameBtn
        '
        Me.ChangePairNameBtn.UseVisualStyleBackColor = True
        Me.ChangePairNameBtn.Location = New System.Drawing.Point(106, 265)
        Me.ChangePairNameBtn.Name = "ChangePairNameBtn"
        Me.ChangePairNameBtn.Size = New System.Drawing.Size(120, 23)
        Me.ChangePairNameBtn.TabIndex = 14
        Me.ChangePairNameBtn.Text = "Change Pair Name"
        '
        'DeletePairBtn
        '
        Me.DeletePairBtn.UseVisualStyleBackColor = True
        Me.DeletePairBtn.Location = New System.Drawing.Point(232, 265)
        Me.DeletePairBtn.Name = "DeletePairBtn"
        Me.DeletePairBtn.Size = New System.Drawing.Size(90, 23)
        Me.DeletePairBtn.TabIndex = 15
        Me.DeletePairBtn.Text = "Delete Pair"
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.Chart5)
        Me.GroupBox32.Location = New System.Drawing.Point(616, 8)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(352, 300)
        Me.GroupBox32.TabIndex = 1
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "Pair Ratings"
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.Chart4)
        Me.GroupBox33.Controls.Add(Me.Chart3)
        Me.GroupBox33.Controls.Add(Me.DDDBandNoTextBox)
        Me.GroupBox33.Controls.Add(Me.DDSBandNoTextBox)
        Me.GroupBox33.Controls.Add(Me.DSDBandNoTextBox)
        Me.GroupBox33.Controls.Add(Me.DSSBandNoTextBox)
        Me.GroupBox33.Controls.Add(Me.DDBandNoTextBox)
        Me.GroupBox33.Controls.Add(Me.DSBandNoTextBox)
        Me.GroupBox33.Controls.Add(Me.SelectStockHenBtn)
        Me.GroupBox33.Controls.Add(Me.StockHenComboBox)
        Me.GroupBox33.Controls.Add(Me.SDDBandNoTextBox)
        Me.GroupBox33.Controls.Add(Me.SDSBandNoTextBox)
        Me.GroupBox33.Controls.Add(Me.SSDBandNoTextBox)
        Me.GroupBox33.Controls.Add(Me.SSSBandNoTextBox)
        Me.GroupBox33.Controls.Add(Me.SDBandNoTextBox)
        Me.GroupBox33.Controls.Add(Me.SSBandNoTextBox)
        Me.GroupBox33.Controls.Add(Me.SelectStocCockBtn)
        Me.GroupBox33.Controls.Add(Me.StockCockComboBox)
        Me.GroupBox33.Location = New System.Drawing.Point(8, 316)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(960, 290)
        Me.GroupBox33.TabIndex = 2
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "Stock Birds"
        '
        'StockCockComboBox
        '
        Me.StockCockComboBox.Location = New System.Drawing.Point(10, 21)
        Me.StockCockComboBox.Name = "StockCockComboBox"
        Me.StockCockComboBox.Size = New System.Drawing.Size(150, 21)
        Me.StockCockComboBox.TabIndex = 0
        '
        'SelectStocCockBtn
        '
        Me.SelectStocCockBtn.UseVisualStyleBackColor = True
        Me.SelectStocCockBtn.Location = New System.Drawing.Point(166, 20)
        Me.SelectStocCockBtn.Name = "SelectStocCockBtn"
        Me.SelectStocCockBtn.Size = New System.Drawing.Size(110, 23)
        Me.SelectStocCockBtn.TabIndex = 1
        Me.SelectStocCockBtn.Text = "Select Stock Cock"
        '
        'SSBandNoTextBox
        '
        Me.SSBandNoTextBox.ReadOnly = True
        Me.SSBandNoTextBox.Location = New System.Drawing.Point(10, 100)
        Me.SSBandNoTextBox.Name = "SSBandNoTextBox"
        Me.SSBandNoTextBox.Size = New System.Drawing.Size(120, 20)
        Me.SSBandNoTextBox.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.SSBandNoTextBox, "Sire of the stock cock: click to chart its ratings")
        '
        'SDBandNoTextBox
        '
        Me.SDBandNoTextBox.ReadOnly = True
        Me.SDBandNoTextBox.Location = New System.Drawing.Point(10, 205)
        Me.SDBandNoTextBox.Name = "SDBandNoTextBox"
        Me.SDBandNoTextBox.Size = New System.Drawing.Size(120, 20)
        Me.SDBandNoTextBox.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.SDBandNoTextBox, "Dam of the stock cock: click to chart its ratings")
        '
        'SSSBandNoTextBox
        '
        Me.SSSBandNoTextBox.ReadOnly = True
        Me.SSSBandNoTextBox.Location = New System.Drawing.Point(140, 70)
        Me.SSSBandNoTextBox.Name = "SSSBandNoTextBox"
        Me.SSSBandNoTextBox.Size = New System.Drawing.Size(120, 20)
        Me.SSSBandNoTextBox.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.SSSBandNoTextBox, "Sire's sire of the stock cock: click to chart its ratings")
        '
        'SSDBandNoTextBox
        '
        Me.SSDBandNoTextBox.ReadOnly = True
        Me.SSDBandNoTextBox.Location = New System.Drawing.Point(140, 125)
        Me.SSDBandNoTextBox.Name = "SSDBandNoTextBox"
        Me.SSDBandNoTextBox.Size = New System.Drawing.Size(120, 20)
        Me.SSDBandNoTextBox.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.SSDBandNoTextBox, "Sire's dam of the stock cock: click to chart its ratings")
        '
        'SDSBandNoTextBox
        '
        Me.SDSBandNoTextBox.ReadOnly = True
        Me.SDSBandNoTextBox.Location = New System.Drawing.Point(140, 180)
        Me.SDSBandNoTextBox.Name = "SDSBandNoTextBox"
        Me.SDSBandNoTextBox.Size = New System.Drawing.Size(120, 20)
        Me.SDSBandNoTextBox.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.SDSBandNoTextBox, "Dam's sire of the stock cock: click to chart its ratings")
        '
        'SDDBandNoTextBox
        '
        Me.SDDBandNoTextBox.ReadOnly = True
        Me.SDDBandNoTextBox.Location = New System.Drawing.Point(140, 235)
        Me.SDDBandNoTextBox.Name = "SDDBandNoTextBox"
        Me.SDDBandNoTextBox.Size = New System.Drawing.Size(120, 20)
        Me.SDDBandNoTextBox.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.SDDBandNoTextBox, "Dam's dam of the stock cock: click to chart its ratings")
        '
        'StockHenComboBox
        '
        Me.StockHenComboBox.Location = New System.Drawing.Point(490, 21)
        Me.StockHenComboBox.Name = "StockHenComboBox"
        Me.StockHenComboBox.Size = New System.Drawing.Size(150, 21)
        Me.StockHenComboBox.TabIndex = 8
        '
        'SelectStockHenBtn
        '
        Me.SelectStockHenBtn.UseVisualStyleBackColor = True
        Me.SelectStockHenBtn.Location = New System.Drawing.Point(646, 20)
        Me.SelectStockHenBtn.Name = "SelectStockHenBtn"
        Me.SelectStockHenBtn.Size = New System.Drawing.Size(110, 23)
        Me.SelectStockHenBtn.TabIndex = 9
        Me.SelectStockHenBtn.Text = "Select Stock Hen"
        '
        'DSBandNoTextBox
        '
        Me.DSBandNoTextBox.ReadOnly = True
        Me.DSBandNoTextBox.Location = New System.Drawing.Point(490, 100)
        Me.DSBandNoTextBox.Name = "DSBandNoTextBox"
        Me.DSBandNoTextBox.Size = New System.Drawing.Size(120, 20)
        Me.DSBandNoTextBox.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.DSBandNoTextBox, "Sire of the stock hen: click to chart its ratings")
        '
        'DDBandNoTextBox
        '
        Me.DDBandNoTextBox.ReadOnly = True
        Me.DDBandNoTextBox.Location = New System.Drawing.Point(490, 205)
        Me.DDBandNoTextBox.Name = "DDBandNoTextBox"
        Me.DDBandNoTextBox.Size = New System.Drawing.Size(120, 20)
        Me.DDBandNoTextBox.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.DDBandNoTextBox, "Dam of the stock hen: click to chart its ratings")
        '
        'DSSBandNoTextBox
        '
        Me.DSSBandNoTextBox.ReadOnly = True
        Me.DSSBandNoTextBox.Location = New System.Drawing.Point(620, 70)
        Me.DSSBandNoTextBox.Name = "DSSBandNoTextBox"
        Me.DSSBandNoTextBox.Size = New System.Drawing.Size(120, 20)
        Me.DSSBandNoTextBox.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.DSSBandNoTextBox, "Sire's sire of the stock hen: click to chart its ratings")
        '
        'DSDBandNoTextBox
        '
        Me.DSDBandNoTextBox.ReadOnly = True
        Me.DSDBandNoTextBox.Location = New System.Drawing.Point(620, 125)
        Me.DSDBandNoTextBox.Name = "DSDBandNoTextBox"
        Me.DSDBandNoTextBox.Size = New System.Drawing.Size(120, 20)
        Me.DSDBandNoTextBox.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.DSDBandNoTextBox, "Sire's dam of the stock hen: click to chart its ratings")
        '
        'DDSBandNoTextBox
        '
        Me.DDSBandNoTextBox.ReadOnly = True
        Me.DDSBandNoTextBox.Location = New System.Drawing.Point(620, 180)
        Me.DDSBandNoTextBox.Name = "DDSBandNoTextBox"
        Me.DDSBandNoTextBox.Size = New System.Drawing.Size(120, 20)
        Me.DDSBandNoTextBox.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.DDSBandNoTextBox, "Dam's sire of the stock hen: click to chart its ratings")
        '
        'DDDBandNoTextBox
        '
        Me.DDDBandNoTextBox.ReadOnly = True
        Me.DDDBandNoTextBox.Location = New System.Drawing.Point(620, 235)
        Me.DDDBandNoTextBox.Name = "DDDBandNoTextBox"
        Me.DDDBandNoTextBox.Size = New System.Drawing.Size(120, 20)
        Me.DDDBandNoTextBox.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.DDDBandNoTextBox, "Dam's dam of the stock hen: click to chart its ratings")
        'Chart3
        '
        ChartArea3.Name = "ChartArea1"
        Me.Chart3.ChartAreas.Add(ChartArea3)
        Me.Chart3.Location = New System.Drawing.Point(270, 50)
        Me.Chart3.Name = "Chart3"
        Series3.ChartArea = "ChartArea1"
        Series3.Name = "Series1"
        Me.Chart3.Series.Add(Series3)
        Me.Chart3.Size = New System.Drawing.Size(210, 230)
        Me.Chart3.TabIndex = 20
        '
        'Chart4
        '
        ChartArea4.Name = "ChartArea1"
        Me.Chart4.ChartAreas.Add(ChartArea4)
        Me.Chart4.Location = New System.Drawing.Point(750, 50)
        Me.Chart4.Name = "Chart4"
        Series4.ChartArea = "ChartArea1"
        Series4.Name = "Series1"
        Me.Chart4.Series.Add(Series4)
        Me.Chart4.Size = New System.Drawing.Size(200, 230)
        Me.Chart4.TabIndex = 21
        '
        'Chart5
        '
        ChartArea5.Name = "ChartArea1"
        Me.Chart5.ChartAreas.Add(ChartArea5)
        Me.Chart5.Location = New System.Drawing.Point(8, 20)
        Me.Chart5.Name = "Chart5"
        Series5.ChartArea = "ChartArea1"
        Series5.Name = "Series1"
        Me.Chart5.Series.Add(Series5)
        Me.Chart5.Size = New System.Drawing.Size(336, 272)
        Me.Chart5.TabIndex = 22
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.HatchedCaptionLabel)
        Me.GroupBox1.Controls.Add(Me.SexCaptionLabel)
        Me.GroupBox1.Controls.Add(Me.NameCaptionLabel)
        Me.GroupBox1.Controls.Add(Me.BandNoCaptionLabel)
        Me.GroupBox1.Controls.Add(Me.HatchDateDateTimePicker)
        Me.GroupBox1.Controls.Add(Me.SexTextBox)
        Me.GroupBox1.Controls.Add(Me.BirdNameTextBox)
        Me.GroupBox1.Controls.Add(Me.ChangeBandNoBtn)
        Me.GroupBox1.Controls.Add(Me.BandNoTextBox)
        Me.GroupBox1.Text = "Bird"
        Me.GroupBox1.Location = New System.Drawing.Point(8, 40)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(300, 130)
        Me.GroupBox1.TabIndex = 0
        '
        'BandNoTextBox
        '
        Me.BandNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BirdsBindingSource1, "BandNo", True))
        Me.BandNoTextBox.ReadOnly = True
        Me.BandNoTextBox.Location = New System.Drawing.Point(90, 20)
        Me.BandNoTextBox.Name = "BandNoTextBox"
        Me.BandNoTextBox.Size = New System.Drawing.Size(140, 20)
        Me.BandNoTextBox.TabIndex = 0
        '
        'ChangeBandNoBtn
        '
        Me.ChangeBandNoBtn.Text = "Change"
        Me.ChangeBandNoBtn.UseVisualStyleBackColor = True
        Me.ChangeBandNoBtn.Location = New System.Drawing.Point(236, 18)
        Me.ChangeBandNoBtn.Name = "ChangeBandNoBtn"
        Me.ChangeBandNoBtn.Size = New System.Drawing.Size(58, 23)
        Me.ChangeBandNoBtn.TabIndex = 1
        '
        'BirdNameTextBox
        '
        Me.BirdNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BirdsBindingSource1, "BirdName", True))
        Me.BirdNameTextBox.Location = New System.Drawing.Point(90, 46)
        Me.BirdNameTextBox.Name = "BirdNameTextBox"
        Me.BirdNameTextBox.Size = New System.Drawing.Size(204, 20)
        Me.BirdNameTextBox.TabIndex = 2
        '
        'SexTextBox
        '
        Me.SexTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BirdsBindingSource1, "Sex", True))
        Me.SexTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.SexTextBox.MaxLength = 2
        Me.SexTextBox.Location = New System.Drawing.Point(90, 72)
        Me.SexTextBox.Name = "SexTextBox"
        Me.SexTextBox.Size = New System.Drawing.Size(40, 20)
        Me.SexTextBox.TabIndex = 3
        '
        'HatchDateDateTimePicker
        '
        Me.HatchDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BirdsBindingSource1, "HatchDate", True))
        Me.HatchDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.HatchDateDateTimePicker.Location = New System.Drawing.Point(90, 98)
        Me.HatchDateDateTimePicker.Name = "HatchDateDateTimePicker"
        Me.HatchDateDateTimePicker.Size = New System.Drawing.Size(140, 20)
        Me.HatchDateDateTimePicker.TabIndex = 4
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.StrainCaptionLabel)
        Me.GroupBox2.Controls.Add(Me.EyeColourCaptionLabel)
        Me.GroupBox2.Controls.Add(Me.ColourCaptionLabel)
        Me.GroupBox2.Controls.Add(Me.StrainComboBox)
        Me.GroupBox2.Controls.Add(Me.EyeColourComboBox)
        Me.GroupBox2.Controls.Add(Me.BirdColourComboBox)
        Me.GroupBox2.Text = "Colour and Strain"
        Me.GroupBox2.Location = New System.Drawing.Point(8, 176)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(300, 110)
        Me.GroupBox2.TabIndex = 1
        '
        'BirdColourComboBox
        '
        Me.BirdColourComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BirdsBindingSource1, "BirdColour", True))
        Me.BirdColourComboBox.DataSource = Me.DataSet1.BirdColour
        Me.BirdColourComboBox.DisplayMember = "BirdColour"
        Me.BirdColourComboBox.ValueMember = "BirdColour"
        Me.BirdColourComboBox.Location = New System.Drawing.Point(90, 20)
        Me.BirdColourComboBox.Name = "BirdColourComboBox"
        Me.BirdColourComboBox.Size = New System.Drawing.Size(140, 21)
        Me.BirdColourComboBox.TabIndex = 0
        '
        'EyeColourComboBox
        '
        Me.EyeColourComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BirdsBindingSource1, "EyeColour", True))
        Me.EyeColourComboBox.DataSource = Me.DataSet1.EyeColour
        Me.EyeColourComboBox.DisplayMember = "EyeColour"
        Me.EyeColourComboBox.ValueMember = "EyeColour"
        Me.EyeColourComboBox.Location = New System.Drawing.Point(90, 47)
        Me.EyeColourComboBox.Name = "EyeColourComboBox"
        Me.EyeColourComboBox.Size = New System.Drawing.Size(140, 21)
        Me.EyeColourComboBox.TabIndex = 1
        '
        'StrainComboBox
        '
        Me.StrainComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BirdsBindingSource1, "Strain", True))
        Me.StrainComboBox.DataSource = Me.DataSet1.BirdStrain
        Me.StrainComboBox.DisplayMember = "Strain"
        Me.StrainComboBox.ValueMember = "Strain"
        Me.StrainComboBox.Location = New System.Drawing.Point(90, 74)
        Me.StrainComboBox.Name = "StrainComboBox"
        Me.StrainComboBox.Size = New System.Drawing.Size(204, 21)
        Me.StrainComboBox.TabIndex = 2
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.StockRatingCaptionLabel)
        Me.GroupBox3.Controls.Add(Me.RaceRatingCaptionLabel)
        Me.GroupBox3.Controls.Add(Me.TeamCaptionLabel)
        Me.GroupBox3.Controls.Add(Me.ReasonCaptionLabel)
        Me.GroupBox3.Controls.Add(Me.FancierStockRatingTextBox)
        Me.GroupBox3.Controls.Add(Me.FancierRaceRatingTextBox)
        Me.GroupBox3.Controls.Add(Me.TeamComboBox)
        Me.GroupBox3.Controls.Add(Me.NotInLoftReasonTextBox)
        Me.GroupBox3.Controls.Add(Me.NotInLoftRadioButton)
        Me.GroupBox3.Controls.Add(Me.RaceBirdRadioButton)
        Me.GroupBox3.Controls.Add(Me.StockBirdRadioButton)
        Me.GroupBox3.Text = "Status"
        Me.GroupBox3.Location = New System.Drawing.Point(8, 292)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(300, 150)
        Me.GroupBox3.TabIndex = 2
        '
        'StockBirdRadioButton
        '
        Me.StockBirdRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BirdsBindingSource1, "StockBird", True))
        Me.StockBirdRadioButton.AutoSize = True
        Me.StockBirdRadioButton.Text = "Stock Bird"
        Me.StockBirdRadioButton.UseVisualStyleBackColor = True
        Me.StockBirdRadioButton.Location = New System.Drawing.Point(10, 20)
        Me.StockBirdRadioButton.Name = "StockBirdRadioButton"
        Me.StockBirdRadioButton.Size = New System.Drawing.Size(80, 17)
        Me.StockBirdRadioButton.TabIndex = 0
        '
        'RaceBirdRadioButton
        '
        Me.RaceBirdRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BirdsBindingSource1, "RaceBird", True))
        Me.RaceBirdRadioButton.AutoSize = True
        Me.RaceBirdRadioButton.Text = "Race Bird"
        Me.RaceBirdRadioButton.UseVisualStyleBackColor = True
        Me.RaceBirdRadioButton.Location = New System.Drawing.Point(100, 20)
        Me.RaceBirdRadioButton.Name = "RaceBirdRadioButton"
        Me.RaceBirdRadioButton.Size = New System.Drawing.Size(80, 17)
        Me.RaceBirdRadioButton.TabIndex = 1
        '
        'NotInLoftRadioButton
        '
        Me.NotInLoftRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BirdsBindingSource1, "NotInLoft", True))
        Me.NotInLoftRadioButton.AutoSize = True
        Me.NotInLoftRadioButton.Text = "Not In Loft"
        Me.NotInLoftRadioButton.UseVisualStyleBackColor = True
        Me.NotInLoftRadioButton.Location = New System.Drawing.Point(190, 20)
        Me.NotInLoftRadioButton.Name = "NotInLoftRadioButton"
        Me.NotInLoftRadioButton.Size = New System.Drawing.Size(90, 17)
        Me.NotInLoftRadioButton.TabIndex = 2
        '
        'NotInLoftReasonTextBox
        '
        Me.NotInLoftReasonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BirdsBindingSource1, "NotInLoftReason", True))
        Me.NotInLoftReasonTextBox.ReadOnly = True
        Me.NotInLoftReasonTextBox.Location = New System.Drawing.Point(90, 46)
        Me.NotInLoftReasonTextBox.Name = "NotInLoftReasonTextBox"
        Me.NotInLoftReasonTextBox.Size = New System.Drawing.Size(204, 20)
        Me.NotInLoftReasonTextBox.TabIndex = 3
        '
        'TeamComboBox
        '
        Me.TeamComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BirdsBindingSource1, "Team", True))
        Me.TeamComboBox.DataSource = Me.RaceTeamBindingSource
        Me.TeamComboBox.DisplayMember = "TeamName"
        Me.TeamComboBox.ValueMember = "TeamName"
        Me.TeamComboBox.Location = New System.Drawing.Point(90, 72)
        Me.TeamComboBox.Name = "TeamComboBox"
        Me.TeamComboBox.Size = New System.Drawing.Size(204, 21)
        Me.TeamComboBox.TabIndex = 4
        '
        'FancierRaceRatingTextBox
        '
        Me.FancierRaceRatingTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BirdsBindingSource1, "FancierRaceRating", True))
        Me.FancierRaceRatingTextBox.Location = New System.Drawing.Point(90, 99)
        Me.FancierRaceRatingTextBox.Name = "FancierRaceRatingTextBox"
        Me.FancierRaceRatingTextBox.Size = New System.Drawing.Size(50, 20)
        Me.FancierRaceRatingTextBox.TabIndex = 5
        '
        'FancierStockRatingTextBox
        '
        Me.FancierStockRatingTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BirdsBindingSource1, "FancierStockRating", True))
        Me.FancierStockRatingTextBox.Location = New System.Drawing.Point(244, 99)
        Me.FancierStockRatingTextBox.Name = "FancierStockRatingTextBox"
        Me.FancierStockRatingTextBox.Size = New System.Drawing.Size(50, 20)
        Me.FancierStockRatingTextBox.TabIndex = 6
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.DamCaptionLabel)
        Me.GroupBox6.Controls.Add(Me.SireCaptionLabel)
        Me.GroupBox6.Controls.Add(Me.SearchDamBtn)
        Me.GroupBox6.Controls.Add(Me.HensComboBox)
        Me.GroupBox6.Controls.Add(Me.SearchSireBtn)
        Me.GroupBox6.Controls.Add(Me.CocksComboBox)
        Me.GroupBox6.Text = "Parents"
        Me.GroupBox6.Location = New System.Drawing.Point(316, 40)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox6.TabIndex = 3
        '
        'CocksComboBox
        '
        Me.CocksComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BirdsBindingSource1, "Sire", True))
        Me.CocksComboBox.Location = New System.Drawing.Point(60, 20)
        Me.CocksComboBox.Name = "CocksComboBox"
        Me.CocksComboBox.Size = New System.Drawing.Size(170, 21)
        Me.CocksComboBox.TabIndex = 0
        '
        'SearchSireBtn
        '
        Me.SearchSireBtn.Text = "Search Sire"
        Me.SearchSireBtn.UseVisualStyleBackColor = True
        Me.SearchSireBtn.Location = New System.Drawing.Point(236, 19)
        Me.SearchSireBtn.Name = "SearchSireBtn"
        Me.SearchSireBtn.Size = New System.Drawing.Size(86, 23)
        Me.SearchSireBtn.TabIndex = 1
        '
        'HensComboBox
        '
        Me.HensComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BirdsBindingSource1, "Dam", True))
        Me.HensComboBox.Location = New System.Drawing.Point(60, 52)
        Me.HensComboBox.Name = "HensComboBox"
        Me.HensComboBox.Size = New System.Drawing.Size(170, 21)
        Me.HensComboBox.TabIndex = 2
        '
        'SearchDamBtn
        '
        Me.SearchDamBtn.Text = "Search Dam"
        Me.SearchDamBtn.UseVisualStyleBackColor = True
        Me.SearchDamBtn.Location = New System.Drawing.Point(236, 51)
        Me.SearchDamBtn.Name = "SearchDamBtn"
        Me.SearchDamBtn.Size = New System.Drawing.Size(86, 23)
        Me.SearchDamBtn.TabIndex = 3
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.PedNotesTextBox)
        Me.GroupBox5.Text = "Pedigree Notes"
        Me.GroupBox5.Location = New System.Drawing.Point(316, 136)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(330, 150)
        Me.GroupBox5.TabIndex = 4
        '
        'PedNotesTextBox
        '
        Me.PedNotesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BirdsBindingSource1, "PedNotes", True))
        Me.PedNotesTextBox.Multiline = True
        Me.PedNotesTextBox.MaxLength = 300
        Me.PedNotesTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.PedNotesTextBox.Location = New System.Drawing.Point(8, 20)
        Me.PedNotesTextBox.Name = "PedNotesTextBox"
        Me.PedNotesTextBox.Size = New System.Drawing.Size(314, 122)
        Me.PedNotesTextBox.TabIndex = 0
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.SpecialNoteCaptionLabel)
        Me.GroupBox8.Controls.Add(Me.SpecialNoteTextBox)
        Me.GroupBox8.Controls.Add(Me.GenNotesTextBox)
        Me.GroupBox8.Text = "Notes"
        Me.GroupBox8.Location = New System.Drawing.Point(316, 292)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(330, 150)
        Me.GroupBox8.TabIndex = 5
        '
        'GenNotesTextBox
        '
        Me.GenNotesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BirdsBindingSource1, "GenNotes", True))
        Me.GenNotesTextBox.Multiline = True
        Me.GenNotesTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.GenNotesTextBox.Location = New System.Drawing.Point(8, 20)
        Me.GenNotesTextBox.Name = "GenNotesTextBox"
        Me.GenNotesTextBox.Size = New System.Drawing.Size(314, 90)
        Me.GenNotesTextBox.TabIndex = 0
        '
        'SpecialNoteTextBox
        '
        Me.SpecialNoteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BirdsBindingSource1, "SpecialNote", True))
        Me.SpecialNoteTextBox.MaxLength = 30
        Me.SpecialNoteTextBox.Location = New System.Drawing.Point(90, 118)
        Me.SpecialNoteTextBox.Name = "SpecialNoteTextBox"
        Me.SpecialNoteTextBox.Size = New System.Drawing.Size(232, 20)
        Me.SpecialNoteTextBox.TabIndex = 1
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.DeletePhoto1Btn)
        Me.GroupBox4.Controls.Add(Me.Button1)
        Me.GroupBox4.Controls.Add(Me.PictureBox1)
        Me.GroupBox4.Text = "Photo"
        Me.GroupBox4.Location = New System.Drawing.Point(654, 40)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(300, 200)
        Me.GroupBox4.TabIndex = 6
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Location = New System.Drawing.Point(8, 18)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(284, 146)
        Me.PictureBox1.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.Text = "Load Photo"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Location = New System.Drawing.Point(8, 170)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 23)
        Me.Button1.TabIndex = 1
        '
        'DeletePhoto1Btn
        '
        Me.DeletePhoto1Btn.Text = "Delete Photo"
        Me.DeletePhoto1Btn.UseVisualStyleBackColor = True
        Me.DeletePhoto1Btn.Location = New System.Drawing.Point(202, 170)
        Me.DeletePhoto1Btn.Name = "DeletePhoto1Btn"
        Me.DeletePhoto1Btn.Size = New System.Drawing.Size(90, 23)
        Me.DeletePhoto1Btn.TabIndex = 2
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.DeletePhoto2Btn)
        Me.GroupBox7.Controls.Add(Me.Button3)
        Me.GroupBox7.Controls.Add(Me.PictureBox2)
        Me.GroupBox7.Text = "Eye"
        Me.GroupBox7.Location = New System.Drawing.Point(654, 242)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(300, 200)
        Me.GroupBox7.TabIndex = 7
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Location = New System.Drawing.Point(8, 18)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(284, 146)
        Me.PictureBox2.TabIndex = 0
        '
        'Button3
        '
        Me.Button3.Text = "Load Eye"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Location = New System.Drawing.Point(8, 170)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(90, 23)
        Me.Button3.TabIndex = 1
        '
        'DeletePhoto2Btn
        '
        Me.DeletePhoto2Btn.Text = "Delete Eye"
        Me.DeletePhoto2Btn.UseVisualStyleBackColor = True
        Me.DeletePhoto2Btn.Location = New System.Drawing.Point(202, 170)
        Me.DeletePhoto2Btn.Name = "DeletePhoto2Btn"
        Me.DeletePhoto2Btn.Size = New System.Drawing.Size(90, 23)
        Me.DeletePhoto2Btn.TabIndex = 2
        '
        'PreviousBtn
        '
        Me.PreviousBtn.Text = "< Previous"
        Me.PreviousBtn.UseVisualStyleBackColor = True
        Me.PreviousBtn.Location = New System.Drawing.Point(8, 8)
        Me.PreviousBtn.Name = "PreviousBtn"
        Me.PreviousBtn.Size = New System.Drawing.Size(80, 25)
        Me.PreviousBtn.TabIndex = 8
        '
        'NextBtn
        '
        Me.NextBtn.Text = "Next >"
        Me.NextBtn.UseVisualStyleBackColor = True
        Me.NextBtn.Location = New System.Drawing.Point(94, 8)
        Me.NextBtn.Name = "NextBtn"
        Me.NextBtn.Size = New System.Drawing.Size(80, 25)
        Me.NextBtn.TabIndex = 9
        '
        'AddBirdBtn
        '
        Me.AddBirdBtn.Text = "Add Bird"
        Me.AddBirdBtn.UseVisualStyleBackColor = True
        Me.AddBirdBtn.Location = New System.Drawing.Point(180, 8)
        Me.AddBirdBtn.Name = "AddBirdBtn"
        Me.AddBirdBtn.Size = New System.Drawing.Size(80, 25)
        Me.AddBirdBtn.TabIndex = 10
        '
        'DeleteBirdBtn
        '
        Me.DeleteBirdBtn.Text = "Delete Bird"
        Me.DeleteBirdBtn.UseVisualStyleBackColor = True
        Me.DeleteBirdBtn.Location = New System.Drawing.Point(266, 8)
        Me.DeleteBirdBtn.Name = "DeleteBirdBtn"
        Me.DeleteBirdBtn.Size = New System.Drawing.Size(80, 25)
        Me.DeleteBirdBtn.TabIndex = 11
        '
        'Button2
        '
        Me.Button2.Text = "Save Bird"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Location = New System.Drawing.Point(352, 8)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 25)
        Me.Button2.TabIndex = 12
        '
        'BandNoCaptionLabel
        '
        Me.BandNoCaptionLabel.AutoSize = True
        Me.BandNoCaptionLabel.Text = "Band No"
        Me.BandNoCaptionLabel.Location = New System.Drawing.Point(8, 23)
        Me.BandNoCaptionLabel.Name = "BandNoCaptionLabel"
        Me.BandNoCaptionLabel.TabIndex = 5
        '
        'NameCaptionLabel
        '
        Me.NameCaptionLabel.AutoSize = True
        Me.NameCaptionLabel.Text = "Name"
        Me.NameCaptionLabel.Location = New System.Drawing.Point(8, 49)
        Me.NameCaptionLabel.Name = "NameCaptionLabel"
        Me.NameCaptionLabel.TabIndex = 6
        '
        'SexCaptionLabel
        '
        Me.SexCaptionLabel.AutoSize = True
        Me.SexCaptionLabel.Text = "Sex (C/H)"
        Me.SexCaptionLabel.Location = New System.Drawing.Point(8, 75)
        Me.SexCaptionLabel.Name = "SexCaptionLabel"
        Me.SexCaptionLabel.TabIndex = 7
        '
        'HatchedCaptionLabel
        '
        Me.HatchedCaptionLabel.AutoSize = True
        Me.HatchedCaptionLabel.Text = "Hatched"
        Me.HatchedCaptionLabel.Location = New System.Drawing.Point(8, 101)
        Me.HatchedCaptionLabel.Name = "HatchedCaptionLabel"
        Me.HatchedCaptionLabel.TabIndex = 8
        '
        'ColourCaptionLabel
        '
        Me.ColourCaptionLabel.AutoSize = True
        Me.ColourCaptionLabel.Text = "Colour"
        Me.ColourCaptionLabel.Location = New System.Drawing.Point(8, 23)
        Me.ColourCaptionLabel.Name = "ColourCaptionLabel"
        Me.ColourCaptionLabel.TabIndex = 3
        '
        'EyeColourCaptionLabel
        '
        Me.EyeColourCaptionLabel.AutoSize = True
        Me.EyeColourCaptionLabel.Text = "Eye Colour"
        Me.EyeColourCaptionLabel.Location = New System.Drawing.Point(8, 50)
        Me.EyeColourCaptionLabel.Name = "EyeColourCaptionLabel"
        Me.EyeColourCaptionLabel.TabIndex = 4
        '
        'StrainCaptionLabel
        '
        Me.StrainCaptionLabel.AutoSize = True
        Me.StrainCaptionLabel.Text = "Strain"
        Me.StrainCaptionLabel.Location = New System.Drawing.Point(8, 77)
        Me.StrainCaptionLabel.Name = "StrainCaptionLabel"
        Me.StrainCaptionLabel.TabIndex = 5
        '
        'ReasonCaptionLabel
        '
        Me.ReasonCaptionLabel.AutoSize = True
        Me.ReasonCaptionLabel.Text = "Reason"
        Me.ReasonCaptionLabel.Location = New System.Drawing.Point(8, 49)
        Me.ReasonCaptionLabel.Name = "ReasonCaptionLabel"
        Me.ReasonCaptionLabel.TabIndex = 7
        '
        'TeamCaptionLabel
        '
        Me.TeamCaptionLabel.AutoSize = True
        Me.TeamCaptionLabel.Text = "Team"
        Me.TeamCaptionLabel.Location = New System.Drawing.Point(8, 75)
        Me.TeamCaptionLabel.Name = "TeamCaptionLabel"
        Me.TeamCaptionLabel.TabIndex = 8
        '
        'RaceRatingCaptionLabel
        '
        Me.RaceRatingCaptionLabel.AutoSize = True
        Me.RaceRatingCaptionLabel.Text = "Race Rating"
        Me.RaceRatingCaptionLabel.Location = New System.Drawing.Point(8, 102)
        Me.RaceRatingCaptionLabel.Name = "RaceRatingCaptionLabel"
        Me.RaceRatingCaptionLabel.TabIndex = 9
        '
        'StockRatingCaptionLabel
        '
        Me.StockRatingCaptionLabel.AutoSize = True
        Me.StockRatingCaptionLabel.Text = "Stock Rating"
        Me.StockRatingCaptionLabel.Location = New System.Drawing.Point(150, 102)
        Me.StockRatingCaptionLabel.Name = "StockRatingCaptionLabel"
        Me.StockRatingCaptionLabel.TabIndex = 10
        '
        'SireCaptionLabel
        '
        Me.SireCaptionLabel.AutoSize = True
        Me.SireCaptionLabel.Text = "Sire"
        Me.SireCaptionLabel.Location = New System.Drawing.Point(8, 23)
        Me.SireCaptionLabel.Name = "SireCaptionLabel"
        Me.SireCaptionLabel.TabIndex = 4
        '
        'DamCaptionLabel
        '
        Me.DamCaptionLabel.AutoSize = True
        Me.DamCaptionLabel.Text = "Dam"
        Me.DamCaptionLabel.Location = New System.Drawing.Point(8, 55)
        Me.DamCaptionLabel.Name = "DamCaptionLabel"
        Me.DamCaptionLabel.TabIndex = 5
        '
        'SpecialNoteCaptionLabel
        '
        Me.SpecialNoteCaptionLabel.AutoSize = True
        Me.SpecialNoteCaptionLabel.Text = "Special Note"
        Me.SpecialNoteCaptionLabel.Location = New System.Drawing.Point(8, 121)
        Me.SpecialNoteCaptionLabel.Name = "SpecialNoteCaptionLabel"
        Me.SpecialNoteCaptionLabel.TabIndex = 2
        '
        'BirdsTableAdapter
        '
        Me.BirdsTableAdapter.ClearBeforeFill = True
        '
        'BirdColourTableAdapter
        '
        Me.BirdColourTableAdapter.ClearBeforeFill = True
        '
        'EyeColourTableAdapter
        '
        Me.EyeColourTableAdapter.ClearBeforeFill = True
        '
        'BirdStrainTableAdapter
        '
        Me.BirdStrainTableAdapter.ClearBeforeFill = True
        '
        'RaceTeamTableAdapter
        '
        Me.RaceTeamTableAdapter.ClearBeforeFill = True
        '
        'FancierInfoTableAdapter1
        '
        Me.FancierInfoTableAdapter1.ClearBeforeFill = True
        '
        'RacesTableAdapter
        '
        Me.RacesTableAdapter.ClearBeforeFill = True
        '
        'RacesFlownTableAdapter
        '
        Me.RacesFlownTableAdapter.ClearBeforeFill = True
        '
        'RacersRatingsTableAdapter
        '
        Me.RacersRatingsTableAdapter.ClearBeforeFill = True
        '
        'StockBirdRatingsTableAdapter
        '
        Me.StockBirdRatingsTableAdapter.ClearBeforeFill = True
        '
        'PairsTableAdapter
        '
        Me.PairsTableAdapter.ClearBeforeFill = True
        '
        'PairRatingsTableAdapter
        '
        Me.PairRatingsTableAdapter.ClearBeforeFill = True
        '
        'M1RacesFlownTableAdapter
        '
        Me.M1RacesFlownTableAdapter.ClearBeforeFill = True
        '
        'M1RaceInfoTableAdapter
        '
        Me.M1RaceInfoTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BirdsTableAdapter = Me.BirdsTableAdapter
        Me.TableAdapterManager.BirdColourTableAdapter = Me.BirdColourTableAdapter
        Me.TableAdapterManager.EyeColourTableAdapter = Me.EyeColourTableAdapter
        Me.TableAdapterManager.BirdStrainTableAdapter = Me.BirdStrainTableAdapter
        Me.TableAdapterManager.RaceTeamTableAdapter = Me.RaceTeamTableAdapter
        Me.TableAdapterManager.FancierInfoTableAdapter = Me.FancierInfoTableAdapter1
        Me.TableAdapterManager.RacesTableAdapter = Me.RacesTableAdapter
        Me.TableAdapterManager.RacesFlownTableAdapter = Me.RacesFlownTableAdapter
        Me.TableAdapterManager.RacersRatingsTableAdapter = Me.RacersRatingsTableAdapter
        Me.TableAdapterManager.StockBirdRatingsTableAdapter = Me.StockBirdRatingsTableAdapter
        Me.TableAdapterManager.PairsTableAdapter = Me.PairsTableAdapter
        Me.TableAdapterManager.PairRatingsTableAdapter = Me.PairRatingsTableAdapter
        Me.TableAdapterManager.M1RacesFlownTableAdapter = Me.M1RacesFlownTableAdapter
        Me.TableAdapterManager.M1RaceInfoTableAdapter = Me.M1RaceInfoTableAdapter
        Me.TableAdapterManager.UpdateOrder = FensaVex.DataSet1TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Pictures|*.jpg;*.jpeg;*.png;*.bmp;*.gif|All files|*.*"
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.Filter = "Pictures|*.jpg;*.jpeg;*.png;*.bmp;*.gif|All files|*.*"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 662)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "EldaVex.Net"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox37.ResumeLayout(False)
        Me.GroupBox37.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox38.ResumeLayout(False)
        Me.GroupBox38.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox36.ResumeLayout(False)
        Me.GroupBox36.PerformLayout()
        CType(Me.BirdColourDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EyeColourDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BirdStrainDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RaceTeamDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        CType(Me.RacesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox34.PerformLayout()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        CType(Me.RacesDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BirdsDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        CType(Me.RaceNoNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        CType(Me.RacesFlownDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RaceHistoryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        CType(Me.M1RacesFlownDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox30.ResumeLayout(False)
        CType(Me.M1RaceInfoDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        CType(Me.PairsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox33.PerformLayout()
        CType(Me.Chart3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BirdsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BirdColourBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EyeColourBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BirdStrainBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RaceTeamBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RaceTeamBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FancierInfoBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RacesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RacesRacesFlownBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RacesFlownBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RacesFlownBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RacesFlownTempBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RacesFlownTempBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BirdsRacersRatingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RacersRatingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StockBirdRatingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PairsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PairsPairRatingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PairRatingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StockCockRatingsTempBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StockHenRatingsTempBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M1RacesFlownBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M1RacesFlownM1RaceInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M1RaceInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BradedexLiveDataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BradedexBasketingDataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SSSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SSDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SDSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SDDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DDSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DDDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SSSSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SSSDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SSDSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SSDDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SDSSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SDSDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SDDSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SDDDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSSSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSSDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSDSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSDDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DDSSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DDSDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DDDSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DDDDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BandNoCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents NameCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents SexCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents HatchedCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents ColourCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents EyeColourCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents StrainCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents ReasonCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents TeamCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents RaceRatingCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents StockRatingCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents SireCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents DamCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents SpecialNoteCaptionLabel As System.Windows.Forms.Label


    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents HensComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CocksComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents BirdColourComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents NotInLoftReasonTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HatchDateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents BirdNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SexTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SpecialNoteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PedNotesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents BandNoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataSet1 As FensaVex.DataSet1
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents AddBirdBtn As System.Windows.Forms.Button
    Friend WithEvents DeleteBirdBtn As System.Windows.Forms.Button
    Friend WithEvents NextBtn As System.Windows.Forms.Button
    Friend WithEvents PreviousBtn As System.Windows.Forms.Button
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GenNotesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DeletePhoto1Btn As System.Windows.Forms.Button
    Friend WithEvents DeletePhoto2Btn As System.Windows.Forms.Button
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents BirdColourDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents EyeColourDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents BirdStrainDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents RaceTeamDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents Adres1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents ClubNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UnionNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CellTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TelTextBox As System.Windows.Forms.TextBox
End Class

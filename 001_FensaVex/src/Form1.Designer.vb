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
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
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
        Me.TabPage3.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        CType(Me.RacesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        CType(Me.PairsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox32.SuspendLayout()
        Me.GroupBox33.SuspendLayout()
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
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(976, 612)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Settings"
        Me.TabPage2.UseVisualStyleBackColor = True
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
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(976, 612)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Performance"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(976, 612)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Race Entry"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(976, 612)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Results"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(976, 612)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Clock"
        Me.TabPage7.UseVisualStyleBackColor = True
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
        Me.GroupBox32.Location = New System.Drawing.Point(616, 8)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(352, 300)
        Me.GroupBox32.TabIndex = 1
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "Pair Ratings"
        '
        'GroupBox33
        '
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
        Me.BirdColourComboBox.DataSource = Me.BirdColourBindingSource1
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
        Me.EyeColourComboBox.DataSource = Me.EyeColourBindingSource1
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
        Me.StrainComboBox.DataSource = Me.BirdStrainBindingSource1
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
        Me.TeamComboBox.DataSource = Me.RaceTeamBindingSource1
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
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        CType(Me.PairsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox33.PerformLayout()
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

Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet1"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Private tableBirds As BirdsDataTable
    
    Private tableBirdColour As BirdColourDataTable
    
    Private tableBirdStrain As BirdStrainDataTable
    
    Private tableCalendarInfo As CalendarInfoDataTable
    
    Private tablePairs As PairsDataTable
    
    Private tableRaces As RacesDataTable
    
    Private tableTrainingFlights As TrainingFlightsDataTable
    
    Private tableTrainingFlown As TrainingFlownDataTable
    
    Private tableEyeColour As EyeColourDataTable
    
    Private tablePairRatings As PairRatingsDataTable
    
    Private tableStockBirdRatings As StockBirdRatingsDataTable
    
    Private tableM1RaceInfo As M1RaceInfoDataTable
    
    Private tableM1RacesFlown As M1RacesFlownDataTable
    
    Private tableRacersRatings As RacersRatingsDataTable
    
    Private tableFancierInfo As FancierInfoDataTable
    
    Private tableRacesFlown As RacesFlownDataTable
    
    Private tableRaceTeam As RaceTeamDataTable
    
    Private tableRacesFlownTemp As RacesFlownTempDataTable
    
    Private _tableS As SDataTable
    
    Private tableD As DDataTable
    
    Private tableSS As SSDataTable
    
    Private tableSD As SDDataTable
    
    Private tableDS As DSDataTable
    
    Private tableDD As DDDataTable
    
    Private tableSSS As SSSDataTable
    
    Private tableSSD As SSDDataTable
    
    Private tableSDS As SDSDataTable
    
    Private tableSDD As SDDDataTable
    
    Private tableDSS As DSSDataTable
    
    Private tableDSD As DSDDataTable
    
    Private tableDDS As DDSDataTable
    
    Private tableDDD As DDDDataTable
    
    Private tableOffspring As OffspringDataTable
    
    Private tableRaceEntryTemp As RaceEntryTempDataTable
    
    Private tableStockCockRatingsTemp As StockCockRatingsTempDataTable
    
    Private tableStockHenRatingsTemp As StockHenRatingsTempDataTable
    
    Private tableBirdsTemp As BirdsTempDataTable
    
    Private tableBirdsPredictedTemp As BirdsPredictedTempDataTable
    
    Private tableBradedexLiveData As BradedexLiveDataDataTable
    
    Private tableBradedexBasketingData As BradedexBasketingDataDataTable
    
    Private tableSSSS As SSSSDataTable
    
    Private tableSSSD As SSSDDataTable
    
    Private tableSSDS As SSDSDataTable
    
    Private tableSSDD As SSDDDataTable
    
    Private tableSDSS As SDSSDataTable
    
    Private tableSDSD As SDSDDataTable
    
    Private tableSDDS As SDDSDataTable
    
    Private tableSDDD As SDDDDataTable
    
    Private tableDSSS As DSSSDataTable
    
    Private tableDSSD As DSSDDataTable
    
    Private tableDSDS As DSDSDataTable
    
    Private tableDSDD As DSDDDataTable
    
    Private tableDDSS As DDSSDataTable
    
    Private tableDDSD As DDSDDataTable
    
    Private tableDDDS As DDDSDataTable
    
    Private tableDDDD As DDDDDataTable
    
    Private relationBirds_TrainingFlown As Global.System.Data.DataRelation
    
    Private relationBirds_RacesFlownTemp As Global.System.Data.DataRelation
    
    Private relationBirds_StockBirdRatings As Global.System.Data.DataRelation
    
    Private relationM1RacesFlown_M1RaceInfo As Global.System.Data.DataRelation
    
    Private relationBirds_RacersRatings As Global.System.Data.DataRelation
    
    Private relationPairs_PairRatings As Global.System.Data.DataRelation
    
    Private relationFK_Birds_RacesFlown As Global.System.Data.DataRelation
    
    Private relationRaces_RacesFlown As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
        Me.InitExpressions
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.ExcludeSchema) Then
                Me.InitExpressions
            End If
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Birds")) Is Nothing) Then
                MyBase.Tables.Add(New BirdsDataTable(ds.Tables("Birds")))
            End If
            If (Not (ds.Tables("BirdColour")) Is Nothing) Then
                MyBase.Tables.Add(New BirdColourDataTable(ds.Tables("BirdColour")))
            End If
            If (Not (ds.Tables("BirdStrain")) Is Nothing) Then
                MyBase.Tables.Add(New BirdStrainDataTable(ds.Tables("BirdStrain")))
            End If
            If (Not (ds.Tables("CalendarInfo")) Is Nothing) Then
                MyBase.Tables.Add(New CalendarInfoDataTable(ds.Tables("CalendarInfo")))
            End If
            If (Not (ds.Tables("Pairs")) Is Nothing) Then
                MyBase.Tables.Add(New PairsDataTable(ds.Tables("Pairs")))
            End If
            If (Not (ds.Tables("Races")) Is Nothing) Then
                MyBase.Tables.Add(New RacesDataTable(ds.Tables("Races")))
            End If
            If (Not (ds.Tables("TrainingFlights")) Is Nothing) Then
                MyBase.Tables.Add(New TrainingFlightsDataTable(ds.Tables("TrainingFlights")))
            End If
            If (Not (ds.Tables("TrainingFlown")) Is Nothing) Then
                MyBase.Tables.Add(New TrainingFlownDataTable(ds.Tables("TrainingFlown")))
            End If
            If (Not (ds.Tables("EyeColour")) Is Nothing) Then
                MyBase.Tables.Add(New EyeColourDataTable(ds.Tables("EyeColour")))
            End If
            If (Not (ds.Tables("PairRatings")) Is Nothing) Then
                MyBase.Tables.Add(New PairRatingsDataTable(ds.Tables("PairRatings")))
            End If
            If (Not (ds.Tables("StockBirdRatings")) Is Nothing) Then
                MyBase.Tables.Add(New StockBirdRatingsDataTable(ds.Tables("StockBirdRatings")))
            End If
            If (Not (ds.Tables("M1RaceInfo")) Is Nothing) Then
                MyBase.Tables.Add(New M1RaceInfoDataTable(ds.Tables("M1RaceInfo")))
            End If
            If (Not (ds.Tables("M1RacesFlown")) Is Nothing) Then
                MyBase.Tables.Add(New M1RacesFlownDataTable(ds.Tables("M1RacesFlown")))
            End If
            If (Not (ds.Tables("RacersRatings")) Is Nothing) Then
                MyBase.Tables.Add(New RacersRatingsDataTable(ds.Tables("RacersRatings")))
            End If
            If (Not (ds.Tables("FancierInfo")) Is Nothing) Then
                MyBase.Tables.Add(New FancierInfoDataTable(ds.Tables("FancierInfo")))
            End If
            If (Not (ds.Tables("RacesFlown")) Is Nothing) Then
                MyBase.Tables.Add(New RacesFlownDataTable(ds.Tables("RacesFlown")))
            End If
            If (Not (ds.Tables("RaceTeam")) Is Nothing) Then
                MyBase.Tables.Add(New RaceTeamDataTable(ds.Tables("RaceTeam")))
            End If
            If (Not (ds.Tables("RacesFlownTemp")) Is Nothing) Then
                MyBase.Tables.Add(New RacesFlownTempDataTable(ds.Tables("RacesFlownTemp")))
            End If
            If (Not (ds.Tables("S")) Is Nothing) Then
                MyBase.Tables.Add(New SDataTable(ds.Tables("S")))
            End If
            If (Not (ds.Tables("D")) Is Nothing) Then
                MyBase.Tables.Add(New DDataTable(ds.Tables("D")))
            End If
            If (Not (ds.Tables("SS")) Is Nothing) Then
                MyBase.Tables.Add(New SSDataTable(ds.Tables("SS")))
            End If
            If (Not (ds.Tables("SD")) Is Nothing) Then
                MyBase.Tables.Add(New SDDataTable(ds.Tables("SD")))
            End If
            If (Not (ds.Tables("DS")) Is Nothing) Then
                MyBase.Tables.Add(New DSDataTable(ds.Tables("DS")))
            End If
            If (Not (ds.Tables("DD")) Is Nothing) Then
                MyBase.Tables.Add(New DDDataTable(ds.Tables("DD")))
            End If
            If (Not (ds.Tables("SSS")) Is Nothing) Then
                MyBase.Tables.Add(New SSSDataTable(ds.Tables("SSS")))
            End If
            If (Not (ds.Tables("SSD")) Is Nothing) Then
                MyBase.Tables.Add(New SSDDataTable(ds.Tables("SSD")))
            End If
            If (Not (ds.Tables("SDS")) Is Nothing) Then
                MyBase.Tables.Add(New SDSDataTable(ds.Tables("SDS")))
            End If
            If (Not (ds.Tables("SDD")) Is Nothing) Then
                MyBase.Tables.Add(New SDDDataTable(ds.Tables("SDD")))
            End If
            If (Not (ds.Tables("DSS")) Is Nothing) Then
                MyBase.Tables.Add(New DSSDataTable(ds.Tables("DSS")))
            End If
            If (Not (ds.Tables("DSD")) Is Nothing) Then
                MyBase.Tables.Add(New DSDDataTable(ds.Tables("DSD")))
            End If
            If (Not (ds.Tables("DDS")) Is Nothing) Then
                MyBase.Tables.Add(New DDSDataTable(ds.Tables("DDS")))
            End If
            If (Not (ds.Tables("DDD")) Is Nothing) Then
                MyBase.Tables.Add(New DDDDataTable(ds.Tables("DDD")))
            End If
            If (Not (ds.Tables("Offspring")) Is Nothing) Then
                MyBase.Tables.Add(New OffspringDataTable(ds.Tables("Offspring")))
            End If
            If (Not (ds.Tables("RaceEntryTemp")) Is Nothing) Then
                MyBase.Tables.Add(New RaceEntryTempDataTable(ds.Tables("RaceEntryTemp")))
            End If
            If (Not (ds.Tables("StockCockRatingsTemp")) Is Nothing) Then
                MyBase.Tables.Add(New StockCockRatingsTempDataTable(ds.Tables("StockCockRatingsTemp")))
            End If
            If (Not (ds.Tables("StockHenRatingsTemp")) Is Nothing) Then
                MyBase.Tables.Add(New StockHenRatingsTempDataTable(ds.Tables("StockHenRatingsTemp")))
            End If
            If (Not (ds.Tables("BirdsTemp")) Is Nothing) Then
                MyBase.Tables.Add(New BirdsTempDataTable(ds.Tables("BirdsTemp")))
            End If
            If (Not (ds.Tables("BirdsPredictedTemp")) Is Nothing) Then
                MyBase.Tables.Add(New BirdsPredictedTempDataTable(ds.Tables("BirdsPredictedTemp")))
            End If
            If (Not (ds.Tables("BradedexLiveData")) Is Nothing) Then
                MyBase.Tables.Add(New BradedexLiveDataDataTable(ds.Tables("BradedexLiveData")))
            End If
            If (Not (ds.Tables("BradedexBasketingData")) Is Nothing) Then
                MyBase.Tables.Add(New BradedexBasketingDataDataTable(ds.Tables("BradedexBasketingData")))
            End If
            If (Not (ds.Tables("SSSS")) Is Nothing) Then
                MyBase.Tables.Add(New SSSSDataTable(ds.Tables("SSSS")))
            End If
            If (Not (ds.Tables("SSSD")) Is Nothing) Then
                MyBase.Tables.Add(New SSSDDataTable(ds.Tables("SSSD")))
            End If
            If (Not (ds.Tables("SSDS")) Is Nothing) Then
                MyBase.Tables.Add(New SSDSDataTable(ds.Tables("SSDS")))
            End If
            If (Not (ds.Tables("SSDD")) Is Nothing) Then
                MyBase.Tables.Add(New SSDDDataTable(ds.Tables("SSDD")))
            End If
            If (Not (ds.Tables("SDSS")) Is Nothing) Then
                MyBase.Tables.Add(New SDSSDataTable(ds.Tables("SDSS")))
            End If
            If (Not (ds.Tables("SDSD")) Is Nothing) Then
                MyBase.Tables.Add(New SDSDDataTable(ds.Tables("SDSD")))
            End If
            If (Not (ds.Tables("SDDS")) Is Nothing) Then
                MyBase.Tables.Add(New SDDSDataTable(ds.Tables("SDDS")))
            End If
            If (Not (ds.Tables("SDDD")) Is Nothing) Then
                MyBase.Tables.Add(New SDDDDataTable(ds.Tables("SDDD")))
            End If
            If (Not (ds.Tables("DSSS")) Is Nothing) Then
                MyBase.Tables.Add(New DSSSDataTable(ds.Tables("DSSS")))
            End If
            If (Not (ds.Tables("DSSD")) Is Nothing) Then
                MyBase.Tables.Add(New DSSDDataTable(ds.Tables("DSSD")))
            End If
            If (Not (ds.Tables("DSDS")) Is Nothing) Then
                MyBase.Tables.Add(New DSDSDataTable(ds.Tables("DSDS")))
            End If
            If (Not (ds.Tables("DSDD")) Is Nothing) Then
                MyBase.Tables.Add(New DSDDDataTable(ds.Tables("DSDD")))
            End If
            If (Not (ds.Tables("DDSS")) Is Nothing) Then
                MyBase.Tables.Add(New DDSSDataTable(ds.Tables("DDSS")))
            End If
            If (Not (ds.Tables("DDSD")) Is Nothing) Then
                MyBase.Tables.Add(New DDSDDataTable(ds.Tables("DDSD")))
            End If
            If (Not (ds.Tables("DDDS")) Is Nothing) Then
                MyBase.Tables.Add(New DDDSDataTable(ds.Tables("DDDS")))
            End If
            If (Not (ds.Tables("DDDD")) Is Nothing) Then
                MyBase.Tables.Add(New DDDDDataTable(ds.Tables("DDDD")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            Me.InitExpressions
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Birds() As BirdsDataTable
        Get
            Return Me.tableBirds
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BirdColour() As BirdColourDataTable
        Get
            Return Me.tableBirdColour
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BirdStrain() As BirdStrainDataTable
        Get
            Return Me.tableBirdStrain
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CalendarInfo() As CalendarInfoDataTable
        Get
            Return Me.tableCalendarInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Pairs() As PairsDataTable
        Get
            Return Me.tablePairs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Races() As RacesDataTable
        Get
            Return Me.tableRaces
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TrainingFlights() As TrainingFlightsDataTable
        Get
            Return Me.tableTrainingFlights
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TrainingFlown() As TrainingFlownDataTable
        Get
            Return Me.tableTrainingFlown
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EyeColour() As EyeColourDataTable
        Get
            Return Me.tableEyeColour
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PairRatings() As PairRatingsDataTable
        Get
            Return Me.tablePairRatings
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StockBirdRatings() As StockBirdRatingsDataTable
        Get
            Return Me.tableStockBirdRatings
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property M1RaceInfo() As M1RaceInfoDataTable
        Get
            Return Me.tableM1RaceInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property M1RacesFlown() As M1RacesFlownDataTable
        Get
            Return Me.tableM1RacesFlown
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RacersRatings() As RacersRatingsDataTable
        Get
            Return Me.tableRacersRatings
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FancierInfo() As FancierInfoDataTable
        Get
            Return Me.tableFancierInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RacesFlown() As RacesFlownDataTable
        Get
            Return Me.tableRacesFlown
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RaceTeam() As RaceTeamDataTable
        Get
            Return Me.tableRaceTeam
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RacesFlownTemp() As RacesFlownTempDataTable
        Get
            Return Me.tableRacesFlownTemp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property S() As SDataTable
        Get
            Return Me._tableS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property D() As DDataTable
        Get
            Return Me.tableD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SS() As SSDataTable
        Get
            Return Me.tableSS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SD() As SDDataTable
        Get
            Return Me.tableSD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DS() As DSDataTable
        Get
            Return Me.tableDS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DD() As DDDataTable
        Get
            Return Me.tableDD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SSS() As SSSDataTable
        Get
            Return Me.tableSSS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SSD() As SSDDataTable
        Get
            Return Me.tableSSD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SDS() As SDSDataTable
        Get
            Return Me.tableSDS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SDD() As SDDDataTable
        Get
            Return Me.tableSDD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DSS() As DSSDataTable
        Get
            Return Me.tableDSS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DSD() As DSDDataTable
        Get
            Return Me.tableDSD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DDS() As DDSDataTable
        Get
            Return Me.tableDDS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DDD() As DDDDataTable
        Get
            Return Me.tableDDD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Offspring() As OffspringDataTable
        Get
            Return Me.tableOffspring
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RaceEntryTemp() As RaceEntryTempDataTable
        Get
            Return Me.tableRaceEntryTemp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StockCockRatingsTemp() As StockCockRatingsTempDataTable
        Get
            Return Me.tableStockCockRatingsTemp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StockHenRatingsTemp() As StockHenRatingsTempDataTable
        Get
            Return Me.tableStockHenRatingsTemp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BirdsTemp() As BirdsTempDataTable
        Get
            Return Me.tableBirdsTemp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BirdsPredictedTemp() As BirdsPredictedTempDataTable
        Get
            Return Me.tableBirdsPredictedTemp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BradedexLiveData() As BradedexLiveDataDataTable
        Get
            Return Me.tableBradedexLiveData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BradedexBasketingData() As BradedexBasketingDataDataTable
        Get
            Return Me.tableBradedexBasketingData
        End Get
    End Property
    
End Class

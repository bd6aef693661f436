Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SSSS() As SSSSDataTable
        Get
            Return Me.tableSSSS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SSSD() As SSSDDataTable
        Get
            Return Me.tableSSSD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SSDS() As SSDSDataTable
        Get
            Return Me.tableSSDS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SSDD() As SSDDDataTable
        Get
            Return Me.tableSSDD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SDSS() As SDSSDataTable
        Get
            Return Me.tableSDSS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SDSD() As SDSDDataTable
        Get
            Return Me.tableSDSD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SDDS() As SDDSDataTable
        Get
            Return Me.tableSDDS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SDDD() As SDDDDataTable
        Get
            Return Me.tableSDDD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DSSS() As DSSSDataTable
        Get
            Return Me.tableDSSS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DSSD() As DSSDDataTable
        Get
            Return Me.tableDSSD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DSDS() As DSDSDataTable
        Get
            Return Me.tableDSDS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DSDD() As DSDDDataTable
        Get
            Return Me.tableDSDD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DDSS() As DDSSDataTable
        Get
            Return Me.tableDDSS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DDSD() As DDSDDataTable
        Get
            Return Me.tableDDSD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DDDS() As DDDSDataTable
        Get
            Return Me.tableDDDS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DDDD() As DDDDDataTable
        Get
            Return Me.tableDDDD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DataSet1 = CType(MyBase.Clone,DataSet1)
        cln.InitVars
        cln.InitExpressions
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableBirds = CType(MyBase.Tables("Birds"),BirdsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBirds) Is Nothing) Then
                Me.tableBirds.InitVars
            End If
        End If
        Me.tableBirdColour = CType(MyBase.Tables("BirdColour"),BirdColourDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBirdColour) Is Nothing) Then
                Me.tableBirdColour.InitVars
            End If
        End If
        Me.tableBirdStrain = CType(MyBase.Tables("BirdStrain"),BirdStrainDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBirdStrain) Is Nothing) Then
                Me.tableBirdStrain.InitVars
            End If
        End If
        Me.tableCalendarInfo = CType(MyBase.Tables("CalendarInfo"),CalendarInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCalendarInfo) Is Nothing) Then
                Me.tableCalendarInfo.InitVars
            End If
        End If
        Me.tablePairs = CType(MyBase.Tables("Pairs"),PairsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePairs) Is Nothing) Then
                Me.tablePairs.InitVars
            End If
        End If
        Me.tableRaces = CType(MyBase.Tables("Races"),RacesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRaces) Is Nothing) Then
                Me.tableRaces.InitVars
            End If
        End If
        Me.tableTrainingFlights = CType(MyBase.Tables("TrainingFlights"),TrainingFlightsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTrainingFlights) Is Nothing) Then
                Me.tableTrainingFlights.InitVars
            End If
        End If
        Me.tableTrainingFlown = CType(MyBase.Tables("TrainingFlown"),TrainingFlownDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTrainingFlown) Is Nothing) Then
                Me.tableTrainingFlown.InitVars
            End If
        End If
        Me.tableEyeColour = CType(MyBase.Tables("EyeColour"),EyeColourDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEyeColour) Is Nothing) Then
                Me.tableEyeColour.InitVars
            End If
        End If
        Me.tablePairRatings = CType(MyBase.Tables("PairRatings"),PairRatingsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePairRatings) Is Nothing) Then
                Me.tablePairRatings.InitVars
            End If
        End If
        Me.tableStockBirdRatings = CType(MyBase.Tables("StockBirdRatings"),StockBirdRatingsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStockBirdRatings) Is Nothing) Then
                Me.tableStockBirdRatings.InitVars
            End If
        End If
        Me.tableM1RaceInfo = CType(MyBase.Tables("M1RaceInfo"),M1RaceInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM1RaceInfo) Is Nothing) Then
                Me.tableM1RaceInfo.InitVars
            End If
        End If
        Me.tableM1RacesFlown = CType(MyBase.Tables("M1RacesFlown"),M1RacesFlownDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM1RacesFlown) Is Nothing) Then
                Me.tableM1RacesFlown.InitVars
            End If
        End If
        Me.tableRacersRatings = CType(MyBase.Tables("RacersRatings"),RacersRatingsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRacersRatings) Is Nothing) Then
                Me.tableRacersRatings.InitVars
            End If
        End If
        Me.tableFancierInfo = CType(MyBase.Tables("FancierInfo"),FancierInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFancierInfo) Is Nothing) Then
                Me.tableFancierInfo.InitVars
            End If
        End If
        Me.tableRacesFlown = CType(MyBase.Tables("RacesFlown"),RacesFlownDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRacesFlown) Is Nothing) Then
                Me.tableRacesFlown.InitVars
            End If
        End If
        Me.tableRaceTeam = CType(MyBase.Tables("RaceTeam"),RaceTeamDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRaceTeam) Is Nothing) Then
                Me.tableRaceTeam.InitVars
            End If
        End If
        Me.tableRacesFlownTemp = CType(MyBase.Tables("RacesFlownTemp"),RacesFlownTempDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRacesFlownTemp) Is Nothing) Then
                Me.tableRacesFlownTemp.InitVars
            End If
        End If
        Me._tableS = CType(MyBase.Tables("S"),SDataTable)
        If (initTable = true) Then
            If (Not (Me._tableS) Is Nothing) Then
                Me._tableS.InitVars
            End If
        End If
        Me.tableD = CType(MyBase.Tables("D"),DDataTable)
        If (initTable = true) Then
            If (Not (Me.tableD) Is Nothing) Then
                Me.tableD.InitVars
            End If
        End If
        Me.tableSS = CType(MyBase.Tables("SS"),SSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSS) Is Nothing) Then
                Me.tableSS.InitVars
            End If
        End If
        Me.tableSD = CType(MyBase.Tables("SD"),SDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSD) Is Nothing) Then
                Me.tableSD.InitVars
            End If
        End If
        Me.tableDS = CType(MyBase.Tables("DS"),DSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDS) Is Nothing) Then
                Me.tableDS.InitVars
            End If
        End If
        Me.tableDD = CType(MyBase.Tables("DD"),DDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDD) Is Nothing) Then
                Me.tableDD.InitVars
            End If
        End If
        Me.tableSSS = CType(MyBase.Tables("SSS"),SSSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSSS) Is Nothing) Then
                Me.tableSSS.InitVars
            End If
        End If
        Me.tableSSD = CType(MyBase.Tables("SSD"),SSDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSSD) Is Nothing) Then
                Me.tableSSD.InitVars
            End If
        End If
        Me.tableSDS = CType(MyBase.Tables("SDS"),SDSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSDS) Is Nothing) Then
                Me.tableSDS.InitVars
            End If
        End If
        Me.tableSDD = CType(MyBase.Tables("SDD"),SDDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSDD) Is Nothing) Then
                Me.tableSDD.InitVars
            End If
        End If
        Me.tableDSS = CType(MyBase.Tables("DSS"),DSSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDSS) Is Nothing) Then
                Me.tableDSS.InitVars
            End If
        End If
        Me.tableDSD = CType(MyBase.Tables("DSD"),DSDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDSD) Is Nothing) Then
                Me.tableDSD.InitVars
            End If
        End If
        Me.tableDDS = CType(MyBase.Tables("DDS"),DDSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDDS) Is Nothing) Then
                Me.tableDDS.InitVars
            End If
        End If
        Me.tableDDD = CType(MyBase.Tables("DDD"),DDDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDDD) Is Nothing) Then
                Me.tableDDD.InitVars
            End If
        End If
        Me.tableOffspring = CType(MyBase.Tables("Offspring"),OffspringDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOffspring) Is Nothing) Then
                Me.tableOffspring.InitVars
            End If
        End If
        Me.tableRaceEntryTemp = CType(MyBase.Tables("RaceEntryTemp"),RaceEntryTempDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRaceEntryTemp) Is Nothing) Then
                Me.tableRaceEntryTemp.InitVars
            End If
        End If
        Me.tableStockCockRatingsTemp = CType(MyBase.Tables("StockCockRatingsTemp"),StockCockRatingsTempDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStockCockRatingsTemp) Is Nothing) Then
                Me.tableStockCockRatingsTemp.InitVars
            End If
        End If
        Me.tableStockHenRatingsTemp = CType(MyBase.Tables("StockHenRatingsTemp"),StockHenRatingsTempDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStockHenRatingsTemp) Is Nothing) Then
                Me.tableStockHenRatingsTemp.InitVars
            End If
        End If
        Me.tableBirdsTemp = CType(MyBase.Tables("BirdsTemp"),BirdsTempDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBirdsTemp) Is Nothing) Then
                Me.tableBirdsTemp.InitVars
            End If
        End If
        Me.tableBirdsPredictedTemp = CType(MyBase.Tables("BirdsPredictedTemp"),BirdsPredictedTempDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBirdsPredictedTemp) Is Nothing) Then
                Me.tableBirdsPredictedTemp.InitVars
            End If
        End If
        Me.tableBradedexLiveData = CType(MyBase.Tables("BradedexLiveData"),BradedexLiveDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBradedexLiveData) Is Nothing) Then
                Me.tableBradedexLiveData.InitVars
            End If
        End If
        Me.tableBradedexBasketingData = CType(MyBase.Tables("BradedexBasketingData"),BradedexBasketingDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBradedexBasketingData) Is Nothing) Then
                Me.tableBradedexBasketingData.InitVars
            End If
        End If
        Me.tableSSSS = CType(MyBase.Tables("SSSS"),SSSSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSSSS) Is Nothing) Then
                Me.tableSSSS.InitVars
            End If
        End If
        Me.tableSSSD = CType(MyBase.Tables("SSSD"),SSSDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSSSD) Is Nothing) Then
                Me.tableSSSD.InitVars
            End If
        End If
        Me.tableSSDS = CType(MyBase.Tables("SSDS"),SSDSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSSDS) Is Nothing) Then
                Me.tableSSDS.InitVars
            End If
        End If
        Me.tableSSDD = CType(MyBase.Tables("SSDD"),SSDDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSSDD) Is Nothing) Then
                Me.tableSSDD.InitVars
            End If
        End If
        Me.tableSDSS = CType(MyBase.Tables("SDSS"),SDSSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSDSS) Is Nothing) Then
                Me.tableSDSS.InitVars
            End If
        End If
        Me.tableSDSD = CType(MyBase.Tables("SDSD"),SDSDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSDSD) Is Nothing) Then
                Me.tableSDSD.InitVars
            End If
        End If
        Me.tableSDDS = CType(MyBase.Tables("SDDS"),SDDSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSDDS) Is Nothing) Then
                Me.tableSDDS.InitVars
            End If
        End If
        Me.tableSDDD = CType(MyBase.Tables("SDDD"),SDDDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSDDD) Is Nothing) Then
                Me.tableSDDD.InitVars
            End If
        End If
        Me.tableDSSS = CType(MyBase.Tables("DSSS"),DSSSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDSSS) Is Nothing) Then
                Me.tableDSSS.InitVars
            End If
        End If
        Me.tableDSSD = CType(MyBase.Tables("DSSD"),DSSDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDSSD) Is Nothing) Then
                Me.tableDSSD.InitVars
            End If
        End If
        Me.tableDSDS = CType(MyBase.Tables("DSDS"),DSDSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDSDS) Is Nothing) Then
                Me.tableDSDS.InitVars
            End If
        End If
        Me.tableDSDD = CType(MyBase.Tables("DSDD"),DSDDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDSDD) Is Nothing) Then
                Me.tableDSDD.InitVars
            End If
        End If
        Me.tableDDSS = CType(MyBase.Tables("DDSS"),DDSSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDDSS) Is Nothing) Then
                Me.tableDDSS.InitVars
            End If
        End If
        Me.tableDDSD = CType(MyBase.Tables("DDSD"),DDSDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDDSD) Is Nothing) Then
                Me.tableDDSD.InitVars
            End If
        End If
        Me.tableDDDS = CType(MyBase.Tables("DDDS"),DDDSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDDDS) Is Nothing) Then
                Me.tableDDDS.InitVars
            End If
        End If
        Me.tableDDDD = CType(MyBase.Tables("DDDD"),DDDDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDDDD) Is Nothing) Then
                Me.tableDDDD.InitVars
            End If
        End If
        Me.relationBirds_TrainingFlown = Me.Relations("Birds_TrainingFlown")
        Me.relationBirds_RacesFlownTemp = Me.Relations("Birds_RacesFlownTemp")
        Me.relationBirds_StockBirdRatings = Me.Relations("Birds_StockBirdRatings")
        Me.relationM1RacesFlown_M1RaceInfo = Me.Relations("M1RacesFlown_M1RaceInfo")
        Me.relationBirds_RacersRatings = Me.Relations("Birds_RacersRatings")
        Me.relationPairs_PairRatings = Me.Relations("Pairs_PairRatings")
        Me.relationFK_Birds_RacesFlown = Me.Relations("FK_Birds_RacesFlown")
        Me.relationRaces_RacesFlown = Me.Relations("Races_RacesFlown")
    End Sub
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet1"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableBirds = New BirdsDataTable()
        MyBase.Tables.Add(Me.tableBirds)
        Me.tableBirdColour = New BirdColourDataTable()
        MyBase.Tables.Add(Me.tableBirdColour)
        Me.tableBirdStrain = New BirdStrainDataTable()
        MyBase.Tables.Add(Me.tableBirdStrain)
        Me.tableCalendarInfo = New CalendarInfoDataTable()
        MyBase.Tables.Add(Me.tableCalendarInfo)
        Me.tablePairs = New PairsDataTable()
        MyBase.Tables.Add(Me.tablePairs)
        Me.tableRaces = New RacesDataTable()
        MyBase.Tables.Add(Me.tableRaces)
        Me.tableTrainingFlights = New TrainingFlightsDataTable()
        MyBase.Tables.Add(Me.tableTrainingFlights)
        Me.tableTrainingFlown = New TrainingFlownDataTable()
        MyBase.Tables.Add(Me.tableTrainingFlown)
        Me.tableEyeColour = New EyeColourDataTable()
        MyBase.Tables.Add(Me.tableEyeColour)
        Me.tablePairRatings = New PairRatingsDataTable()
        MyBase.Tables.Add(Me.tablePairRatings)
        Me.tableStockBirdRatings = New StockBirdRatingsDataTable()
        MyBase.Tables.Add(Me.tableStockBirdRatings)
        Me.tableM1RaceInfo = New M1RaceInfoDataTable()
        MyBase.Tables.Add(Me.tableM1RaceInfo)
        Me.tableM1RacesFlown = New M1RacesFlownDataTable()
        MyBase.Tables.Add(Me.tableM1RacesFlown)
        Me.tableRacersRatings = New RacersRatingsDataTable()
        MyBase.Tables.Add(Me.tableRacersRatings)
        Me.tableFancierInfo = New FancierInfoDataTable()
        MyBase.Tables.Add(Me.tableFancierInfo)
        Me.tableRacesFlown = New RacesFlownDataTable()
        MyBase.Tables.Add(Me.tableRacesFlown)
        Me.tableRaceTeam = New RaceTeamDataTable()
        MyBase.Tables.Add(Me.tableRaceTeam)
        Me.tableRacesFlownTemp = New RacesFlownTempDataTable(false)
        MyBase.Tables.Add(Me.tableRacesFlownTemp)
        Me._tableS = New SDataTable()
        MyBase.Tables.Add(Me._tableS)
        Me.tableD = New DDataTable()
        MyBase.Tables.Add(Me.tableD)
        Me.tableSS = New SSDataTable()
        MyBase.Tables.Add(Me.tableSS)
        Me.tableSD = New SDDataTable()
        MyBase.Tables.Add(Me.tableSD)
        Me.tableDS = New DSDataTable()
        MyBase.Tables.Add(Me.tableDS)
        Me.tableDD = New DDDataTable()
        MyBase.Tables.Add(Me.tableDD)
        Me.tableSSS = New SSSDataTable()
        MyBase.Tables.Add(Me.tableSSS)
        Me.tableSSD = New SSDDataTable()
        MyBase.Tables.Add(Me.tableSSD)
        Me.tableSDS = New SDSDataTable()
        MyBase.Tables.Add(Me.tableSDS)
        Me.tableSDD = New SDDDataTable()
        MyBase.Tables.Add(Me.tableSDD)
        Me.tableDSS = New DSSDataTable()
        MyBase.Tables.Add(Me.tableDSS)
        Me.tableDSD = New DSDDataTable()
        MyBase.Tables.Add(Me.tableDSD)
        Me.tableDDS = New DDSDataTable()
        MyBase.Tables.Add(Me.tableDDS)
        Me.tableDDD = New DDDDataTable()
        MyBase.Tables.Add(Me.tableDDD)
        Me.tableOffspring = New OffspringDataTable()
        MyBase.Tables.Add(Me.tableOffspring)
        Me.tableRaceEntryTemp = New RaceEntryTempDataTable()
        MyBase.Tables.Add(Me.tableRaceEntryTemp)
        Me.tableStockCockRatingsTemp = New StockCockRatingsTempDataTable()
        MyBase.Tables.Add(Me.tableStockCockRatingsTemp)
        Me.tableStockHenRatingsTemp = New StockHenRatingsTempDataTable()
        MyBase.Tables.Add(Me.tableStockHenRatingsTemp)
        Me.tableBirdsTemp = New BirdsTempDataTable()
        MyBase.Tables.Add(Me.tableBirdsTemp)
        Me.tableBirdsPredictedTemp = New BirdsPredictedTempDataTable()
        MyBase.Tables.Add(Me.tableBirdsPredictedTemp)
        Me.tableBradedexLiveData = New BradedexLiveDataDataTable()
        MyBase.Tables.Add(Me.tableBradedexLiveData)
        Me.tableBradedexBasketingData = New BradedexBasketingDataDataTable()
        MyBase.Tables.Add(Me.tableBradedexBasketingData)
        Me.tableSSSS = New SSSSDataTable()
        MyBase.Tables.Add(Me.tableSSSS)
        Me.tableSSSD = New SSSDDataTable()
        MyBase.Tables.Add(Me.tableSSSD)
        Me.tableSSDS = New SSDSDataTable()
        MyBase.Tables.Add(Me.tableSSDS)
        Me.tableSSDD = New SSDDDataTable()
        MyBase.Tables.Add(Me.tableSSDD)
        Me.tableSDSS = New SDSSDataTable()
        MyBase.Tables.Add(Me.tableSDSS)
        Me.tableSDSD = New SDSDDataTable()
        MyBase.Tables.Add(Me.tableSDSD)
        Me.tableSDDS = New SDDSDataTable()
        MyBase.Tables.Add(Me.tableSDDS)
        Me.tableSDDD = New SDDDDataTable()
        MyBase.Tables.Add(Me.tableSDDD)
        Me.tableDSSS = New DSSSDataTable()
        MyBase.Tables.Add(Me.tableDSSS)
        Me.tableDSSD = New DSSDDataTable()
        MyBase.Tables.Add(Me.tableDSSD)
        Me.tableDSDS = New DSDSDataTable()
        MyBase.Tables.Add(Me.tableDSDS)
        Me.tableDSDD = New DSDDDataTable()
        MyBase.Tables.Add(Me.tableDSDD)
        Me.tableDDSS = New DDSSDataTable()
        MyBase.Tables.Add(Me.tableDDSS)
        Me.tableDDSD = New DDSDDataTable()
        MyBase.Tables.Add(Me.tableDDSD)
        Me.tableDDDS = New DDDSDataTable()
        MyBase.Tables.Add(Me.tableDDDS)
        Me.tableDDDD = New DDDDDataTable()
        MyBase.Tables.Add(Me.tableDDDD)
        Me.relationBirds_TrainingFlown = New Global.System.Data.DataRelation("Birds_TrainingFlown", New Global.System.Data.DataColumn() {Me.tableBirds.BandNoColumn}, New Global.System.Data.DataColumn() {Me.tableTrainingFlown.RingNoColumn}, false)
        Me.Relations.Add(Me.relationBirds_TrainingFlown)
        Me.relationBirds_RacesFlownTemp = New Global.System.Data.DataRelation("Birds_RacesFlownTemp", New Global.System.Data.DataColumn() {Me.tableBirds.BandNoColumn}, New Global.System.Data.DataColumn() {Me.tableRacesFlownTemp.BandNoColumn}, false)
        Me.Relations.Add(Me.relationBirds_RacesFlownTemp)
        Me.relationBirds_StockBirdRatings = New Global.System.Data.DataRelation("Birds_StockBirdRatings", New Global.System.Data.DataColumn() {Me.tableBirds.BandNoColumn}, New Global.System.Data.DataColumn() {Me.tableStockBirdRatings.RingNoColumn}, false)
        Me.Relations.Add(Me.relationBirds_StockBirdRatings)
        Me.relationM1RacesFlown_M1RaceInfo = New Global.System.Data.DataRelation("M1RacesFlown_M1RaceInfo", New Global.System.Data.DataColumn() {Me.tableM1RacesFlown.EventNoColumn}, New Global.System.Data.DataColumn() {Me.tableM1RaceInfo.EventNoColumn}, false)
        Me.Relations.Add(Me.relationM1RacesFlown_M1RaceInfo)
        Me.relationBirds_RacersRatings = New Global.System.Data.DataRelation("Birds_RacersRatings", New Global.System.Data.DataColumn() {Me.tableBirds.BandNoColumn}, New Global.System.Data.DataColumn() {Me.tableRacersRatings.BandNoColumn}, false)
        Me.Relations.Add(Me.relationBirds_RacersRatings)
        Me.relationPairs_PairRatings = New Global.System.Data.DataRelation("Pairs_PairRatings", New Global.System.Data.DataColumn() {Me.tablePairs.PairIdColumn}, New Global.System.Data.DataColumn() {Me.tablePairRatings.PairIdColumn}, false)
        Me.Relations.Add(Me.relationPairs_PairRatings)
        Me.relationFK_Birds_RacesFlown = New Global.System.Data.DataRelation("FK_Birds_RacesFlown", New Global.System.Data.DataColumn() {Me.tableBirds.BandNoColumn}, New Global.System.Data.DataColumn() {Me.tableRacesFlown.BandNoColumn}, false)
        Me.Relations.Add(Me.relationFK_Birds_RacesFlown)
        Me.relationRaces_RacesFlown = New Global.System.Data.DataRelation("Races_RacesFlown", New Global.System.Data.DataColumn() {Me.tableRaces.RaceNameColumn, Me.tableRaces.RaceDateColumn}, New Global.System.Data.DataColumn() {Me.tableRacesFlown.RaceNameColumn, Me.tableRacesFlown.RaceDateColumn}, false)
        Me.Relations.Add(Me.relationRaces_RacesFlown)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBirds() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBirdColour() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBirdStrain() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCalendarInfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePairs() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRaces() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTrainingFlights() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTrainingFlown() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEyeColour() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePairRatings() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeStockBirdRatings() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeM1RaceInfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeM1RacesFlown() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRacersRatings() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFancierInfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRacesFlown() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRaceTeam() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRacesFlownTemp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSSS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSSD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSDS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSDD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDSS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDSD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDDS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDDD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOffspring() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRaceEntryTemp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeStockCockRatingsTemp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeStockHenRatingsTemp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBirdsTemp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBirdsPredictedTemp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBradedexLiveData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBradedexBasketingData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSSSS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSSSD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSSDS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSSDD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSDSS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSDSD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSDDS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSDDD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDSSS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDSSD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDSDS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDSDD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDDSS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDDSD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDDDS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDDDD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DataSet1 = New DataSet1()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitExpressions()
        Me.RacesFlownTemp.ChartVelocityColumn.Expression = "(Velocity)/100"
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BirdsDataTable
        Inherits Global.System.Data.TypedTableBase(Of BirdsRow)
        
        Private columnRingNo As Global.System.Data.DataColumn
        
        Private columnRingLetters As Global.System.Data.DataColumn
        
        Private columnRingYear As Global.System.Data.DataColumn
        
        Private columnRingNoVal As Global.System.Data.DataColumn
        
        Private columnLettersAbrev As Global.System.Data.DataColumn
        
        Private columnBirdColour As Global.System.Data.DataColumn
        
        Private columnEyeColour As Global.System.Data.DataColumn
        
        Private columnSex As Global.System.Data.DataColumn
        
        Private columnBirdName As Global.System.Data.DataColumn
        
        Private columnStrain As Global.System.Data.DataColumn
        
        Private columnHatchDate As Global.System.Data.DataColumn
        
        Private columnStockBird As Global.System.Data.DataColumn
        
        Private columnRaceBird As Global.System.Data.DataColumn
        
        Private columnNotInLoft As Global.System.Data.DataColumn
        
        Private columnNotInLoftReason As Global.System.Data.DataColumn
        
        Private columnPedNotes As Global.System.Data.DataColumn
        
        Private columnGenNotes As Global.System.Data.DataColumn
        
        Private columnSpecialNote As Global.System.Data.DataColumn
        
        Private columnTeam As Global.System.Data.DataColumn
        
        Private columnFotoBird As Global.System.Data.DataColumn
        
        Private columnFotoEye As Global.System.Data.DataColumn
        
        Private columnFancierStockRating As Global.System.Data.DataColumn
        
        Private columnFancierRaceRating As Global.System.Data.DataColumn
        
        Private columnBandNo As Global.System.Data.DataColumn
        
        Private columnSire As Global.System.Data.DataColumn
        
        Private columnDam As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Birds"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RingNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRingNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RingLettersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRingLetters
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RingYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRingYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RingNoValColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRingNoVal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LettersAbrevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLettersAbrev
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BirdColourColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBirdColour
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EyeColourColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEyeColour
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BirdNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBirdName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StrainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStrain
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HatchDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHatchDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StockBirdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockBird
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RaceBirdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRaceBird
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NotInLoftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotInLoft
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NotInLoftReasonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotInLoftReason
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PedNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GenNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SpecialNoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TeamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FotoBirdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFotoBird
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FotoEyeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFotoEye
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FancierStockRatingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFancierStockRating
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FancierRaceRatingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFancierRaceRating
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BandNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBandNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSire
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As BirdsRow
            Get
                Return CType(Me.Rows(index),BirdsRow)
            End Get
        End Property
        
        Public Event BirdsRowChanging As BirdsRowChangeEventHandler
        
        Public Event BirdsRowChanged As BirdsRowChangeEventHandler
        
        Public Event BirdsRowDeleting As BirdsRowChangeEventHandler
        
    End Class
    
End Class

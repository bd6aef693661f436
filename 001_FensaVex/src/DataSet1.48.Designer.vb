Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BirdsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGenNotesNull()
            Me(Me.tableBirds.GenNotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpecialNoteNull() As Boolean
            Return Me.IsNull(Me.tableBirds.SpecialNoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpecialNoteNull()
            Me(Me.tableBirds.SpecialNoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTeamNull() As Boolean
            Return Me.IsNull(Me.tableBirds.TeamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTeamNull()
            Me(Me.tableBirds.TeamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFotoBirdNull() As Boolean
            Return Me.IsNull(Me.tableBirds.FotoBirdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFotoBirdNull()
            Me(Me.tableBirds.FotoBirdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFotoEyeNull() As Boolean
            Return Me.IsNull(Me.tableBirds.FotoEyeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFotoEyeNull()
            Me(Me.tableBirds.FotoEyeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFancierStockRatingNull() As Boolean
            Return Me.IsNull(Me.tableBirds.FancierStockRatingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFancierStockRatingNull()
            Me(Me.tableBirds.FancierStockRatingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFancierRaceRatingNull() As Boolean
            Return Me.IsNull(Me.tableBirds.FancierRaceRatingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFancierRaceRatingNull()
            Me(Me.tableBirds.FancierRaceRatingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBandNoNull() As Boolean
            Return Me.IsNull(Me.tableBirds.BandNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBandNoNull()
            Me(Me.tableBirds.BandNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSireNull() As Boolean
            Return Me.IsNull(Me.tableBirds.SireColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSireNull()
            Me(Me.tableBirds.SireColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDamNull() As Boolean
            Return Me.IsNull(Me.tableBirds.DamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDamNull()
            Me(Me.tableBirds.DamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTrainingFlownRows() As TrainingFlownRow()
            If (Me.Table.ChildRelations("Birds_TrainingFlown") Is Nothing) Then
                Return New TrainingFlownRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Birds_TrainingFlown")),TrainingFlownRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetRacesFlownTempRows() As RacesFlownTempRow()
            If (Me.Table.ChildRelations("Birds_RacesFlownTemp") Is Nothing) Then
                Return New RacesFlownTempRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Birds_RacesFlownTemp")),RacesFlownTempRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetStockBirdRatingsRows() As StockBirdRatingsRow()
            If (Me.Table.ChildRelations("Birds_StockBirdRatings") Is Nothing) Then
                Return New StockBirdRatingsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Birds_StockBirdRatings")),StockBirdRatingsRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetRacersRatingsRows() As RacersRatingsRow()
            If (Me.Table.ChildRelations("Birds_RacersRatings") Is Nothing) Then
                Return New RacersRatingsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Birds_RacersRatings")),RacersRatingsRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetRacesFlownRows() As RacesFlownRow()
            If (Me.Table.ChildRelations("FK_Birds_RacesFlown") Is Nothing) Then
                Return New RacesFlownRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Birds_RacesFlown")),RacesFlownRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class BirdColourRow
        Inherits Global.System.Data.DataRow
        
        Private tableBirdColour As BirdColourDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBirdColour = CType(Me.Table,BirdColourDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BirdColour() As String
            Get
                Return CType(Me(Me.tableBirdColour.BirdColourColumn),String)
            End Get
            Set
                Me(Me.tableBirdColour.BirdColourColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class BirdStrainRow
        Inherits Global.System.Data.DataRow
        
        Private tableBirdStrain As BirdStrainDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBirdStrain = CType(Me.Table,BirdStrainDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Strain() As String
            Get
                Return CType(Me(Me.tableBirdStrain.StrainColumn),String)
            End Get
            Set
                Me(Me.tableBirdStrain.StrainColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CalendarInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tableCalendarInfo As CalendarInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCalendarInfo = CType(Me.Table,CalendarInfoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Date() As Date
            Get
                Return CType(Me(Me.tableCalendarInfo.DateColumn),Date)
            End Get
            Set
                Me(Me.tableCalendarInfo.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Info() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalendarInfo.InfoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Info' in table 'CalendarInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalendarInfo.InfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInfoNull() As Boolean
            Return Me.IsNull(Me.tableCalendarInfo.InfoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInfoNull()
            Me(Me.tableCalendarInfo.InfoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PairsRow
        Inherits Global.System.Data.DataRow
        
        Private tablePairs As PairsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePairs = CType(Me.Table,PairsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PairId() As Integer
            Get
                Return CType(Me(Me.tablePairs.PairIdColumn),Integer)
            End Get
            Set
                Me(Me.tablePairs.PairIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PairName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePairs.PairNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PairName' in table 'Pairs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePairs.PairNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CockRingNo() As String
            Get
                Return CType(Me(Me.tablePairs.CockRingNoColumn),String)
            End Get
            Set
                Me(Me.tablePairs.CockRingNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HenRingNo() As String
            Get
                Return CType(Me(Me.tablePairs.HenRingNoColumn),String)
            End Get
            Set
                Me(Me.tablePairs.HenRingNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PairedDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePairs.PairedDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PairedDate' in table 'Pairs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePairs.PairedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PairNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tablePairs.PairNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PairNotes' in table 'Pairs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePairs.PairNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FancierPairRating() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePairs.FancierPairRatingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FancierPairRating' in table 'Pairs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePairs.FancierPairRatingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FancierPairRating1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePairs.FancierPairRating1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FancierPairRating1' in table 'Pairs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePairs.FancierPairRating1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPairNameNull() As Boolean
            Return Me.IsNull(Me.tablePairs.PairNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPairNameNull()
            Me(Me.tablePairs.PairNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPairedDateNull() As Boolean
            Return Me.IsNull(Me.tablePairs.PairedDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPairedDateNull()
            Me(Me.tablePairs.PairedDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPairNotesNull() As Boolean
            Return Me.IsNull(Me.tablePairs.PairNotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPairNotesNull()
            Me(Me.tablePairs.PairNotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFancierPairRatingNull() As Boolean
            Return Me.IsNull(Me.tablePairs.FancierPairRatingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFancierPairRatingNull()
            Me(Me.tablePairs.FancierPairRatingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFancierPairRating1Null() As Boolean
            Return Me.IsNull(Me.tablePairs.FancierPairRating1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFancierPairRating1Null()
            Me(Me.tablePairs.FancierPairRating1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetPairRatingsRows() As PairRatingsRow()
            If (Me.Table.ChildRelations("Pairs_PairRatings") Is Nothing) Then
                Return New PairRatingsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Pairs_PairRatings")),PairRatingsRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RacesRow
        Inherits Global.System.Data.DataRow
        
        Private tableRaces As RacesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRaces = CType(Me.Table,RacesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RaceName() As String
            Get
                Return CType(Me(Me.tableRaces.RaceNameColumn),String)
            End Get
            Set
                Me(Me.tableRaces.RaceNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RaceDate() As Date
            Get
                Return CType(Me(Me.tableRaces.RaceDateColumn),Date)
            End Get
            Set
                Me(Me.tableRaces.RaceDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RaceDistance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRaces.RaceDistanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RaceDistance' in table 'Races' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaces.RaceDistanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BirdsUnderScheme() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableRaces.BirdsUnderSchemeColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BirdsUnderScheme' in table 'Races' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaces.BirdsUnderSchemeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AmountPerBird() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRaces.AmountPerBirdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmountPerBird' in table 'Races' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaces.AmountPerBirdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NomFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRaces.NomFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomFee' in table 'Races' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaces.NomFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Weather() As String
            Get
                Try 
                    Return CType(Me(Me.tableRaces.WeatherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Weather' in table 'Races' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaces.WeatherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Temperature() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRaces.TemperatureColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Temperature' in table 'Races' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaces.TemperatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RatingsUpdated() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRaces.RatingsUpdatedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RatingsUpdated' in table 'Races' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaces.RatingsUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRaceDistanceNull() As Boolean
            Return Me.IsNull(Me.tableRaces.RaceDistanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRaceDistanceNull()
            Me(Me.tableRaces.RaceDistanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBirdsUnderSchemeNull() As Boolean
            Return Me.IsNull(Me.tableRaces.BirdsUnderSchemeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBirdsUnderSchemeNull()
            Me(Me.tableRaces.BirdsUnderSchemeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmountPerBirdNull() As Boolean
            Return Me.IsNull(Me.tableRaces.AmountPerBirdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmountPerBirdNull()
            Me(Me.tableRaces.AmountPerBirdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNomFeeNull() As Boolean
            Return Me.IsNull(Me.tableRaces.NomFeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNomFeeNull()
            Me(Me.tableRaces.NomFeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWeatherNull() As Boolean
            Return Me.IsNull(Me.tableRaces.WeatherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWeatherNull()
            Me(Me.tableRaces.WeatherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTemperatureNull() As Boolean
            Return Me.IsNull(Me.tableRaces.TemperatureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTemperatureNull()
            Me(Me.tableRaces.TemperatureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRatingsUpdatedNull() As Boolean
            Return Me.IsNull(Me.tableRaces.RatingsUpdatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRatingsUpdatedNull()
            Me(Me.tableRaces.RatingsUpdatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetRacesFlownRows() As RacesFlownRow()
            If (Me.Table.ChildRelations("Races_RacesFlown") Is Nothing) Then
                Return New RacesFlownRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Races_RacesFlown")),RacesFlownRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TrainingFlightsRow
        Inherits Global.System.Data.DataRow
        
        Private tableTrainingFlights As TrainingFlightsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTrainingFlights = CType(Me.Table,TrainingFlightsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TrainingPoint() As String
            Get
                Return CType(Me(Me.tableTrainingFlights.TrainingPointColumn),String)
            End Get
            Set
                Me(Me.tableTrainingFlights.TrainingPointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TrainingDate() As Date
            Get
                Return CType(Me(Me.tableTrainingFlights.TrainingDateColumn),Date)
            End Get
            Set
                Me(Me.tableTrainingFlights.TrainingDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TrainingDistance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTrainingFlights.TrainingDistanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrainingDistance' in table 'TrainingFlights' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingFlights.TrainingDistanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTrainingDistanceNull() As Boolean
            Return Me.IsNull(Me.tableTrainingFlights.TrainingDistanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTrainingDistanceNull()
            Me(Me.tableTrainingFlights.TrainingDistanceColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TrainingFlownRow
        Inherits Global.System.Data.DataRow
        
        Private tableTrainingFlown As TrainingFlownDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTrainingFlown = CType(Me.Table,TrainingFlownDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingNo() As String
            Get
                Return CType(Me(Me.tableTrainingFlown.RingNoColumn),String)
            End Get
            Set
                Me(Me.tableTrainingFlown.RingNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BirdColour() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingFlown.BirdColourColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BirdColour' in table 'TrainingFlown' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingFlown.BirdColourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sex() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingFlown.SexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sex' in table 'TrainingFlown' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingFlown.SexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TrainingPoint() As String
            Get
                Return CType(Me(Me.tableTrainingFlown.TrainingPointColumn),String)
            End Get
            Set
                Me(Me.tableTrainingFlown.TrainingPointColumn) = value
            End Set
        End Property
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TrainingFlownRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TrainingDate() As Date
            Get
                Return CType(Me(Me.tableTrainingFlown.TrainingDateColumn),Date)
            End Get
            Set
                Me(Me.tableTrainingFlown.TrainingDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TrainingDistance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTrainingFlown.TrainingDistanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrainingDistance' in table 'TrainingFlown' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingFlown.TrainingDistanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Velocity() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTrainingFlown.VelocityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Velocity' in table 'TrainingFlown' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingFlown.VelocityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Weather() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrainingFlown.WeatherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Weather' in table 'TrainingFlown' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingFlown.WeatherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LoftPos() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTrainingFlown.LoftPosColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoftPos' in table 'TrainingFlown' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingFlown.LoftPosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LoftPoints() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTrainingFlown.LoftPointsColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoftPoints' in table 'TrainingFlown' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrainingFlown.LoftPointsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BirdsRow() As BirdsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Birds_TrainingFlown")),BirdsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Birds_TrainingFlown"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBirdColourNull() As Boolean
            Return Me.IsNull(Me.tableTrainingFlown.BirdColourColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBirdColourNull()
            Me(Me.tableTrainingFlown.BirdColourColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSexNull() As Boolean
            Return Me.IsNull(Me.tableTrainingFlown.SexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSexNull()
            Me(Me.tableTrainingFlown.SexColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTrainingDistanceNull() As Boolean
            Return Me.IsNull(Me.tableTrainingFlown.TrainingDistanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTrainingDistanceNull()
            Me(Me.tableTrainingFlown.TrainingDistanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVelocityNull() As Boolean
            Return Me.IsNull(Me.tableTrainingFlown.VelocityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVelocityNull()
            Me(Me.tableTrainingFlown.VelocityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWeatherNull() As Boolean
            Return Me.IsNull(Me.tableTrainingFlown.WeatherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWeatherNull()
            Me(Me.tableTrainingFlown.WeatherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoftPosNull() As Boolean
            Return Me.IsNull(Me.tableTrainingFlown.LoftPosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoftPosNull()
            Me(Me.tableTrainingFlown.LoftPosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoftPointsNull() As Boolean
            Return Me.IsNull(Me.tableTrainingFlown.LoftPointsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoftPointsNull()
            Me(Me.tableTrainingFlown.LoftPointsColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EyeColourRow
        Inherits Global.System.Data.DataRow
        
        Private tableEyeColour As EyeColourDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEyeColour = CType(Me.Table,EyeColourDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EyeColour() As String
            Get
                Return CType(Me(Me.tableEyeColour.EyeColourColumn),String)
            End Get
            Set
                Me(Me.tableEyeColour.EyeColourColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PairRatingsRow
        Inherits Global.System.Data.DataRow
        
        Private tablePairRatings As PairRatingsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePairRatings = CType(Me.Table,PairRatingsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PairId() As Integer
            Get
                Return CType(Me(Me.tablePairRatings.PairIdColumn),Integer)
            End Get
            Set
                Me(Me.tablePairRatings.PairIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RatedYear() As String
            Get
                Return CType(Me(Me.tablePairRatings.RatedYearColumn),String)
            End Get
            Set
                Me(Me.tablePairRatings.RatedYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rating() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePairRatings.RatingColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rating' in table 'PairRatings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePairRatings.RatingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PairsRow() As PairsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Pairs_PairRatings")),PairsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Pairs_PairRatings"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRatingNull() As Boolean
            Return Me.IsNull(Me.tablePairRatings.RatingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRatingNull()
            Me(Me.tablePairRatings.RatingColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class StockBirdRatingsRow
        Inherits Global.System.Data.DataRow
        
        Private tableStockBirdRatings As StockBirdRatingsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableStockBirdRatings = CType(Me.Table,StockBirdRatingsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingNo() As String
            Get
                Return CType(Me(Me.tableStockBirdRatings.RingNoColumn),String)
            End Get
            Set
                Me(Me.tableStockBirdRatings.RingNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RatedYear() As String
            Get
                Return CType(Me(Me.tableStockBirdRatings.RatedYearColumn),String)
            End Get
            Set
                Me(Me.tableStockBirdRatings.RatedYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rating() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStockBirdRatings.RatingColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rating' in table 'StockBirdRatings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockBirdRatings.RatingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BirdsRow() As BirdsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Birds_StockBirdRatings")),BirdsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Birds_StockBirdRatings"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRatingNull() As Boolean
            Return Me.IsNull(Me.tableStockBirdRatings.RatingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRatingNull()
            Me(Me.tableStockBirdRatings.RatingColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class M1RaceInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tableM1RaceInfo As M1RaceInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM1RaceInfo = CType(Me.Table,M1RaceInfoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BandNo() As String
            Get
                Return CType(Me(Me.tableM1RaceInfo.BandNoColumn),String)
            End Get
            Set
                Me(Me.tableM1RaceInfo.BandNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClockDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableM1RaceInfo.ClockDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClockDate' in table 'M1RaceInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableM1RaceInfo.ClockDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClockTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableM1RaceInfo.ClockTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClockTime' in table 'M1RaceInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableM1RaceInfo.ClockTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Colour() As String
            Get
                Try 
                    Return CType(Me(Me.tableM1RaceInfo.ColourColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Colour' in table 'M1RaceInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableM1RaceInfo.ColourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sex() As String
            Get
                Try 
                    Return CType(Me(Me.tableM1RaceInfo.SexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sex' in table 'M1RaceInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableM1RaceInfo.SexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Position() As Short
            Get
                Try 
                    Return CType(Me(Me.tableM1RaceInfo.PositionColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Position' in table 'M1RaceInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableM1RaceInfo.PositionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EventNo() As Short
            Get
                Return CType(Me(Me.tableM1RaceInfo.EventNoColumn),Short)
            End Get
            Set
                Me(Me.tableM1RaceInfo.EventNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M1RacesFlownRow() As M1RacesFlownRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("M1RacesFlown_M1RaceInfo")),M1RacesFlownRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("M1RacesFlown_M1RaceInfo"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClockDateNull() As Boolean
            Return Me.IsNull(Me.tableM1RaceInfo.ClockDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClockDateNull()
            Me(Me.tableM1RaceInfo.ClockDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClockTimeNull() As Boolean
            Return Me.IsNull(Me.tableM1RaceInfo.ClockTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClockTimeNull()
            Me(Me.tableM1RaceInfo.ClockTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColourNull() As Boolean
            Return Me.IsNull(Me.tableM1RaceInfo.ColourColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColourNull()
            Me(Me.tableM1RaceInfo.ColourColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSexNull() As Boolean
            Return Me.IsNull(Me.tableM1RaceInfo.SexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSexNull()
            Me(Me.tableM1RaceInfo.SexColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPositionNull() As Boolean
            Return Me.IsNull(Me.tableM1RaceInfo.PositionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPositionNull()
            Me(Me.tableM1RaceInfo.PositionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class M1RacesFlownRow
        Inherits Global.System.Data.DataRow
        
        Private tableM1RacesFlown As M1RacesFlownDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM1RacesFlown = CType(Me.Table,M1RacesFlownDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RaceType() As String
            Get
                Try 
                    Return CType(Me(Me.tableM1RacesFlown.RaceTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RaceType' in table 'M1RacesFlown' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableM1RacesFlown.RaceTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateFlown() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM1RacesFlown.DateFlownColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateFlown' in table 'M1RacesFlown' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableM1RacesFlown.DateFlownColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EventNo() As Short
            Get
                Return CType(Me(Me.tableM1RacesFlown.EventNoColumn),Short)
            End Get
            Set
                Me(Me.tableM1RacesFlown.EventNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRaceTypeNull() As Boolean
            Return Me.IsNull(Me.tableM1RacesFlown.RaceTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRaceTypeNull()
            Me(Me.tableM1RacesFlown.RaceTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateFlownNull() As Boolean
            Return Me.IsNull(Me.tableM1RacesFlown.DateFlownColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateFlownNull()
            Me(Me.tableM1RacesFlown.DateFlownColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetM1RaceInfoRows() As M1RaceInfoRow()
            If (Me.Table.ChildRelations("M1RacesFlown_M1RaceInfo") Is Nothing) Then
                Return New M1RaceInfoRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("M1RacesFlown_M1RaceInfo")),M1RaceInfoRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RacersRatingsRow
        Inherits Global.System.Data.DataRow
        
        Private tableRacersRatings As RacersRatingsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRacersRatings = CType(Me.Table,RacersRatingsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BandNo() As String
            Get
                Return CType(Me(Me.tableRacersRatings.BandNoColumn),String)
            End Get
            Set
                Me(Me.tableRacersRatings.BandNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RatedYear() As String
            Get
                Return CType(Me(Me.tableRacersRatings.RatedYearColumn),String)
            End Get
            Set
                Me(Me.tableRacersRatings.RatedYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rating() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRacersRatings.RatingColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rating' in table 'RacersRatings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacersRatings.RatingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sire() As String
            Get
                Try 
                    Return CType(Me(Me.tableRacersRatings.SireColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sire' in table 'RacersRatings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacersRatings.SireColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dam() As String
            Get
                Try 
                    Return CType(Me(Me.tableRacersRatings.DamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dam' in table 'RacersRatings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacersRatings.DamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RacesFlown() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRacersRatings.RacesFlownColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RacesFlown' in table 'RacersRatings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacersRatings.RacesFlownColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BirdsRow() As BirdsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Birds_RacersRatings")),BirdsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Birds_RacersRatings"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRatingNull() As Boolean
            Return Me.IsNull(Me.tableRacersRatings.RatingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRatingNull()
            Me(Me.tableRacersRatings.RatingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSireNull() As Boolean
            Return Me.IsNull(Me.tableRacersRatings.SireColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSireNull()
            Me(Me.tableRacersRatings.SireColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDamNull() As Boolean
            Return Me.IsNull(Me.tableRacersRatings.DamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDamNull()
            Me(Me.tableRacersRatings.DamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRacesFlownNull() As Boolean
            Return Me.IsNull(Me.tableRacersRatings.RacesFlownColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRacesFlownNull()
            Me(Me.tableRacersRatings.RacesFlownColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class FancierInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tableFancierInfo As FancierInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFancierInfo = CType(Me.Table,FancierInfoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnionName() As String
            Get
                Return CType(Me(Me.tableFancierInfo.UnionNameColumn),String)
            End Get
            Set
                Me(Me.tableFancierInfo.UnionNameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RaceEntryTempRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Distance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRaceEntryTemp.DistanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Distance' in table 'RaceEntryTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceEntryTemp.DistanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Velocity() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRaceEntryTemp.VelocityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Velocity' in table 'RaceEntryTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceEntryTemp.VelocityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Weather() As String
            Get
                If Me.IsWeatherNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableRaceEntryTemp.WeatherColumn),String)
                End If
            End Get
            Set
                Me(Me.tableRaceEntryTemp.WeatherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Temperature() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRaceEntryTemp.TemperatureColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Temperature' in table 'RaceEntryTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceEntryTemp.TemperatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LoftPos() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRaceEntryTemp.LoftPosColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoftPos' in table 'RaceEntryTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceEntryTemp.LoftPosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClubPos() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRaceEntryTemp.ClubPosColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubPos' in table 'RaceEntryTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceEntryTemp.ClubPosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FedPos() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRaceEntryTemp.FedPosColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FedPos' in table 'RaceEntryTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceEntryTemp.FedPosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnionPos() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRaceEntryTemp.UnionPosColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnionPos' in table 'RaceEntryTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceEntryTemp.UnionPosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nom() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRaceEntryTemp.NomColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nom' in table 'RaceEntryTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceEntryTemp.NomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pool1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRaceEntryTemp.Pool1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pool1' in table 'RaceEntryTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceEntryTemp.Pool1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pool2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRaceEntryTemp.Pool2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pool2' in table 'RaceEntryTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceEntryTemp.Pool2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pool3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRaceEntryTemp.Pool3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pool3' in table 'RaceEntryTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceEntryTemp.Pool3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pool4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRaceEntryTemp.Pool4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pool4' in table 'RaceEntryTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceEntryTemp.Pool4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pool5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRaceEntryTemp.Pool5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pool5' in table 'RaceEntryTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceEntryTemp.Pool5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pool6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRaceEntryTemp.Pool6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pool6' in table 'RaceEntryTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceEntryTemp.Pool6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Special() As String
            Get
                If Me.IsSpecialNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableRaceEntryTemp.SpecialColumn),String)
                End If
            End Get
            Set
                Me(Me.tableRaceEntryTemp.SpecialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Team() As String
            Get
                If Me.IsTeamNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableRaceEntryTemp.TeamColumn),String)
                End If
            End Get
            Set
                Me(Me.tableRaceEntryTemp.TeamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrizeMoney() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRaceEntryTemp.PrizeMoneyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrizeMoney' in table 'RaceEntryTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceEntryTemp.PrizeMoneyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LoftPoints() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRaceEntryTemp.LoftPointsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoftPoints' in table 'RaceEntryTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceEntryTemp.LoftPointsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FancierRating() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRaceEntryTemp.FancierRatingColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FancierRating' in table 'RaceEntryTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRaceEntryTemp.FancierRatingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRingNoNull() As Boolean
            Return Me.IsNull(Me.tableRaceEntryTemp.RingNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRingNoNull()
            Me(Me.tableRaceEntryTemp.RingNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRingLettersNull() As Boolean
            Return Me.IsNull(Me.tableRaceEntryTemp.RingLettersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRingLettersNull()
            Me(Me.tableRaceEntryTemp.RingLettersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRingYearNull() As Boolean
            Return Me.IsNull(Me.tableRaceEntryTemp.RingYearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRingYearNull()
            Me(Me.tableRaceEntryTemp.RingYearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBirdColourNull() As Boolean
            Return Me.IsNull(Me.tableRaceEntryTemp.BirdColourColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBirdColourNull()
            Me(Me.tableRaceEntryTemp.BirdColourColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSexNull() As Boolean
            Return Me.IsNull(Me.tableRaceEntryTemp.SexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSexNull()
            Me(Me.tableRaceEntryTemp.SexColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRaceNameNull() As Boolean
            Return Me.IsNull(Me.tableRaceEntryTemp.RaceNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRaceNameNull()
            Me(Me.tableRaceEntryTemp.RaceNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDistanceNull() As Boolean
            Return Me.IsNull(Me.tableRaceEntryTemp.DistanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDistanceNull()
            Me(Me.tableRaceEntryTemp.DistanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVelocityNull() As Boolean
            Return Me.IsNull(Me.tableRaceEntryTemp.VelocityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVelocityNull()
            Me(Me.tableRaceEntryTemp.VelocityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWeatherNull() As Boolean
            Return Me.IsNull(Me.tableRaceEntryTemp.WeatherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWeatherNull()
            Me(Me.tableRaceEntryTemp.WeatherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTemperatureNull() As Boolean
            Return Me.IsNull(Me.tableRaceEntryTemp.TemperatureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTemperatureNull()
            Me(Me.tableRaceEntryTemp.TemperatureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoftPosNull() As Boolean
            Return Me.IsNull(Me.tableRaceEntryTemp.LoftPosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoftPosNull()
            Me(Me.tableRaceEntryTemp.LoftPosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClubPosNull() As Boolean
            Return Me.IsNull(Me.tableRaceEntryTemp.ClubPosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClubPosNull()
            Me(Me.tableRaceEntryTemp.ClubPosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFedPosNull() As Boolean
            Return Me.IsNull(Me.tableRaceEntryTemp.FedPosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFedPosNull()
            Me(Me.tableRaceEntryTemp.FedPosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnionPosNull() As Boolean
            Return Me.IsNull(Me.tableRaceEntryTemp.UnionPosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnionPosNull()
            Me(Me.tableRaceEntryTemp.UnionPosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNomNull() As Boolean
            Return Me.IsNull(Me.tableRaceEntryTemp.NomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNomNull()
            Me(Me.tableRaceEntryTemp.NomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPool1Null() As Boolean
            Return Me.IsNull(Me.tableRaceEntryTemp.Pool1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPool1Null()
            Me(Me.tableRaceEntryTemp.Pool1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPool2Null() As Boolean
            Return Me.IsNull(Me.tableRaceEntryTemp.Pool2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPool2Null()
            Me(Me.tableRaceEntryTemp.Pool2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPool3Null() As Boolean
            Return Me.IsNull(Me.tableRaceEntryTemp.Pool3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPool3Null()
            Me(Me.tableRaceEntryTemp.Pool3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPool4Null() As Boolean
            Return Me.IsNull(Me.tableRaceEntryTemp.Pool4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPool4Null()
            Me(Me.tableRaceEntryTemp.Pool4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPool5Null() As Boolean
            Return Me.IsNull(Me.tableRaceEntryTemp.Pool5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPool5Null()
            Me(Me.tableRaceEntryTemp.Pool5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPool6Null() As Boolean
            Return Me.IsNull(Me.tableRaceEntryTemp.Pool6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPool6Null()
            Me(Me.tableRaceEntryTemp.Pool6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpecialNull() As Boolean
            Return Me.IsNull(Me.tableRaceEntryTemp.SpecialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpecialNull()
            Me(Me.tableRaceEntryTemp.SpecialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTeamNull() As Boolean
            Return Me.IsNull(Me.tableRaceEntryTemp.TeamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTeamNull()
            Me(Me.tableRaceEntryTemp.TeamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrizeMoneyNull() As Boolean
            Return Me.IsNull(Me.tableRaceEntryTemp.PrizeMoneyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrizeMoneyNull()
            Me(Me.tableRaceEntryTemp.PrizeMoneyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoftPointsNull() As Boolean
            Return Me.IsNull(Me.tableRaceEntryTemp.LoftPointsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoftPointsNull()
            Me(Me.tableRaceEntryTemp.LoftPointsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFancierRatingNull() As Boolean
            Return Me.IsNull(Me.tableRaceEntryTemp.FancierRatingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFancierRatingNull()
            Me(Me.tableRaceEntryTemp.FancierRatingColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class StockCockRatingsTempRow
        Inherits Global.System.Data.DataRow
        
        Private tableStockCockRatingsTemp As StockCockRatingsTempDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableStockCockRatingsTemp = CType(Me.Table,StockCockRatingsTempDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingNo() As String
            Get
                Return CType(Me(Me.tableStockCockRatingsTemp.RingNoColumn),String)
            End Get
            Set
                Me(Me.tableStockCockRatingsTemp.RingNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RatedYear() As String
            Get
                Return CType(Me(Me.tableStockCockRatingsTemp.RatedYearColumn),String)
            End Get
            Set
                Me(Me.tableStockCockRatingsTemp.RatedYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rating() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStockCockRatingsTemp.RatingColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rating' in table 'StockCockRatingsTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockCockRatingsTemp.RatingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRatingNull() As Boolean
            Return Me.IsNull(Me.tableStockCockRatingsTemp.RatingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRatingNull()
            Me(Me.tableStockCockRatingsTemp.RatingColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class StockHenRatingsTempRow
        Inherits Global.System.Data.DataRow
        
        Private tableStockHenRatingsTemp As StockHenRatingsTempDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableStockHenRatingsTemp = CType(Me.Table,StockHenRatingsTempDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingNo() As String
            Get
                Return CType(Me(Me.tableStockHenRatingsTemp.RingNoColumn),String)
            End Get
            Set
                Me(Me.tableStockHenRatingsTemp.RingNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RatedYear() As String
            Get
                Return CType(Me(Me.tableStockHenRatingsTemp.RatedYearColumn),String)
            End Get
            Set
                Me(Me.tableStockHenRatingsTemp.RatedYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rating() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStockHenRatingsTemp.RatingColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rating' in table 'StockHenRatingsTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockHenRatingsTemp.RatingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRatingNull() As Boolean
            Return Me.IsNull(Me.tableStockHenRatingsTemp.RatingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRatingNull()
            Me(Me.tableStockHenRatingsTemp.RatingColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class BirdsTempRow
        Inherits Global.System.Data.DataRow
        
        Private tableBirdsTemp As BirdsTempDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBirdsTemp = CType(Me.Table,BirdsTempDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableBirdsTemp.RingNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RingNo' in table 'BirdsTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBirdsTemp.RingNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingLetters() As String
            Get
                Return CType(Me(Me.tableBirdsTemp.RingLettersColumn),String)
            End Get
            Set
                Me(Me.tableBirdsTemp.RingLettersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingYear() As String
            Get
                Return CType(Me(Me.tableBirdsTemp.RingYearColumn),String)
            End Get
            Set
                Me(Me.tableBirdsTemp.RingYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingNoVal() As Integer
            Get
                Return CType(Me(Me.tableBirdsTemp.RingNoValColumn),Integer)
            End Get
            Set
                Me(Me.tableBirdsTemp.RingNoValColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

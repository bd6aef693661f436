Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RacesFlownTempRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BirdColour() As String
            Get
                Try 
                    Return CType(Me(Me.tableRacesFlownTemp.BirdColourColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BirdColour' in table 'RacesFlownTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacesFlownTemp.BirdColourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sex() As String
            Get
                Try 
                    Return CType(Me(Me.tableRacesFlownTemp.SexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sex' in table 'RacesFlownTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacesFlownTemp.SexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RaceName() As String
            Get
                Try 
                    Return CType(Me(Me.tableRacesFlownTemp.RaceNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RaceName' in table 'RacesFlownTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacesFlownTemp.RaceNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RaceDate() As Date
            Get
                Return CType(Me(Me.tableRacesFlownTemp.RaceDateColumn),Date)
            End Get
            Set
                Me(Me.tableRacesFlownTemp.RaceDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Distance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRacesFlownTemp.DistanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Distance' in table 'RacesFlownTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacesFlownTemp.DistanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Velocity() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRacesFlownTemp.VelocityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Velocity' in table 'RacesFlownTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacesFlownTemp.VelocityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Weather() As String
            Get
                Try 
                    Return CType(Me(Me.tableRacesFlownTemp.WeatherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Weather' in table 'RacesFlownTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacesFlownTemp.WeatherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Temperature() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRacesFlownTemp.TemperatureColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Temperature' in table 'RacesFlownTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacesFlownTemp.TemperatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LoftPos() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRacesFlownTemp.LoftPosColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoftPos' in table 'RacesFlownTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacesFlownTemp.LoftPosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClubPos() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRacesFlownTemp.ClubPosColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubPos' in table 'RacesFlownTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacesFlownTemp.ClubPosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FedPos() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRacesFlownTemp.FedPosColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FedPos' in table 'RacesFlownTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacesFlownTemp.FedPosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnionPos() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRacesFlownTemp.UnionPosColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnionPos' in table 'RacesFlownTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacesFlownTemp.UnionPosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nom() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRacesFlownTemp.NomColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nom' in table 'RacesFlownTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacesFlownTemp.NomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pool1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRacesFlownTemp.Pool1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pool1' in table 'RacesFlownTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacesFlownTemp.Pool1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pool2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRacesFlownTemp.Pool2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pool2' in table 'RacesFlownTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacesFlownTemp.Pool2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pool3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRacesFlownTemp.Pool3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pool3' in table 'RacesFlownTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacesFlownTemp.Pool3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pool4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRacesFlownTemp.Pool4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pool4' in table 'RacesFlownTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacesFlownTemp.Pool4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pool5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRacesFlownTemp.Pool5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pool5' in table 'RacesFlownTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacesFlownTemp.Pool5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pool6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRacesFlownTemp.Pool6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pool6' in table 'RacesFlownTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacesFlownTemp.Pool6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Special() As String
            Get
                Try 
                    Return CType(Me(Me.tableRacesFlownTemp.SpecialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Special' in table 'RacesFlownTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacesFlownTemp.SpecialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Team() As String
            Get
                Try 
                    Return CType(Me(Me.tableRacesFlownTemp.TeamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Team' in table 'RacesFlownTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacesFlownTemp.TeamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrizeMoney() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRacesFlownTemp.PrizeMoneyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrizeMoney' in table 'RacesFlownTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacesFlownTemp.PrizeMoneyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LoftPoints() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRacesFlownTemp.LoftPointsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoftPoints' in table 'RacesFlownTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacesFlownTemp.LoftPointsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BirdsCompeting() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRacesFlownTemp.BirdsCompetingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BirdsCompeting' in table 'RacesFlownTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacesFlownTemp.BirdsCompetingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChartVelocity() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRacesFlownTemp.ChartVelocityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChartVelocity' in table 'RacesFlownTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacesFlownTemp.ChartVelocityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BirdsRow() As BirdsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Birds_RacesFlownTemp")),BirdsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Birds_RacesFlownTemp"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRingNoNull() As Boolean
            Return Me.IsNull(Me.tableRacesFlownTemp.RingNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRingNoNull()
            Me(Me.tableRacesFlownTemp.RingNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRingLettersNull() As Boolean
            Return Me.IsNull(Me.tableRacesFlownTemp.RingLettersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRingLettersNull()
            Me(Me.tableRacesFlownTemp.RingLettersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRingYearNull() As Boolean
            Return Me.IsNull(Me.tableRacesFlownTemp.RingYearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRingYearNull()
            Me(Me.tableRacesFlownTemp.RingYearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBirdColourNull() As Boolean
            Return Me.IsNull(Me.tableRacesFlownTemp.BirdColourColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBirdColourNull()
            Me(Me.tableRacesFlownTemp.BirdColourColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSexNull() As Boolean
            Return Me.IsNull(Me.tableRacesFlownTemp.SexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSexNull()
            Me(Me.tableRacesFlownTemp.SexColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRaceNameNull() As Boolean
            Return Me.IsNull(Me.tableRacesFlownTemp.RaceNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRaceNameNull()
            Me(Me.tableRacesFlownTemp.RaceNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDistanceNull() As Boolean
            Return Me.IsNull(Me.tableRacesFlownTemp.DistanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDistanceNull()
            Me(Me.tableRacesFlownTemp.DistanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVelocityNull() As Boolean
            Return Me.IsNull(Me.tableRacesFlownTemp.VelocityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVelocityNull()
            Me(Me.tableRacesFlownTemp.VelocityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWeatherNull() As Boolean
            Return Me.IsNull(Me.tableRacesFlownTemp.WeatherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWeatherNull()
            Me(Me.tableRacesFlownTemp.WeatherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTemperatureNull() As Boolean
            Return Me.IsNull(Me.tableRacesFlownTemp.TemperatureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTemperatureNull()
            Me(Me.tableRacesFlownTemp.TemperatureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoftPosNull() As Boolean
            Return Me.IsNull(Me.tableRacesFlownTemp.LoftPosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoftPosNull()
            Me(Me.tableRacesFlownTemp.LoftPosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClubPosNull() As Boolean
            Return Me.IsNull(Me.tableRacesFlownTemp.ClubPosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClubPosNull()
            Me(Me.tableRacesFlownTemp.ClubPosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFedPosNull() As Boolean
            Return Me.IsNull(Me.tableRacesFlownTemp.FedPosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFedPosNull()
            Me(Me.tableRacesFlownTemp.FedPosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnionPosNull() As Boolean
            Return Me.IsNull(Me.tableRacesFlownTemp.UnionPosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnionPosNull()
            Me(Me.tableRacesFlownTemp.UnionPosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNomNull() As Boolean
            Return Me.IsNull(Me.tableRacesFlownTemp.NomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNomNull()
            Me(Me.tableRacesFlownTemp.NomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPool1Null() As Boolean
            Return Me.IsNull(Me.tableRacesFlownTemp.Pool1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPool1Null()
            Me(Me.tableRacesFlownTemp.Pool1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPool2Null() As Boolean
            Return Me.IsNull(Me.tableRacesFlownTemp.Pool2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPool2Null()
            Me(Me.tableRacesFlownTemp.Pool2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPool3Null() As Boolean
            Return Me.IsNull(Me.tableRacesFlownTemp.Pool3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPool3Null()
            Me(Me.tableRacesFlownTemp.Pool3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPool4Null() As Boolean
            Return Me.IsNull(Me.tableRacesFlownTemp.Pool4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPool4Null()
            Me(Me.tableRacesFlownTemp.Pool4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPool5Null() As Boolean
            Return Me.IsNull(Me.tableRacesFlownTemp.Pool5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPool5Null()
            Me(Me.tableRacesFlownTemp.Pool5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPool6Null() As Boolean
            Return Me.IsNull(Me.tableRacesFlownTemp.Pool6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPool6Null()
            Me(Me.tableRacesFlownTemp.Pool6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpecialNull() As Boolean
            Return Me.IsNull(Me.tableRacesFlownTemp.SpecialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpecialNull()
            Me(Me.tableRacesFlownTemp.SpecialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTeamNull() As Boolean
            Return Me.IsNull(Me.tableRacesFlownTemp.TeamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTeamNull()
            Me(Me.tableRacesFlownTemp.TeamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrizeMoneyNull() As Boolean
            Return Me.IsNull(Me.tableRacesFlownTemp.PrizeMoneyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrizeMoneyNull()
            Me(Me.tableRacesFlownTemp.PrizeMoneyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoftPointsNull() As Boolean
            Return Me.IsNull(Me.tableRacesFlownTemp.LoftPointsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoftPointsNull()
            Me(Me.tableRacesFlownTemp.LoftPointsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBirdsCompetingNull() As Boolean
            Return Me.IsNull(Me.tableRacesFlownTemp.BirdsCompetingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBirdsCompetingNull()
            Me(Me.tableRacesFlownTemp.BirdsCompetingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChartVelocityNull() As Boolean
            Return Me.IsNull(Me.tableRacesFlownTemp.ChartVelocityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetChartVelocityNull()
            Me(Me.tableRacesFlownTemp.ChartVelocityColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SRow
        Inherits Global.System.Data.DataRow
        
        Private _tableS As SDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._tableS = CType(Me.Table,SDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingNo() As String
            Get
                Try 
                    Return CType(Me(Me._tableS.RingNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RingNo' in table 'S' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tableS.RingNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingLetters() As String
            Get
                Return CType(Me(Me._tableS.RingLettersColumn),String)
            End Get
            Set
                Me(Me._tableS.RingLettersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingYear() As String
            Get
                Return CType(Me(Me._tableS.RingYearColumn),String)
            End Get
            Set
                Me(Me._tableS.RingYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingNoVal() As Integer
            Get
                Return CType(Me(Me._tableS.RingNoValColumn),Integer)
            End Get
            Set
                Me(Me._tableS.RingNoValColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RacesFlownRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sex() As String
            Get
                Try 
                    Return CType(Me(Me.tableRacesFlown.SexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sex' in table 'RacesFlown' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacesFlown.SexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RaceName() As String
            Get
                Try 
                    Return CType(Me(Me.tableRacesFlown.RaceNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RaceName' in table 'RacesFlown' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacesFlown.RaceNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RaceDate() As Date
            Get
                Return CType(Me(Me.tableRacesFlown.RaceDateColumn),Date)
            End Get
            Set
                Me(Me.tableRacesFlown.RaceDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Distance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRacesFlown.DistanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Distance' in table 'RacesFlown' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacesFlown.DistanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Velocity() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRacesFlown.VelocityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Velocity' in table 'RacesFlown' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacesFlown.VelocityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Weather() As String
            Get
                Try 
                    Return CType(Me(Me.tableRacesFlown.WeatherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Weather' in table 'RacesFlown' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacesFlown.WeatherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Temperature() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRacesFlown.TemperatureColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Temperature' in table 'RacesFlown' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacesFlown.TemperatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LoftPos() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRacesFlown.LoftPosColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoftPos' in table 'RacesFlown' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacesFlown.LoftPosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClubPos() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRacesFlown.ClubPosColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubPos' in table 'RacesFlown' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacesFlown.ClubPosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FedPos() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRacesFlown.FedPosColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FedPos' in table 'RacesFlown' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacesFlown.FedPosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnionPos() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRacesFlown.UnionPosColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnionPos' in table 'RacesFlown' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacesFlown.UnionPosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nom() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRacesFlown.NomColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nom' in table 'RacesFlown' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacesFlown.NomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pool1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRacesFlown.Pool1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pool1' in table 'RacesFlown' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacesFlown.Pool1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pool2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRacesFlown.Pool2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pool2' in table 'RacesFlown' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacesFlown.Pool2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pool3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRacesFlown.Pool3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pool3' in table 'RacesFlown' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacesFlown.Pool3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pool4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRacesFlown.Pool4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pool4' in table 'RacesFlown' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacesFlown.Pool4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pool5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRacesFlown.Pool5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pool5' in table 'RacesFlown' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacesFlown.Pool5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pool6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRacesFlown.Pool6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pool6' in table 'RacesFlown' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacesFlown.Pool6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Special() As String
            Get
                Try 
                    Return CType(Me(Me.tableRacesFlown.SpecialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Special' in table 'RacesFlown' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacesFlown.SpecialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Team() As String
            Get
                Try 
                    Return CType(Me(Me.tableRacesFlown.TeamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Team' in table 'RacesFlown' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacesFlown.TeamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrizeMoney() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRacesFlown.PrizeMoneyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrizeMoney' in table 'RacesFlown' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacesFlown.PrizeMoneyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LoftPoints() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRacesFlown.LoftPointsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoftPoints' in table 'RacesFlown' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacesFlown.LoftPointsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BirdsCompeting() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRacesFlown.BirdsCompetingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BirdsCompeting' in table 'RacesFlown' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacesFlown.BirdsCompetingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BirdsRow() As BirdsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Birds_RacesFlown")),BirdsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Birds_RacesFlown"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RacesRowParent() As RacesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Races_RacesFlown")),RacesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Races_RacesFlown"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRingNoNull() As Boolean
            Return Me.IsNull(Me.tableRacesFlown.RingNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRingNoNull()
            Me(Me.tableRacesFlown.RingNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRingLettersNull() As Boolean
            Return Me.IsNull(Me.tableRacesFlown.RingLettersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRingLettersNull()
            Me(Me.tableRacesFlown.RingLettersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRingYearNull() As Boolean
            Return Me.IsNull(Me.tableRacesFlown.RingYearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRingYearNull()
            Me(Me.tableRacesFlown.RingYearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBirdColourNull() As Boolean
            Return Me.IsNull(Me.tableRacesFlown.BirdColourColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBirdColourNull()
            Me(Me.tableRacesFlown.BirdColourColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSexNull() As Boolean
            Return Me.IsNull(Me.tableRacesFlown.SexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSexNull()
            Me(Me.tableRacesFlown.SexColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRaceNameNull() As Boolean
            Return Me.IsNull(Me.tableRacesFlown.RaceNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRaceNameNull()
            Me(Me.tableRacesFlown.RaceNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDistanceNull() As Boolean
            Return Me.IsNull(Me.tableRacesFlown.DistanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDistanceNull()
            Me(Me.tableRacesFlown.DistanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVelocityNull() As Boolean
            Return Me.IsNull(Me.tableRacesFlown.VelocityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVelocityNull()
            Me(Me.tableRacesFlown.VelocityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWeatherNull() As Boolean
            Return Me.IsNull(Me.tableRacesFlown.WeatherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWeatherNull()
            Me(Me.tableRacesFlown.WeatherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTemperatureNull() As Boolean
            Return Me.IsNull(Me.tableRacesFlown.TemperatureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTemperatureNull()
            Me(Me.tableRacesFlown.TemperatureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoftPosNull() As Boolean
            Return Me.IsNull(Me.tableRacesFlown.LoftPosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoftPosNull()
            Me(Me.tableRacesFlown.LoftPosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClubPosNull() As Boolean
            Return Me.IsNull(Me.tableRacesFlown.ClubPosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClubPosNull()
            Me(Me.tableRacesFlown.ClubPosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFedPosNull() As Boolean
            Return Me.IsNull(Me.tableRacesFlown.FedPosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFedPosNull()
            Me(Me.tableRacesFlown.FedPosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnionPosNull() As Boolean
            Return Me.IsNull(Me.tableRacesFlown.UnionPosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnionPosNull()
            Me(Me.tableRacesFlown.UnionPosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNomNull() As Boolean
            Return Me.IsNull(Me.tableRacesFlown.NomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNomNull()
            Me(Me.tableRacesFlown.NomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPool1Null() As Boolean
            Return Me.IsNull(Me.tableRacesFlown.Pool1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPool1Null()
            Me(Me.tableRacesFlown.Pool1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPool2Null() As Boolean
            Return Me.IsNull(Me.tableRacesFlown.Pool2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPool2Null()
            Me(Me.tableRacesFlown.Pool2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPool3Null() As Boolean
            Return Me.IsNull(Me.tableRacesFlown.Pool3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPool3Null()
            Me(Me.tableRacesFlown.Pool3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPool4Null() As Boolean
            Return Me.IsNull(Me.tableRacesFlown.Pool4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPool4Null()
            Me(Me.tableRacesFlown.Pool4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPool5Null() As Boolean
            Return Me.IsNull(Me.tableRacesFlown.Pool5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPool5Null()
            Me(Me.tableRacesFlown.Pool5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPool6Null() As Boolean
            Return Me.IsNull(Me.tableRacesFlown.Pool6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPool6Null()
            Me(Me.tableRacesFlown.Pool6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpecialNull() As Boolean
            Return Me.IsNull(Me.tableRacesFlown.SpecialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpecialNull()
            Me(Me.tableRacesFlown.SpecialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTeamNull() As Boolean
            Return Me.IsNull(Me.tableRacesFlown.TeamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTeamNull()
            Me(Me.tableRacesFlown.TeamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrizeMoneyNull() As Boolean
            Return Me.IsNull(Me.tableRacesFlown.PrizeMoneyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrizeMoneyNull()
            Me(Me.tableRacesFlown.PrizeMoneyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoftPointsNull() As Boolean
            Return Me.IsNull(Me.tableRacesFlown.LoftPointsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoftPointsNull()
            Me(Me.tableRacesFlown.LoftPointsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBirdsCompetingNull() As Boolean
            Return Me.IsNull(Me.tableRacesFlown.BirdsCompetingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBirdsCompetingNull()
            Me(Me.tableRacesFlown.BirdsCompetingColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RaceTeamRow
        Inherits Global.System.Data.DataRow
        
        Private tableRaceTeam As RaceTeamDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRaceTeam = CType(Me.Table,RaceTeamDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TeamName() As String
            Get
                Return CType(Me(Me.tableRaceTeam.TeamNameColumn),String)
            End Get
            Set
                Me(Me.tableRaceTeam.TeamNameColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class RacesFlownTempRow
        Inherits Global.System.Data.DataRow
        
        Private tableRacesFlownTemp As RacesFlownTempDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRacesFlownTemp = CType(Me.Table,RacesFlownTempDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BandNo() As String
            Get
                Return CType(Me(Me.tableRacesFlownTemp.BandNoColumn),String)
            End Get
            Set
                Me(Me.tableRacesFlownTemp.BandNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableRacesFlownTemp.RingNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RingNo' in table 'RacesFlownTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacesFlownTemp.RingNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingLetters() As String
            Get
                Try 
                    Return CType(Me(Me.tableRacesFlownTemp.RingLettersColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RingLetters' in table 'RacesFlownTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacesFlownTemp.RingLettersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingYear() As String
            Get
                Try 
                    Return CType(Me(Me.tableRacesFlownTemp.RingYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RingYear' in table 'RacesFlownTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacesFlownTemp.RingYearColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

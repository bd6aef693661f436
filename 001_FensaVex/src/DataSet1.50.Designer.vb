Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FancierInfoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClubName() As String
            Get
                Try 
                    Return CType(Me(Me.tableFancierInfo.ClubNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubName' in table 'FancierInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFancierInfo.ClubNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Adres1() As String
            Get
                Try 
                    Return CType(Me(Me.tableFancierInfo.Adres1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Adres1' in table 'FancierInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFancierInfo.Adres1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Adres2() As String
            Get
                Try 
                    Return CType(Me(Me.tableFancierInfo.Adres2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Adres2' in table 'FancierInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFancierInfo.Adres2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Town() As String
            Get
                Try 
                    Return CType(Me(Me.tableFancierInfo.TownColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Town' in table 'FancierInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFancierInfo.TownColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZipCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableFancierInfo.ZipCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZipCode' in table 'FancierInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFancierInfo.ZipCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tel() As String
            Get
                Try 
                    Return CType(Me(Me.tableFancierInfo.TelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tel' in table 'FancierInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFancierInfo.TelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cell() As String
            Get
                Try 
                    Return CType(Me(Me.tableFancierInfo.CellColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cell' in table 'FancierInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFancierInfo.CellColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableFancierInfo.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'FancierInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFancierInfo.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pool1Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableFancierInfo.Pool1NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pool1Name' in table 'FancierInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFancierInfo.Pool1NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pool1Val() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFancierInfo.Pool1ValColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pool1Val' in table 'FancierInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFancierInfo.Pool1ValColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pool2Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableFancierInfo.Pool2NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pool2Name' in table 'FancierInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFancierInfo.Pool2NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pool2Val() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFancierInfo.Pool2ValColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pool2Val' in table 'FancierInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFancierInfo.Pool2ValColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pool3Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableFancierInfo.Pool3NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pool3Name' in table 'FancierInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFancierInfo.Pool3NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pool3Val() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFancierInfo.Pool3ValColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pool3Val' in table 'FancierInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFancierInfo.Pool3ValColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pool4Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableFancierInfo.Pool4NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pool4Name' in table 'FancierInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFancierInfo.Pool4NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pool4Val() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFancierInfo.Pool4ValColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pool4Val' in table 'FancierInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFancierInfo.Pool4ValColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pool5Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableFancierInfo.Pool5NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pool5Name' in table 'FancierInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFancierInfo.Pool5NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pool5Val() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFancierInfo.Pool5ValColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pool5Val' in table 'FancierInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFancierInfo.Pool5ValColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pool6Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableFancierInfo.Pool6NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pool6Name' in table 'FancierInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFancierInfo.Pool6NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pool6Val() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFancierInfo.Pool6ValColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pool6Val' in table 'FancierInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFancierInfo.Pool6ValColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NormalRatings() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFancierInfo.NormalRatingsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NormalRatings' in table 'FancierInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFancierInfo.NormalRatingsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ToGetPoints() As Short
            Get
                Try 
                    Return CType(Me(Me.tableFancierInfo.ToGetPointsColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ToGetPoints' in table 'FancierInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFancierInfo.ToGetPointsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FancierName() As String
            Get
                Try 
                    Return CType(Me(Me.tableFancierInfo.FancierNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FancierName' in table 'FancierInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFancierInfo.FancierNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnlockCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableFancierInfo.UnlockCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnlockCode' in table 'FancierInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFancierInfo.UnlockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseDisgarding() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFancierInfo.UseDisgardingColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseDisgarding' in table 'FancierInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFancierInfo.UseDisgardingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClubNameNull() As Boolean
            Return Me.IsNull(Me.tableFancierInfo.ClubNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClubNameNull()
            Me(Me.tableFancierInfo.ClubNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdres1Null() As Boolean
            Return Me.IsNull(Me.tableFancierInfo.Adres1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdres1Null()
            Me(Me.tableFancierInfo.Adres1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdres2Null() As Boolean
            Return Me.IsNull(Me.tableFancierInfo.Adres2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdres2Null()
            Me(Me.tableFancierInfo.Adres2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTownNull() As Boolean
            Return Me.IsNull(Me.tableFancierInfo.TownColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTownNull()
            Me(Me.tableFancierInfo.TownColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZipCodeNull() As Boolean
            Return Me.IsNull(Me.tableFancierInfo.ZipCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZipCodeNull()
            Me(Me.tableFancierInfo.ZipCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelNull() As Boolean
            Return Me.IsNull(Me.tableFancierInfo.TelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelNull()
            Me(Me.tableFancierInfo.TelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCellNull() As Boolean
            Return Me.IsNull(Me.tableFancierInfo.CellColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCellNull()
            Me(Me.tableFancierInfo.CellColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tableFancierInfo.EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmailNull()
            Me(Me.tableFancierInfo.EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPool1NameNull() As Boolean
            Return Me.IsNull(Me.tableFancierInfo.Pool1NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPool1NameNull()
            Me(Me.tableFancierInfo.Pool1NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPool1ValNull() As Boolean
            Return Me.IsNull(Me.tableFancierInfo.Pool1ValColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPool1ValNull()
            Me(Me.tableFancierInfo.Pool1ValColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPool2NameNull() As Boolean
            Return Me.IsNull(Me.tableFancierInfo.Pool2NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPool2NameNull()
            Me(Me.tableFancierInfo.Pool2NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPool2ValNull() As Boolean
            Return Me.IsNull(Me.tableFancierInfo.Pool2ValColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPool2ValNull()
            Me(Me.tableFancierInfo.Pool2ValColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPool3NameNull() As Boolean
            Return Me.IsNull(Me.tableFancierInfo.Pool3NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPool3NameNull()
            Me(Me.tableFancierInfo.Pool3NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPool3ValNull() As Boolean
            Return Me.IsNull(Me.tableFancierInfo.Pool3ValColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPool3ValNull()
            Me(Me.tableFancierInfo.Pool3ValColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPool4NameNull() As Boolean
            Return Me.IsNull(Me.tableFancierInfo.Pool4NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPool4NameNull()
            Me(Me.tableFancierInfo.Pool4NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPool4ValNull() As Boolean
            Return Me.IsNull(Me.tableFancierInfo.Pool4ValColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPool4ValNull()
            Me(Me.tableFancierInfo.Pool4ValColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPool5NameNull() As Boolean
            Return Me.IsNull(Me.tableFancierInfo.Pool5NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPool5NameNull()
            Me(Me.tableFancierInfo.Pool5NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPool5ValNull() As Boolean
            Return Me.IsNull(Me.tableFancierInfo.Pool5ValColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPool5ValNull()
            Me(Me.tableFancierInfo.Pool5ValColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPool6NameNull() As Boolean
            Return Me.IsNull(Me.tableFancierInfo.Pool6NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPool6NameNull()
            Me(Me.tableFancierInfo.Pool6NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPool6ValNull() As Boolean
            Return Me.IsNull(Me.tableFancierInfo.Pool6ValColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPool6ValNull()
            Me(Me.tableFancierInfo.Pool6ValColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNormalRatingsNull() As Boolean
            Return Me.IsNull(Me.tableFancierInfo.NormalRatingsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNormalRatingsNull()
            Me(Me.tableFancierInfo.NormalRatingsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsToGetPointsNull() As Boolean
            Return Me.IsNull(Me.tableFancierInfo.ToGetPointsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetToGetPointsNull()
            Me(Me.tableFancierInfo.ToGetPointsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFancierNameNull() As Boolean
            Return Me.IsNull(Me.tableFancierInfo.FancierNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFancierNameNull()
            Me(Me.tableFancierInfo.FancierNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnlockCodeNull() As Boolean
            Return Me.IsNull(Me.tableFancierInfo.UnlockCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnlockCodeNull()
            Me(Me.tableFancierInfo.UnlockCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseDisgardingNull() As Boolean
            Return Me.IsNull(Me.tableFancierInfo.UseDisgardingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseDisgardingNull()
            Me(Me.tableFancierInfo.UseDisgardingColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class RacesFlownRow
        Inherits Global.System.Data.DataRow
        
        Private tableRacesFlown As RacesFlownDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRacesFlown = CType(Me.Table,RacesFlownDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BandNo() As String
            Get
                Return CType(Me(Me.tableRacesFlown.BandNoColumn),String)
            End Get
            Set
                Me(Me.tableRacesFlown.BandNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableRacesFlown.RingNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RingNo' in table 'RacesFlown' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacesFlown.RingNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingLetters() As String
            Get
                Try 
                    Return CType(Me(Me.tableRacesFlown.RingLettersColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RingLetters' in table 'RacesFlown' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacesFlown.RingLettersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingYear() As String
            Get
                Try 
                    Return CType(Me(Me.tableRacesFlown.RingYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RingYear' in table 'RacesFlown' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacesFlown.RingYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BirdColour() As String
            Get
                Try 
                    Return CType(Me(Me.tableRacesFlown.BirdColourColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BirdColour' in table 'RacesFlown' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRacesFlown.BirdColourColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

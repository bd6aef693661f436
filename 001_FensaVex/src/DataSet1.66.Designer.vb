Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BradedexBasketingDataRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LettersAbrev() As String
            Get
                Try 
                    Return CType(Me(Me.tableBradedexBasketingData.LettersAbrevColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LettersAbrev' in table 'BradedexBasketingData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBradedexBasketingData.LettersAbrevColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingYear() As String
            Get
                Try 
                    Return CType(Me(Me.tableBradedexBasketingData.RingYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RingYear' in table 'BradedexBasketingData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBradedexBasketingData.RingYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColourNull() As Boolean
            Return Me.IsNull(Me.tableBradedexBasketingData.ColourColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColourNull()
            Me(Me.tableBradedexBasketingData.ColourColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSexNull() As Boolean
            Return Me.IsNull(Me.tableBradedexBasketingData.SexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSexNull()
            Me(Me.tableBradedexBasketingData.SexColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLettersAbrevNull() As Boolean
            Return Me.IsNull(Me.tableBradedexBasketingData.LettersAbrevColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLettersAbrevNull()
            Me(Me.tableBradedexBasketingData.LettersAbrevColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRingYearNull() As Boolean
            Return Me.IsNull(Me.tableBradedexBasketingData.RingYearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRingYearNull()
            Me(Me.tableBradedexBasketingData.RingYearColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SSSSRow
        Inherits Global.System.Data.DataRow
        
        Private tableSSSS As SSSSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSSSS = CType(Me.Table,SSSSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSSSS.RingNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RingNo' in table 'SSSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSSSS.RingNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingLetters() As String
            Get
                Return CType(Me(Me.tableSSSS.RingLettersColumn),String)
            End Get
            Set
                Me(Me.tableSSSS.RingLettersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingYear() As String
            Get
                Return CType(Me(Me.tableSSSS.RingYearColumn),String)
            End Get
            Set
                Me(Me.tableSSSS.RingYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingNoVal() As Integer
            Get
                Return CType(Me(Me.tableSSSS.RingNoValColumn),Integer)
            End Get
            Set
                Me(Me.tableSSSS.RingNoValColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LettersAbrev() As String
            Get
                Try 
                    Return CType(Me(Me.tableSSSS.LettersAbrevColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LettersAbrev' in table 'SSSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSSSS.LettersAbrevColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BirdColour() As String
            Get
                If Me.IsBirdColourNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableSSSS.BirdColourColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSSSS.BirdColourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EyeColour() As String
            Get
                If Me.IsEyeColourNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableSSSS.EyeColourColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSSSS.EyeColourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sex() As String
            Get
                Try 
                    Return CType(Me(Me.tableSSSS.SexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sex' in table 'SSSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSSSS.SexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BirdName() As String
            Get
                If Me.IsBirdNameNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableSSSS.BirdNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSSSS.BirdNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Strain() As String
            Get
                If Me.IsStrainNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableSSSS.StrainColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSSSS.StrainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HatchDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSSSS.HatchDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HatchDate' in table 'SSSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSSSS.HatchDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StockBird() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSSSS.StockBirdColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockBird' in table 'SSSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSSSS.StockBirdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RaceBird() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSSSS.RaceBirdColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RaceBird' in table 'SSSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSSSS.RaceBirdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NotInLoft() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSSSS.NotInLoftColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NotInLoft' in table 'SSSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSSSS.NotInLoftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NotInLoftReason() As String
            Get
                If Me.IsNotInLoftReasonNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableSSSS.NotInLoftReasonColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSSSS.NotInLoftReasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PedNotes() As String
            Get
                If Me.IsPedNotesNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableSSSS.PedNotesColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSSSS.PedNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GenNotes() As String
            Get
                If Me.IsGenNotesNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableSSSS.GenNotesColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSSSS.GenNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SpecialNote() As String
            Get
                If Me.IsSpecialNoteNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableSSSS.SpecialNoteColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSSSS.SpecialNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Team() As String
            Get
                If Me.IsTeamNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableSSSS.TeamColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSSSS.TeamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FotoBird() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableSSSS.FotoBirdColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FotoBird' in table 'SSSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSSSS.FotoBirdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FotoEye() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableSSSS.FotoEyeColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FotoEye' in table 'SSSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSSSS.FotoEyeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FancierStockRating() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSSSS.FancierStockRatingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FancierStockRating' in table 'SSSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSSSS.FancierStockRatingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FancierRaceRating() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSSSS.FancierRaceRatingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FancierRaceRating' in table 'SSSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSSSS.FancierRaceRatingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BandNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSSSS.BandNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BandNo' in table 'SSSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSSSS.BandNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sire() As String
            Get
                If Me.IsSireNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableSSSS.SireColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSSSS.SireColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dam() As String
            Get
                If Me.IsDamNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableSSSS.DamColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSSSS.DamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRingNoNull() As Boolean
            Return Me.IsNull(Me.tableSSSS.RingNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRingNoNull()
            Me(Me.tableSSSS.RingNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLettersAbrevNull() As Boolean
            Return Me.IsNull(Me.tableSSSS.LettersAbrevColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLettersAbrevNull()
            Me(Me.tableSSSS.LettersAbrevColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBirdColourNull() As Boolean
            Return Me.IsNull(Me.tableSSSS.BirdColourColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBirdColourNull()
            Me(Me.tableSSSS.BirdColourColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEyeColourNull() As Boolean
            Return Me.IsNull(Me.tableSSSS.EyeColourColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEyeColourNull()
            Me(Me.tableSSSS.EyeColourColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSexNull() As Boolean
            Return Me.IsNull(Me.tableSSSS.SexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSexNull()
            Me(Me.tableSSSS.SexColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBirdNameNull() As Boolean
            Return Me.IsNull(Me.tableSSSS.BirdNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBirdNameNull()
            Me(Me.tableSSSS.BirdNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStrainNull() As Boolean
            Return Me.IsNull(Me.tableSSSS.StrainColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStrainNull()
            Me(Me.tableSSSS.StrainColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHatchDateNull() As Boolean
            Return Me.IsNull(Me.tableSSSS.HatchDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHatchDateNull()
            Me(Me.tableSSSS.HatchDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStockBirdNull() As Boolean
            Return Me.IsNull(Me.tableSSSS.StockBirdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStockBirdNull()
            Me(Me.tableSSSS.StockBirdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRaceBirdNull() As Boolean
            Return Me.IsNull(Me.tableSSSS.RaceBirdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRaceBirdNull()
            Me(Me.tableSSSS.RaceBirdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotInLoftNull() As Boolean
            Return Me.IsNull(Me.tableSSSS.NotInLoftColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotInLoftNull()
            Me(Me.tableSSSS.NotInLoftColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotInLoftReasonNull() As Boolean
            Return Me.IsNull(Me.tableSSSS.NotInLoftReasonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotInLoftReasonNull()
            Me(Me.tableSSSS.NotInLoftReasonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPedNotesNull() As Boolean
            Return Me.IsNull(Me.tableSSSS.PedNotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPedNotesNull()
            Me(Me.tableSSSS.PedNotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGenNotesNull() As Boolean
            Return Me.IsNull(Me.tableSSSS.GenNotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGenNotesNull()
            Me(Me.tableSSSS.GenNotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpecialNoteNull() As Boolean
            Return Me.IsNull(Me.tableSSSS.SpecialNoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpecialNoteNull()
            Me(Me.tableSSSS.SpecialNoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTeamNull() As Boolean
            Return Me.IsNull(Me.tableSSSS.TeamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTeamNull()
            Me(Me.tableSSSS.TeamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFotoBirdNull() As Boolean
            Return Me.IsNull(Me.tableSSSS.FotoBirdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFotoBirdNull()
            Me(Me.tableSSSS.FotoBirdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFotoEyeNull() As Boolean
            Return Me.IsNull(Me.tableSSSS.FotoEyeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFotoEyeNull()
            Me(Me.tableSSSS.FotoEyeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFancierStockRatingNull() As Boolean
            Return Me.IsNull(Me.tableSSSS.FancierStockRatingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFancierStockRatingNull()
            Me(Me.tableSSSS.FancierStockRatingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFancierRaceRatingNull() As Boolean
            Return Me.IsNull(Me.tableSSSS.FancierRaceRatingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFancierRaceRatingNull()
            Me(Me.tableSSSS.FancierRaceRatingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBandNoNull() As Boolean
            Return Me.IsNull(Me.tableSSSS.BandNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBandNoNull()
            Me(Me.tableSSSS.BandNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSireNull() As Boolean
            Return Me.IsNull(Me.tableSSSS.SireColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSireNull()
            Me(Me.tableSSSS.SireColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDamNull() As Boolean
            Return Me.IsNull(Me.tableSSSS.DamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDamNull()
            Me(Me.tableSSSS.DamColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SSSDRow
        Inherits Global.System.Data.DataRow
        
        Private tableSSSD As SSSDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSSSD = CType(Me.Table,SSSDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSSSD.RingNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RingNo' in table 'SSSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSSSD.RingNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingLetters() As String
            Get
                Return CType(Me(Me.tableSSSD.RingLettersColumn),String)
            End Get
            Set
                Me(Me.tableSSSD.RingLettersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingYear() As String
            Get
                Return CType(Me(Me.tableSSSD.RingYearColumn),String)
            End Get
            Set
                Me(Me.tableSSSD.RingYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingNoVal() As Integer
            Get
                Return CType(Me(Me.tableSSSD.RingNoValColumn),Integer)
            End Get
            Set
                Me(Me.tableSSSD.RingNoValColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LettersAbrev() As String
            Get
                Try 
                    Return CType(Me(Me.tableSSSD.LettersAbrevColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LettersAbrev' in table 'SSSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSSSD.LettersAbrevColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BirdColour() As String
            Get
                If Me.IsBirdColourNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableSSSD.BirdColourColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSSSD.BirdColourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EyeColour() As String
            Get
                If Me.IsEyeColourNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableSSSD.EyeColourColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSSSD.EyeColourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sex() As String
            Get
                Try 
                    Return CType(Me(Me.tableSSSD.SexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sex' in table 'SSSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSSSD.SexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BirdName() As String
            Get
                If Me.IsBirdNameNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableSSSD.BirdNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSSSD.BirdNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Strain() As String
            Get
                If Me.IsStrainNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableSSSD.StrainColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSSSD.StrainColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

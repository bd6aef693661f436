Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DSDDRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSireNull()
            Me(Me.tableDSDD.SireColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDamNull() As Boolean
            Return Me.IsNull(Me.tableDSDD.DamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDamNull()
            Me(Me.tableDSDD.DamColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DDSSRow
        Inherits Global.System.Data.DataRow
        
        Private tableDDSS As DDSSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDDSS = CType(Me.Table,DDSSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDDSS.RingNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RingNo' in table 'DDSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDDSS.RingNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingLetters() As String
            Get
                Return CType(Me(Me.tableDDSS.RingLettersColumn),String)
            End Get
            Set
                Me(Me.tableDDSS.RingLettersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingYear() As String
            Get
                Return CType(Me(Me.tableDDSS.RingYearColumn),String)
            End Get
            Set
                Me(Me.tableDDSS.RingYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingNoVal() As Integer
            Get
                Return CType(Me(Me.tableDDSS.RingNoValColumn),Integer)
            End Get
            Set
                Me(Me.tableDDSS.RingNoValColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LettersAbrev() As String
            Get
                Try 
                    Return CType(Me(Me.tableDDSS.LettersAbrevColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LettersAbrev' in table 'DDSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDDSS.LettersAbrevColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BirdColour() As String
            Get
                If Me.IsBirdColourNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDDSS.BirdColourColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDDSS.BirdColourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EyeColour() As String
            Get
                If Me.IsEyeColourNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDDSS.EyeColourColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDDSS.EyeColourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sex() As String
            Get
                Try 
                    Return CType(Me(Me.tableDDSS.SexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sex' in table 'DDSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDDSS.SexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BirdName() As String
            Get
                If Me.IsBirdNameNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDDSS.BirdNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDDSS.BirdNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Strain() As String
            Get
                If Me.IsStrainNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDDSS.StrainColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDDSS.StrainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HatchDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDDSS.HatchDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HatchDate' in table 'DDSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDDSS.HatchDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StockBird() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDDSS.StockBirdColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockBird' in table 'DDSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDDSS.StockBirdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RaceBird() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDDSS.RaceBirdColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RaceBird' in table 'DDSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDDSS.RaceBirdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NotInLoft() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDDSS.NotInLoftColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NotInLoft' in table 'DDSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDDSS.NotInLoftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NotInLoftReason() As String
            Get
                If Me.IsNotInLoftReasonNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDDSS.NotInLoftReasonColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDDSS.NotInLoftReasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PedNotes() As String
            Get
                If Me.IsPedNotesNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDDSS.PedNotesColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDDSS.PedNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GenNotes() As String
            Get
                If Me.IsGenNotesNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDDSS.GenNotesColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDDSS.GenNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SpecialNote() As String
            Get
                If Me.IsSpecialNoteNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDDSS.SpecialNoteColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDDSS.SpecialNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Team() As String
            Get
                If Me.IsTeamNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDDSS.TeamColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDDSS.TeamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FotoBird() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableDDSS.FotoBirdColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FotoBird' in table 'DDSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDDSS.FotoBirdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FotoEye() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableDDSS.FotoEyeColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FotoEye' in table 'DDSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDDSS.FotoEyeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FancierStockRating() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDDSS.FancierStockRatingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FancierStockRating' in table 'DDSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDDSS.FancierStockRatingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FancierRaceRating() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDDSS.FancierRaceRatingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FancierRaceRating' in table 'DDSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDDSS.FancierRaceRatingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BandNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDDSS.BandNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BandNo' in table 'DDSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDDSS.BandNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sire() As String
            Get
                If Me.IsSireNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDDSS.SireColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDDSS.SireColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dam() As String
            Get
                If Me.IsDamNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDDSS.DamColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDDSS.DamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRingNoNull() As Boolean
            Return Me.IsNull(Me.tableDDSS.RingNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRingNoNull()
            Me(Me.tableDDSS.RingNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLettersAbrevNull() As Boolean
            Return Me.IsNull(Me.tableDDSS.LettersAbrevColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLettersAbrevNull()
            Me(Me.tableDDSS.LettersAbrevColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBirdColourNull() As Boolean
            Return Me.IsNull(Me.tableDDSS.BirdColourColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBirdColourNull()
            Me(Me.tableDDSS.BirdColourColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEyeColourNull() As Boolean
            Return Me.IsNull(Me.tableDDSS.EyeColourColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEyeColourNull()
            Me(Me.tableDDSS.EyeColourColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSexNull() As Boolean
            Return Me.IsNull(Me.tableDDSS.SexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSexNull()
            Me(Me.tableDDSS.SexColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBirdNameNull() As Boolean
            Return Me.IsNull(Me.tableDDSS.BirdNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBirdNameNull()
            Me(Me.tableDDSS.BirdNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStrainNull() As Boolean
            Return Me.IsNull(Me.tableDDSS.StrainColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStrainNull()
            Me(Me.tableDDSS.StrainColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHatchDateNull() As Boolean
            Return Me.IsNull(Me.tableDDSS.HatchDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHatchDateNull()
            Me(Me.tableDDSS.HatchDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStockBirdNull() As Boolean
            Return Me.IsNull(Me.tableDDSS.StockBirdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStockBirdNull()
            Me(Me.tableDDSS.StockBirdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRaceBirdNull() As Boolean
            Return Me.IsNull(Me.tableDDSS.RaceBirdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRaceBirdNull()
            Me(Me.tableDDSS.RaceBirdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotInLoftNull() As Boolean
            Return Me.IsNull(Me.tableDDSS.NotInLoftColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotInLoftNull()
            Me(Me.tableDDSS.NotInLoftColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotInLoftReasonNull() As Boolean
            Return Me.IsNull(Me.tableDDSS.NotInLoftReasonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotInLoftReasonNull()
            Me(Me.tableDDSS.NotInLoftReasonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPedNotesNull() As Boolean
            Return Me.IsNull(Me.tableDDSS.PedNotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPedNotesNull()
            Me(Me.tableDDSS.PedNotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGenNotesNull() As Boolean
            Return Me.IsNull(Me.tableDDSS.GenNotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGenNotesNull()
            Me(Me.tableDDSS.GenNotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpecialNoteNull() As Boolean
            Return Me.IsNull(Me.tableDDSS.SpecialNoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpecialNoteNull()
            Me(Me.tableDDSS.SpecialNoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTeamNull() As Boolean
            Return Me.IsNull(Me.tableDDSS.TeamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTeamNull()
            Me(Me.tableDDSS.TeamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFotoBirdNull() As Boolean
            Return Me.IsNull(Me.tableDDSS.FotoBirdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFotoBirdNull()
            Me(Me.tableDDSS.FotoBirdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFotoEyeNull() As Boolean
            Return Me.IsNull(Me.tableDDSS.FotoEyeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFotoEyeNull()
            Me(Me.tableDDSS.FotoEyeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFancierStockRatingNull() As Boolean
            Return Me.IsNull(Me.tableDDSS.FancierStockRatingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFancierStockRatingNull()
            Me(Me.tableDDSS.FancierStockRatingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFancierRaceRatingNull() As Boolean
            Return Me.IsNull(Me.tableDDSS.FancierRaceRatingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFancierRaceRatingNull()
            Me(Me.tableDDSS.FancierRaceRatingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBandNoNull() As Boolean
            Return Me.IsNull(Me.tableDDSS.BandNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBandNoNull()
            Me(Me.tableDDSS.BandNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSireNull() As Boolean
            Return Me.IsNull(Me.tableDDSS.SireColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSireNull()
            Me(Me.tableDDSS.SireColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDamNull() As Boolean
            Return Me.IsNull(Me.tableDDSS.DamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDamNull()
            Me(Me.tableDDSS.DamColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DDSDRow
        Inherits Global.System.Data.DataRow
        
        Private tableDDSD As DDSDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDDSD = CType(Me.Table,DDSDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDDSD.RingNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RingNo' in table 'DDSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDDSD.RingNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingLetters() As String
            Get
                Return CType(Me(Me.tableDDSD.RingLettersColumn),String)
            End Get
            Set
                Me(Me.tableDDSD.RingLettersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingYear() As String
            Get
                Return CType(Me(Me.tableDDSD.RingYearColumn),String)
            End Get
            Set
                Me(Me.tableDDSD.RingYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingNoVal() As Integer
            Get
                Return CType(Me(Me.tableDDSD.RingNoValColumn),Integer)
            End Get
            Set
                Me(Me.tableDDSD.RingNoValColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LettersAbrev() As String
            Get
                Try 
                    Return CType(Me(Me.tableDDSD.LettersAbrevColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LettersAbrev' in table 'DDSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDDSD.LettersAbrevColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BirdColour() As String
            Get
                If Me.IsBirdColourNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDDSD.BirdColourColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDDSD.BirdColourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EyeColour() As String
            Get
                If Me.IsEyeColourNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDDSD.EyeColourColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDDSD.EyeColourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sex() As String
            Get
                Try 
                    Return CType(Me(Me.tableDDSD.SexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sex' in table 'DDSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDDSD.SexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BirdName() As String
            Get
                If Me.IsBirdNameNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDDSD.BirdNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDDSD.BirdNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Strain() As String
            Get
                If Me.IsStrainNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDDSD.StrainColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDDSD.StrainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HatchDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDDSD.HatchDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HatchDate' in table 'DDSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDDSD.HatchDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StockBird() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDDSD.StockBirdColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockBird' in table 'DDSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDDSD.StockBirdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RaceBird() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDDSD.RaceBirdColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RaceBird' in table 'DDSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDDSD.RaceBirdColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

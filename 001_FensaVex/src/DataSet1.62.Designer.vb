Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DDSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FotoEye() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableDDS.FotoEyeColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FotoEye' in table 'DDS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDDS.FotoEyeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FancierStockRating() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDDS.FancierStockRatingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FancierStockRating' in table 'DDS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDDS.FancierStockRatingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FancierRaceRating() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDDS.FancierRaceRatingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FancierRaceRating' in table 'DDS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDDS.FancierRaceRatingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BandNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDDS.BandNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BandNo' in table 'DDS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDDS.BandNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sire() As String
            Get
                If Me.IsSireNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDDS.SireColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDDS.SireColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dam() As String
            Get
                If Me.IsDamNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDDS.DamColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDDS.DamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRingNoNull() As Boolean
            Return Me.IsNull(Me.tableDDS.RingNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRingNoNull()
            Me(Me.tableDDS.RingNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLettersAbrevNull() As Boolean
            Return Me.IsNull(Me.tableDDS.LettersAbrevColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLettersAbrevNull()
            Me(Me.tableDDS.LettersAbrevColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBirdColourNull() As Boolean
            Return Me.IsNull(Me.tableDDS.BirdColourColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBirdColourNull()
            Me(Me.tableDDS.BirdColourColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEyeColourNull() As Boolean
            Return Me.IsNull(Me.tableDDS.EyeColourColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEyeColourNull()
            Me(Me.tableDDS.EyeColourColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSexNull() As Boolean
            Return Me.IsNull(Me.tableDDS.SexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSexNull()
            Me(Me.tableDDS.SexColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBirdNameNull() As Boolean
            Return Me.IsNull(Me.tableDDS.BirdNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBirdNameNull()
            Me(Me.tableDDS.BirdNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStrainNull() As Boolean
            Return Me.IsNull(Me.tableDDS.StrainColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStrainNull()
            Me(Me.tableDDS.StrainColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHatchDateNull() As Boolean
            Return Me.IsNull(Me.tableDDS.HatchDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHatchDateNull()
            Me(Me.tableDDS.HatchDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStockBirdNull() As Boolean
            Return Me.IsNull(Me.tableDDS.StockBirdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStockBirdNull()
            Me(Me.tableDDS.StockBirdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRaceBirdNull() As Boolean
            Return Me.IsNull(Me.tableDDS.RaceBirdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRaceBirdNull()
            Me(Me.tableDDS.RaceBirdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotInLoftNull() As Boolean
            Return Me.IsNull(Me.tableDDS.NotInLoftColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotInLoftNull()
            Me(Me.tableDDS.NotInLoftColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotInLoftReasonNull() As Boolean
            Return Me.IsNull(Me.tableDDS.NotInLoftReasonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotInLoftReasonNull()
            Me(Me.tableDDS.NotInLoftReasonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPedNotesNull() As Boolean
            Return Me.IsNull(Me.tableDDS.PedNotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPedNotesNull()
            Me(Me.tableDDS.PedNotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGenNotesNull() As Boolean
            Return Me.IsNull(Me.tableDDS.GenNotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGenNotesNull()
            Me(Me.tableDDS.GenNotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpecialNoteNull() As Boolean
            Return Me.IsNull(Me.tableDDS.SpecialNoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpecialNoteNull()
            Me(Me.tableDDS.SpecialNoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTeamNull() As Boolean
            Return Me.IsNull(Me.tableDDS.TeamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTeamNull()
            Me(Me.tableDDS.TeamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFotoBirdNull() As Boolean
            Return Me.IsNull(Me.tableDDS.FotoBirdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFotoBirdNull()
            Me(Me.tableDDS.FotoBirdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFotoEyeNull() As Boolean
            Return Me.IsNull(Me.tableDDS.FotoEyeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFotoEyeNull()
            Me(Me.tableDDS.FotoEyeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFancierStockRatingNull() As Boolean
            Return Me.IsNull(Me.tableDDS.FancierStockRatingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFancierStockRatingNull()
            Me(Me.tableDDS.FancierStockRatingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFancierRaceRatingNull() As Boolean
            Return Me.IsNull(Me.tableDDS.FancierRaceRatingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFancierRaceRatingNull()
            Me(Me.tableDDS.FancierRaceRatingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBandNoNull() As Boolean
            Return Me.IsNull(Me.tableDDS.BandNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBandNoNull()
            Me(Me.tableDDS.BandNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSireNull() As Boolean
            Return Me.IsNull(Me.tableDDS.SireColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSireNull()
            Me(Me.tableDDS.SireColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDamNull() As Boolean
            Return Me.IsNull(Me.tableDDS.DamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDamNull()
            Me(Me.tableDDS.DamColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DDDRow
        Inherits Global.System.Data.DataRow
        
        Private tableDDD As DDDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDDD = CType(Me.Table,DDDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDDD.RingNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RingNo' in table 'DDD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDDD.RingNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingLetters() As String
            Get
                Return CType(Me(Me.tableDDD.RingLettersColumn),String)
            End Get
            Set
                Me(Me.tableDDD.RingLettersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingYear() As String
            Get
                Return CType(Me(Me.tableDDD.RingYearColumn),String)
            End Get
            Set
                Me(Me.tableDDD.RingYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingNoVal() As Integer
            Get
                Return CType(Me(Me.tableDDD.RingNoValColumn),Integer)
            End Get
            Set
                Me(Me.tableDDD.RingNoValColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LettersAbrev() As String
            Get
                Try 
                    Return CType(Me(Me.tableDDD.LettersAbrevColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LettersAbrev' in table 'DDD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDDD.LettersAbrevColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BirdColour() As String
            Get
                If Me.IsBirdColourNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDDD.BirdColourColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDDD.BirdColourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EyeColour() As String
            Get
                If Me.IsEyeColourNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDDD.EyeColourColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDDD.EyeColourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sex() As String
            Get
                Try 
                    Return CType(Me(Me.tableDDD.SexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sex' in table 'DDD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDDD.SexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BirdName() As String
            Get
                If Me.IsBirdNameNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDDD.BirdNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDDD.BirdNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Strain() As String
            Get
                If Me.IsStrainNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDDD.StrainColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDDD.StrainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HatchDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDDD.HatchDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HatchDate' in table 'DDD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDDD.HatchDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StockBird() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDDD.StockBirdColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockBird' in table 'DDD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDDD.StockBirdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RaceBird() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDDD.RaceBirdColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RaceBird' in table 'DDD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDDD.RaceBirdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NotInLoft() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDDD.NotInLoftColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NotInLoft' in table 'DDD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDDD.NotInLoftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NotInLoftReason() As String
            Get
                If Me.IsNotInLoftReasonNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDDD.NotInLoftReasonColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDDD.NotInLoftReasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PedNotes() As String
            Get
                If Me.IsPedNotesNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDDD.PedNotesColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDDD.PedNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GenNotes() As String
            Get
                If Me.IsGenNotesNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDDD.GenNotesColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDDD.GenNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SpecialNote() As String
            Get
                If Me.IsSpecialNoteNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDDD.SpecialNoteColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDDD.SpecialNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Team() As String
            Get
                If Me.IsTeamNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDDD.TeamColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDDD.TeamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FotoBird() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableDDD.FotoBirdColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FotoBird' in table 'DDD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDDD.FotoBirdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FotoEye() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableDDD.FotoEyeColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FotoEye' in table 'DDD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDDD.FotoEyeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FancierStockRating() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDDD.FancierStockRatingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FancierStockRating' in table 'DDD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDDD.FancierStockRatingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FancierRaceRating() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDDD.FancierRaceRatingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FancierRaceRating' in table 'DDD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDDD.FancierRaceRatingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BandNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDDD.BandNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BandNo' in table 'DDD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDDD.BandNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sire() As String
            Get
                If Me.IsSireNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDDD.SireColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDDD.SireColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dam() As String
            Get
                If Me.IsDamNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDDD.DamColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDDD.DamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRingNoNull() As Boolean
            Return Me.IsNull(Me.tableDDD.RingNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRingNoNull()
            Me(Me.tableDDD.RingNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLettersAbrevNull() As Boolean
            Return Me.IsNull(Me.tableDDD.LettersAbrevColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLettersAbrevNull()
            Me(Me.tableDDD.LettersAbrevColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBirdColourNull() As Boolean
            Return Me.IsNull(Me.tableDDD.BirdColourColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBirdColourNull()
            Me(Me.tableDDD.BirdColourColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEyeColourNull() As Boolean
            Return Me.IsNull(Me.tableDDD.EyeColourColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEyeColourNull()
            Me(Me.tableDDD.EyeColourColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSexNull() As Boolean
            Return Me.IsNull(Me.tableDDD.SexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSexNull()
            Me(Me.tableDDD.SexColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBirdNameNull() As Boolean
            Return Me.IsNull(Me.tableDDD.BirdNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBirdNameNull()
            Me(Me.tableDDD.BirdNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStrainNull() As Boolean
            Return Me.IsNull(Me.tableDDD.StrainColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStrainNull()
            Me(Me.tableDDD.StrainColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHatchDateNull() As Boolean
            Return Me.IsNull(Me.tableDDD.HatchDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHatchDateNull()
            Me(Me.tableDDD.HatchDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStockBirdNull() As Boolean
            Return Me.IsNull(Me.tableDDD.StockBirdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStockBirdNull()
            Me(Me.tableDDD.StockBirdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRaceBirdNull() As Boolean
            Return Me.IsNull(Me.tableDDD.RaceBirdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRaceBirdNull()
            Me(Me.tableDDD.RaceBirdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotInLoftNull() As Boolean
            Return Me.IsNull(Me.tableDDD.NotInLoftColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotInLoftNull()
            Me(Me.tableDDD.NotInLoftColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotInLoftReasonNull() As Boolean
            Return Me.IsNull(Me.tableDDD.NotInLoftReasonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotInLoftReasonNull()
            Me(Me.tableDDD.NotInLoftReasonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPedNotesNull() As Boolean
            Return Me.IsNull(Me.tableDDD.PedNotesColumn)
        End Function
        
    End Class
    
End Class

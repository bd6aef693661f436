Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DDRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBirdColourNull()
            Me(Me.tableDD.BirdColourColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEyeColourNull() As Boolean
            Return Me.IsNull(Me.tableDD.EyeColourColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEyeColourNull()
            Me(Me.tableDD.EyeColourColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSexNull() As Boolean
            Return Me.IsNull(Me.tableDD.SexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSexNull()
            Me(Me.tableDD.SexColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBirdNameNull() As Boolean
            Return Me.IsNull(Me.tableDD.BirdNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBirdNameNull()
            Me(Me.tableDD.BirdNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStrainNull() As Boolean
            Return Me.IsNull(Me.tableDD.StrainColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStrainNull()
            Me(Me.tableDD.StrainColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHatchDateNull() As Boolean
            Return Me.IsNull(Me.tableDD.HatchDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHatchDateNull()
            Me(Me.tableDD.HatchDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStockBirdNull() As Boolean
            Return Me.IsNull(Me.tableDD.StockBirdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStockBirdNull()
            Me(Me.tableDD.StockBirdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRaceBirdNull() As Boolean
            Return Me.IsNull(Me.tableDD.RaceBirdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRaceBirdNull()
            Me(Me.tableDD.RaceBirdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotInLoftNull() As Boolean
            Return Me.IsNull(Me.tableDD.NotInLoftColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotInLoftNull()
            Me(Me.tableDD.NotInLoftColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotInLoftReasonNull() As Boolean
            Return Me.IsNull(Me.tableDD.NotInLoftReasonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotInLoftReasonNull()
            Me(Me.tableDD.NotInLoftReasonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPedNotesNull() As Boolean
            Return Me.IsNull(Me.tableDD.PedNotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPedNotesNull()
            Me(Me.tableDD.PedNotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGenNotesNull() As Boolean
            Return Me.IsNull(Me.tableDD.GenNotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGenNotesNull()
            Me(Me.tableDD.GenNotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpecialNoteNull() As Boolean
            Return Me.IsNull(Me.tableDD.SpecialNoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpecialNoteNull()
            Me(Me.tableDD.SpecialNoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTeamNull() As Boolean
            Return Me.IsNull(Me.tableDD.TeamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTeamNull()
            Me(Me.tableDD.TeamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFotoBirdNull() As Boolean
            Return Me.IsNull(Me.tableDD.FotoBirdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFotoBirdNull()
            Me(Me.tableDD.FotoBirdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFotoEyeNull() As Boolean
            Return Me.IsNull(Me.tableDD.FotoEyeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFotoEyeNull()
            Me(Me.tableDD.FotoEyeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFancierStockRatingNull() As Boolean
            Return Me.IsNull(Me.tableDD.FancierStockRatingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFancierStockRatingNull()
            Me(Me.tableDD.FancierStockRatingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFancierRaceRatingNull() As Boolean
            Return Me.IsNull(Me.tableDD.FancierRaceRatingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFancierRaceRatingNull()
            Me(Me.tableDD.FancierRaceRatingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBandNoNull() As Boolean
            Return Me.IsNull(Me.tableDD.BandNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBandNoNull()
            Me(Me.tableDD.BandNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSireNull() As Boolean
            Return Me.IsNull(Me.tableDD.SireColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSireNull()
            Me(Me.tableDD.SireColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDamNull() As Boolean
            Return Me.IsNull(Me.tableDD.DamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDamNull()
            Me(Me.tableDD.DamColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SSSRow
        Inherits Global.System.Data.DataRow
        
        Private tableSSS As SSSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSSS = CType(Me.Table,SSSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSSS.RingNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RingNo' in table 'SSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSSS.RingNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingLetters() As String
            Get
                Return CType(Me(Me.tableSSS.RingLettersColumn),String)
            End Get
            Set
                Me(Me.tableSSS.RingLettersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingYear() As String
            Get
                Return CType(Me(Me.tableSSS.RingYearColumn),String)
            End Get
            Set
                Me(Me.tableSSS.RingYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingNoVal() As Integer
            Get
                Return CType(Me(Me.tableSSS.RingNoValColumn),Integer)
            End Get
            Set
                Me(Me.tableSSS.RingNoValColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LettersAbrev() As String
            Get
                Try 
                    Return CType(Me(Me.tableSSS.LettersAbrevColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LettersAbrev' in table 'SSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSSS.LettersAbrevColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BirdColour() As String
            Get
                If Me.IsBirdColourNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableSSS.BirdColourColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSSS.BirdColourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EyeColour() As String
            Get
                If Me.IsEyeColourNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableSSS.EyeColourColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSSS.EyeColourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sex() As String
            Get
                Try 
                    Return CType(Me(Me.tableSSS.SexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sex' in table 'SSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSSS.SexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BirdName() As String
            Get
                If Me.IsBirdNameNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableSSS.BirdNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSSS.BirdNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Strain() As String
            Get
                If Me.IsStrainNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableSSS.StrainColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSSS.StrainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HatchDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSSS.HatchDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HatchDate' in table 'SSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSSS.HatchDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StockBird() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSSS.StockBirdColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockBird' in table 'SSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSSS.StockBirdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RaceBird() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSSS.RaceBirdColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RaceBird' in table 'SSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSSS.RaceBirdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NotInLoft() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSSS.NotInLoftColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NotInLoft' in table 'SSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSSS.NotInLoftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NotInLoftReason() As String
            Get
                If Me.IsNotInLoftReasonNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableSSS.NotInLoftReasonColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSSS.NotInLoftReasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PedNotes() As String
            Get
                If Me.IsPedNotesNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableSSS.PedNotesColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSSS.PedNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GenNotes() As String
            Get
                If Me.IsGenNotesNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableSSS.GenNotesColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSSS.GenNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SpecialNote() As String
            Get
                If Me.IsSpecialNoteNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableSSS.SpecialNoteColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSSS.SpecialNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Team() As String
            Get
                If Me.IsTeamNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableSSS.TeamColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSSS.TeamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FotoBird() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableSSS.FotoBirdColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FotoBird' in table 'SSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSSS.FotoBirdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FotoEye() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableSSS.FotoEyeColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FotoEye' in table 'SSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSSS.FotoEyeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FancierStockRating() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSSS.FancierStockRatingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FancierStockRating' in table 'SSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSSS.FancierStockRatingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FancierRaceRating() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSSS.FancierRaceRatingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FancierRaceRating' in table 'SSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSSS.FancierRaceRatingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BandNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSSS.BandNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BandNo' in table 'SSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSSS.BandNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sire() As String
            Get
                If Me.IsSireNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableSSS.SireColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSSS.SireColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dam() As String
            Get
                If Me.IsDamNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableSSS.DamColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSSS.DamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRingNoNull() As Boolean
            Return Me.IsNull(Me.tableSSS.RingNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRingNoNull()
            Me(Me.tableSSS.RingNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLettersAbrevNull() As Boolean
            Return Me.IsNull(Me.tableSSS.LettersAbrevColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLettersAbrevNull()
            Me(Me.tableSSS.LettersAbrevColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBirdColourNull() As Boolean
            Return Me.IsNull(Me.tableSSS.BirdColourColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBirdColourNull()
            Me(Me.tableSSS.BirdColourColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEyeColourNull() As Boolean
            Return Me.IsNull(Me.tableSSS.EyeColourColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEyeColourNull()
            Me(Me.tableSSS.EyeColourColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSexNull() As Boolean
            Return Me.IsNull(Me.tableSSS.SexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSexNull()
            Me(Me.tableSSS.SexColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBirdNameNull() As Boolean
            Return Me.IsNull(Me.tableSSS.BirdNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBirdNameNull()
            Me(Me.tableSSS.BirdNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStrainNull() As Boolean
            Return Me.IsNull(Me.tableSSS.StrainColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStrainNull()
            Me(Me.tableSSS.StrainColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHatchDateNull() As Boolean
            Return Me.IsNull(Me.tableSSS.HatchDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHatchDateNull()
            Me(Me.tableSSS.HatchDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStockBirdNull() As Boolean
            Return Me.IsNull(Me.tableSSS.StockBirdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStockBirdNull()
            Me(Me.tableSSS.StockBirdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRaceBirdNull() As Boolean
            Return Me.IsNull(Me.tableSSS.RaceBirdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRaceBirdNull()
            Me(Me.tableSSS.RaceBirdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotInLoftNull() As Boolean
            Return Me.IsNull(Me.tableSSS.NotInLoftColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotInLoftNull()
            Me(Me.tableSSS.NotInLoftColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotInLoftReasonNull() As Boolean
            Return Me.IsNull(Me.tableSSS.NotInLoftReasonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotInLoftReasonNull()
            Me(Me.tableSSS.NotInLoftReasonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPedNotesNull() As Boolean
            Return Me.IsNull(Me.tableSSS.PedNotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPedNotesNull()
            Me(Me.tableSSS.PedNotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGenNotesNull() As Boolean
            Return Me.IsNull(Me.tableSSS.GenNotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGenNotesNull()
            Me(Me.tableSSS.GenNotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpecialNoteNull() As Boolean
            Return Me.IsNull(Me.tableSSS.SpecialNoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpecialNoteNull()
            Me(Me.tableSSS.SpecialNoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTeamNull() As Boolean
            Return Me.IsNull(Me.tableSSS.TeamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTeamNull()
            Me(Me.tableSSS.TeamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFotoBirdNull() As Boolean
            Return Me.IsNull(Me.tableSSS.FotoBirdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFotoBirdNull()
            Me(Me.tableSSS.FotoBirdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFotoEyeNull() As Boolean
            Return Me.IsNull(Me.tableSSS.FotoEyeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFotoEyeNull()
            Me(Me.tableSSS.FotoEyeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFancierStockRatingNull() As Boolean
            Return Me.IsNull(Me.tableSSS.FancierStockRatingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFancierStockRatingNull()
            Me(Me.tableSSS.FancierStockRatingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFancierRaceRatingNull() As Boolean
            Return Me.IsNull(Me.tableSSS.FancierRaceRatingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFancierRaceRatingNull()
            Me(Me.tableSSS.FancierRaceRatingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBandNoNull() As Boolean
            Return Me.IsNull(Me.tableSSS.BandNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBandNoNull()
            Me(Me.tableSSS.BandNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSireNull() As Boolean
            Return Me.IsNull(Me.tableSSS.SireColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSireNull()
            Me(Me.tableSSS.SireColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDamNull() As Boolean
            Return Me.IsNull(Me.tableSSS.DamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDamNull()
            Me(Me.tableSSS.DamColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class

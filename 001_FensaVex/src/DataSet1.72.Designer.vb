Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SDDDRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFancierRaceRatingNull()
            Me(Me.tableSDDD.FancierRaceRatingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBandNoNull() As Boolean
            Return Me.IsNull(Me.tableSDDD.BandNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBandNoNull()
            Me(Me.tableSDDD.BandNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSireNull() As Boolean
            Return Me.IsNull(Me.tableSDDD.SireColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSireNull()
            Me(Me.tableSDDD.SireColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDamNull() As Boolean
            Return Me.IsNull(Me.tableSDDD.DamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDamNull()
            Me(Me.tableSDDD.DamColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DSSSRow
        Inherits Global.System.Data.DataRow
        
        Private tableDSSS As DSSSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDSSS = CType(Me.Table,DSSSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingNo As String
            Get
                Try 
                    Return CType(Me(Me.tableDSSS.RingNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RingNo' in table 'DSSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSSS.RingNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingLetters As String
            Get
                Return CType(Me(Me.tableDSSS.RingLettersColumn),String)
            End Get
            Set
                Me(Me.tableDSSS.RingLettersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingYear As String
            Get
                Return CType(Me(Me.tableDSSS.RingYearColumn),String)
            End Get
            Set
                Me(Me.tableDSSS.RingYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingNoVal As Integer
            Get
                Return CType(Me(Me.tableDSSS.RingNoValColumn),Integer)
            End Get
            Set
                Me(Me.tableDSSS.RingNoValColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LettersAbrev As String
            Get
                Try 
                    Return CType(Me(Me.tableDSSS.LettersAbrevColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LettersAbrev' in table 'DSSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSSS.LettersAbrevColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BirdColour As String
            Get
                If Me.IsBirdColourNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDSSS.BirdColourColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDSSS.BirdColourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EyeColour As String
            Get
                If Me.IsEyeColourNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDSSS.EyeColourColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDSSS.EyeColourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sex As String
            Get
                Try 
                    Return CType(Me(Me.tableDSSS.SexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sex' in table 'DSSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSSS.SexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BirdName As String
            Get
                If Me.IsBirdNameNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDSSS.BirdNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDSSS.BirdNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Strain As String
            Get
                If Me.IsStrainNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDSSS.StrainColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDSSS.StrainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HatchDate As Date
            Get
                Try 
                    Return CType(Me(Me.tableDSSS.HatchDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HatchDate' in table 'DSSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSSS.HatchDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StockBird As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDSSS.StockBirdColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockBird' in table 'DSSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSSS.StockBirdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RaceBird As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDSSS.RaceBirdColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RaceBird' in table 'DSSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSSS.RaceBirdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NotInLoft As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDSSS.NotInLoftColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NotInLoft' in table 'DSSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSSS.NotInLoftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NotInLoftReason As String
            Get
                If Me.IsNotInLoftReasonNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDSSS.NotInLoftReasonColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDSSS.NotInLoftReasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PedNotes As String
            Get
                If Me.IsPedNotesNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDSSS.PedNotesColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDSSS.PedNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GenNotes As String
            Get
                If Me.IsGenNotesNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDSSS.GenNotesColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDSSS.GenNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SpecialNote As String
            Get
                If Me.IsSpecialNoteNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDSSS.SpecialNoteColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDSSS.SpecialNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Team As String
            Get
                If Me.IsTeamNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDSSS.TeamColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDSSS.TeamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FotoBird As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableDSSS.FotoBirdColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FotoBird' in table 'DSSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSSS.FotoBirdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FotoEye As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableDSSS.FotoEyeColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FotoEye' in table 'DSSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSSS.FotoEyeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FancierStockRating As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDSSS.FancierStockRatingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FancierStockRating' in table 'DSSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSSS.FancierStockRatingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FancierRaceRating As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDSSS.FancierRaceRatingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FancierRaceRating' in table 'DSSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSSS.FancierRaceRatingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BandNo As String
            Get
                Try 
                    Return CType(Me(Me.tableDSSS.BandNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BandNo' in table 'DSSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSSS.BandNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sire As String
            Get
                If Me.IsSireNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDSSS.SireColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDSSS.SireColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dam As String
            Get
                If Me.IsDamNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDSSS.DamColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDSSS.DamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRingNoNull() As Boolean
            Return Me.IsNull(Me.tableDSSS.RingNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRingNoNull()
            Me(Me.tableDSSS.RingNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLettersAbrevNull() As Boolean
            Return Me.IsNull(Me.tableDSSS.LettersAbrevColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLettersAbrevNull()
            Me(Me.tableDSSS.LettersAbrevColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBirdColourNull() As Boolean
            Return Me.IsNull(Me.tableDSSS.BirdColourColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBirdColourNull()
            Me(Me.tableDSSS.BirdColourColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEyeColourNull() As Boolean
            Return Me.IsNull(Me.tableDSSS.EyeColourColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEyeColourNull()
            Me(Me.tableDSSS.EyeColourColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSexNull() As Boolean
            Return Me.IsNull(Me.tableDSSS.SexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSexNull()
            Me(Me.tableDSSS.SexColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBirdNameNull() As Boolean
            Return Me.IsNull(Me.tableDSSS.BirdNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBirdNameNull()
            Me(Me.tableDSSS.BirdNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStrainNull() As Boolean
            Return Me.IsNull(Me.tableDSSS.StrainColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStrainNull()
            Me(Me.tableDSSS.StrainColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHatchDateNull() As Boolean
            Return Me.IsNull(Me.tableDSSS.HatchDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHatchDateNull()
            Me(Me.tableDSSS.HatchDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStockBirdNull() As Boolean
            Return Me.IsNull(Me.tableDSSS.StockBirdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStockBirdNull()
            Me(Me.tableDSSS.StockBirdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRaceBirdNull() As Boolean
            Return Me.IsNull(Me.tableDSSS.RaceBirdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRaceBirdNull()
            Me(Me.tableDSSS.RaceBirdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotInLoftNull() As Boolean
            Return Me.IsNull(Me.tableDSSS.NotInLoftColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotInLoftNull()
            Me(Me.tableDSSS.NotInLoftColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotInLoftReasonNull() As Boolean
            Return Me.IsNull(Me.tableDSSS.NotInLoftReasonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotInLoftReasonNull()
            Me(Me.tableDSSS.NotInLoftReasonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPedNotesNull() As Boolean
            Return Me.IsNull(Me.tableDSSS.PedNotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPedNotesNull()
            Me(Me.tableDSSS.PedNotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGenNotesNull() As Boolean
            Return Me.IsNull(Me.tableDSSS.GenNotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGenNotesNull()
            Me(Me.tableDSSS.GenNotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpecialNoteNull() As Boolean
            Return Me.IsNull(Me.tableDSSS.SpecialNoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpecialNoteNull()
            Me(Me.tableDSSS.SpecialNoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTeamNull() As Boolean
            Return Me.IsNull(Me.tableDSSS.TeamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTeamNull()
            Me(Me.tableDSSS.TeamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFotoBirdNull() As Boolean
            Return Me.IsNull(Me.tableDSSS.FotoBirdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFotoBirdNull()
            Me(Me.tableDSSS.FotoBirdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFotoEyeNull() As Boolean
            Return Me.IsNull(Me.tableDSSS.FotoEyeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFotoEyeNull()
            Me(Me.tableDSSS.FotoEyeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFancierStockRatingNull() As Boolean
            Return Me.IsNull(Me.tableDSSS.FancierStockRatingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFancierStockRatingNull()
            Me(Me.tableDSSS.FancierStockRatingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFancierRaceRatingNull() As Boolean
            Return Me.IsNull(Me.tableDSSS.FancierRaceRatingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFancierRaceRatingNull()
            Me(Me.tableDSSS.FancierRaceRatingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBandNoNull() As Boolean
            Return Me.IsNull(Me.tableDSSS.BandNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBandNoNull()
            Me(Me.tableDSSS.BandNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSireNull() As Boolean
            Return Me.IsNull(Me.tableDSSS.SireColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSireNull()
            Me(Me.tableDSSS.SireColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDamNull() As Boolean
            Return Me.IsNull(Me.tableDSSS.DamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDamNull()
            Me(Me.tableDSSS.DamColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DSSDRow
        Inherits Global.System.Data.DataRow
        
        Private tableDSSD As DSSDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDSSD = CType(Me.Table,DSSDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingNo As String
            Get
                Try 
                    Return CType(Me(Me.tableDSSD.RingNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RingNo' in table 'DSSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSSD.RingNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingLetters As String
            Get
                Return CType(Me(Me.tableDSSD.RingLettersColumn),String)
            End Get
            Set
                Me(Me.tableDSSD.RingLettersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingYear As String
            Get
                Return CType(Me(Me.tableDSSD.RingYearColumn),String)
            End Get
            Set
                Me(Me.tableDSSD.RingYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RingNoVal As Integer
            Get
                Return CType(Me(Me.tableDSSD.RingNoValColumn),Integer)
            End Get
            Set
                Me(Me.tableDSSD.RingNoValColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LettersAbrev As String
            Get
                Try 
                    Return CType(Me(Me.tableDSSD.LettersAbrevColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LettersAbrev' in table 'DSSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSSD.LettersAbrevColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BirdColour As String
            Get
                If Me.IsBirdColourNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDSSD.BirdColourColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDSSD.BirdColourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EyeColour As String
            Get
                If Me.IsEyeColourNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDSSD.EyeColourColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDSSD.EyeColourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sex As String
            Get
                Try 
                    Return CType(Me(Me.tableDSSD.SexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sex' in table 'DSSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSSD.SexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BirdName As String
            Get
                If Me.IsBirdNameNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDSSD.BirdNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDSSD.BirdNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Strain As String
            Get
                If Me.IsStrainNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDSSD.StrainColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDSSD.StrainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HatchDate As Date
            Get
                Try 
                    Return CType(Me(Me.tableDSSD.HatchDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HatchDate' in table 'DSSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSSD.HatchDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StockBird As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDSSD.StockBirdColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockBird' in table 'DSSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSSD.StockBirdColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet

    Partial Public Class DSDRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LettersAbrev() As String
            Get
                Try
                    Return CType(Me(Me.tableDSD.LettersAbrevColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LettersAbrev' in table 'DSD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDSD.LettersAbrevColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BirdColour() As String
            Get
                If Me.IsBirdColourNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDSD.BirdColourColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableDSD.BirdColourColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EyeColour() As String
            Get
                If Me.IsEyeColourNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDSD.EyeColourColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableDSD.EyeColourColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Sex() As String
            Get
                Try
                    Return CType(Me(Me.tableDSD.SexColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sex' in table 'DSD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDSD.SexColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BirdName() As String
            Get
                If Me.IsBirdNameNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDSD.BirdNameColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableDSD.BirdNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Strain() As String
            Get
                If Me.IsStrainNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDSD.StrainColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableDSD.StrainColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property HatchDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableDSD.HatchDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HatchDate' in table 'DSD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableDSD.HatchDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property StockBird() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableDSD.StockBirdColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockBird' in table 'DSD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableDSD.StockBirdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RaceBird() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableDSD.RaceBirdColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RaceBird' in table 'DSD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableDSD.RaceBirdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NotInLoft() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableDSD.NotInLoftColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NotInLoft' in table 'DSD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableDSD.NotInLoftColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NotInLoftReason() As String
            Get
                If Me.IsNotInLoftReasonNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDSD.NotInLoftReasonColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableDSD.NotInLoftReasonColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PedNotes() As String
            Get
                If Me.IsPedNotesNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDSD.PedNotesColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableDSD.PedNotesColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property GenNotes() As String
            Get
                If Me.IsGenNotesNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDSD.GenNotesColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableDSD.GenNotesColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SpecialNote() As String
            Get
                If Me.IsSpecialNoteNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDSD.SpecialNoteColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableDSD.SpecialNoteColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Team() As String
            Get
                If Me.IsTeamNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDSD.TeamColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableDSD.TeamColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FotoBird() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableDSD.FotoBirdColumn), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FotoBird' in table 'DSD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Byte())
                Me(Me.tableDSD.FotoBirdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FotoEye() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableDSD.FotoEyeColumn), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FotoEye' in table 'DSD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Byte())
                Me(Me.tableDSD.FotoEyeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FancierStockRating() As Integer
            Get
                Try
                    Return CType(Me(Me.tableDSD.FancierStockRatingColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FancierStockRating' in table 'DSD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableDSD.FancierStockRatingColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FancierRaceRating() As Integer
            Get
                Try
                    Return CType(Me(Me.tableDSD.FancierRaceRatingColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FancierRaceRating' in table 'DSD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableDSD.FancierRaceRatingColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BandNo() As String
            Get
                Try
                    Return CType(Me(Me.tableDSD.BandNoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BandNo' in table 'DSD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDSD.BandNoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Sire() As String
            Get
                If Me.IsSireNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDSD.SireColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableDSD.SireColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Dam() As String
            Get
                If Me.IsDamNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDSD.DamColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableDSD.DamColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRingNoNull() As Boolean
            Return Me.IsNull(Me.tableDSD.RingNoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRingNoNull()
            Me(Me.tableDSD.RingNoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLettersAbrevNull() As Boolean
            Return Me.IsNull(Me.tableDSD.LettersAbrevColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLettersAbrevNull()
            Me(Me.tableDSD.LettersAbrevColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBirdColourNull() As Boolean
            Return Me.IsNull(Me.tableDSD.BirdColourColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBirdColourNull()
            Me(Me.tableDSD.BirdColourColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsEyeColourNull() As Boolean
            Return Me.IsNull(Me.tableDSD.EyeColourColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetEyeColourNull()
            Me(Me.tableDSD.EyeColourColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSexNull() As Boolean
            Return Me.IsNull(Me.tableDSD.SexColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSexNull()
            Me(Me.tableDSD.SexColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBirdNameNull() As Boolean
            Return Me.IsNull(Me.tableDSD.BirdNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBirdNameNull()
            Me(Me.tableDSD.BirdNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsStrainNull() As Boolean
            Return Me.IsNull(Me.tableDSD.StrainColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetStrainNull()
            Me(Me.tableDSD.StrainColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsHatchDateNull() As Boolean
            Return Me.IsNull(Me.tableDSD.HatchDateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetHatchDateNull()
            Me(Me.tableDSD.HatchDateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsStockBirdNull() As Boolean
            Return Me.IsNull(Me.tableDSD.StockBirdColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetStockBirdNull()
            Me(Me.tableDSD.StockBirdColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRaceBirdNull() As Boolean
            Return Me.IsNull(Me.tableDSD.RaceBirdColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRaceBirdNull()
            Me(Me.tableDSD.RaceBirdColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNotInLoftNull() As Boolean
            Return Me.IsNull(Me.tableDSD.NotInLoftColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNotInLoftNull()
            Me(Me.tableDSD.NotInLoftColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNotInLoftReasonNull() As Boolean
            Return Me.IsNull(Me.tableDSD.NotInLoftReasonColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNotInLoftReasonNull()
            Me(Me.tableDSD.NotInLoftReasonColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPedNotesNull() As Boolean
            Return Me.IsNull(Me.tableDSD.PedNotesColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPedNotesNull()
            Me(Me.tableDSD.PedNotesColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGenNotesNull() As Boolean
            Return Me.IsNull(Me.tableDSD.GenNotesColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGenNotesNull()
            Me(Me.tableDSD.GenNotesColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSpecialNoteNull() As Boolean
            Return Me.IsNull(Me.tableDSD.SpecialNoteColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSpecialNoteNull()
            Me(Me.tableDSD.SpecialNoteColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTeamNull() As Boolean
            Return Me.IsNull(Me.tableDSD.TeamColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTeamNull()
            Me(Me.tableDSD.TeamColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFotoBirdNull() As Boolean
            Return Me.IsNull(Me.tableDSD.FotoBirdColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFotoBirdNull()
            Me(Me.tableDSD.FotoBirdColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFotoEyeNull() As Boolean
            Return Me.IsNull(Me.tableDSD.FotoEyeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFotoEyeNull()
            Me(Me.tableDSD.FotoEyeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFancierStockRatingNull() As Boolean
            Return Me.IsNull(Me.tableDSD.FancierStockRatingColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFancierStockRatingNull()
            Me(Me.tableDSD.FancierStockRatingColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFancierRaceRatingNull() As Boolean
            Return Me.IsNull(Me.tableDSD.FancierRaceRatingColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFancierRaceRatingNull()
            Me(Me.tableDSD.FancierRaceRatingColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBandNoNull() As Boolean
            Return Me.IsNull(Me.tableDSD.BandNoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBandNoNull()
            Me(Me.tableDSD.BandNoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSireNull() As Boolean
            Return Me.IsNull(Me.tableDSD.SireColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSireNull()
            Me(Me.tableDSD.SireColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDamNull() As Boolean
            Return Me.IsNull(Me.tableDSD.DamColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDamNull()
            Me(Me.tableDSD.DamColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class DDSRow
        Inherits Global.System.Data.DataRow

        Private tableDDS As DDSDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDDS = CType(Me.Table, DDSDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RingNo() As String
            Get
                Try
                    Return CType(Me(Me.tableDDS.RingNoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RingNo' in table 'DDS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDDS.RingNoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RingLetters() As String
            Get
                Return CType(Me(Me.tableDDS.RingLettersColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableDDS.RingLettersColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RingYear() As String
            Get
                Return CType(Me(Me.tableDDS.RingYearColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableDDS.RingYearColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RingNoVal() As Integer
            Get
                Return CType(Me(Me.tableDDS.RingNoValColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableDDS.RingNoValColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LettersAbrev() As String
            Get
                Try
                    Return CType(Me(Me.tableDDS.LettersAbrevColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LettersAbrev' in table 'DDS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDDS.LettersAbrevColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BirdColour() As String
            Get
                If Me.IsBirdColourNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDDS.BirdColourColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableDDS.BirdColourColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EyeColour() As String
            Get
                If Me.IsEyeColourNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDDS.EyeColourColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableDDS.EyeColourColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Sex() As String
            Get
                Try
                    Return CType(Me(Me.tableDDS.SexColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sex' in table 'DDS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDDS.SexColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BirdName() As String
            Get
                If Me.IsBirdNameNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDDS.BirdNameColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableDDS.BirdNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Strain() As String
            Get
                If Me.IsStrainNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDDS.StrainColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableDDS.StrainColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property HatchDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableDDS.HatchDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HatchDate' in table 'DDS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableDDS.HatchDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property StockBird() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableDDS.StockBirdColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockBird' in table 'DDS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableDDS.StockBirdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RaceBird() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableDDS.RaceBirdColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RaceBird' in table 'DDS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableDDS.RaceBirdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NotInLoft() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableDDS.NotInLoftColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NotInLoft' in table 'DDS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableDDS.NotInLoftColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NotInLoftReason() As String
            Get
                If Me.IsNotInLoftReasonNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDDS.NotInLoftReasonColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableDDS.NotInLoftReasonColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PedNotes() As String
            Get
                If Me.IsPedNotesNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDDS.PedNotesColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableDDS.PedNotesColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property GenNotes() As String
            Get
                If Me.IsGenNotesNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDDS.GenNotesColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableDDS.GenNotesColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SpecialNote() As String
            Get
                If Me.IsSpecialNoteNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDDS.SpecialNoteColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableDDS.SpecialNoteColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Team() As String
            Get
                If Me.IsTeamNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDDS.TeamColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableDDS.TeamColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FotoBird() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableDDS.FotoBirdColumn), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FotoBird' in table 'DDS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Byte())
                Me(Me.tableDDS.FotoBirdColumn) = value
            End Set
        End Property

    End Class

End Class

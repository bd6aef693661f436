Namespace DataSet1TableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft.VSD"& _ 
        "esigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _birdColourTableAdapter As BirdColourTableAdapter
        
        Private _birdsTableAdapter As BirdsTableAdapter
        
        Private _birdStrainTableAdapter As BirdStrainTableAdapter
        
        Private _calendarInfoTableAdapter As CalendarInfoTableAdapter
        
        Private _eyeColourTableAdapter As EyeColourTableAdapter
        
        Private _fancierInfoTableAdapter As FancierInfoTableAdapter
        
        Private _m1RaceInfoTableAdapter As M1RaceInfoTableAdapter
        
        Private _m1RacesFlownTableAdapter As M1RacesFlownTableAdapter
        
        Private _pairRatingsTableAdapter As PairRatingsTableAdapter
        
        Private _pairsTableAdapter As PairsTableAdapter
        
        Private _racersRatingsTableAdapter As RacersRatingsTableAdapter
        
        Private _racesFlownTableAdapter As RacesFlownTableAdapter
        
        Private _racesTableAdapter As RacesTableAdapter
        
        Private _raceTeamTableAdapter As RaceTeamTableAdapter
        
        Private _stockBirdRatingsTableAdapter As StockBirdRatingsTableAdapter
        
        Private _trainingFlightsTableAdapter As TrainingFlightsTableAdapter
        
        Private _trainingFlownTableAdapter As TrainingFlownTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BirdColourTableAdapter() As BirdColourTableAdapter
            Get
                Return Me._birdColourTableAdapter
            End Get
            Set
                Me._birdColourTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BirdsTableAdapter() As BirdsTableAdapter
            Get
                Return Me._birdsTableAdapter
            End Get
            Set
                Me._birdsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BirdStrainTableAdapter() As BirdStrainTableAdapter
            Get
                Return Me._birdStrainTableAdapter
            End Get
            Set
                Me._birdStrainTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CalendarInfoTableAdapter() As CalendarInfoTableAdapter
            Get
                Return Me._calendarInfoTableAdapter
            End Get
            Set
                Me._calendarInfoTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EyeColourTableAdapter() As EyeColourTableAdapter
            Get
                Return Me._eyeColourTableAdapter
            End Get
            Set
                Me._eyeColourTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FancierInfoTableAdapter() As FancierInfoTableAdapter
            Get
                Return Me._fancierInfoTableAdapter
            End Get
            Set
                Me._fancierInfoTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M1RaceInfoTableAdapter() As M1RaceInfoTableAdapter
            Get
                Return Me._m1RaceInfoTableAdapter
            End Get
            Set
                Me._m1RaceInfoTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M1RacesFlownTableAdapter() As M1RacesFlownTableAdapter
            Get
                Return Me._m1RacesFlownTableAdapter
            End Get
            Set
                Me._m1RacesFlownTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PairRatingsTableAdapter() As PairRatingsTableAdapter
            Get
                Return Me._pairRatingsTableAdapter
            End Get
            Set
                Me._pairRatingsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PairsTableAdapter() As PairsTableAdapter
            Get
                Return Me._pairsTableAdapter
            End Get
            Set
                Me._pairsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RacersRatingsTableAdapter() As RacersRatingsTableAdapter
            Get
                Return Me._racersRatingsTableAdapter
            End Get
            Set
                Me._racersRatingsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RacesFlownTableAdapter() As RacesFlownTableAdapter
            Get
                Return Me._racesFlownTableAdapter
            End Get
            Set
                Me._racesFlownTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RacesTableAdapter() As RacesTableAdapter
            Get
                Return Me._racesTableAdapter
            End Get
            Set
                Me._racesTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RaceTeamTableAdapter() As RaceTeamTableAdapter
            Get
                Return Me._raceTeamTableAdapter
            End Get
            Set
                Me._raceTeamTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StockBirdRatingsTableAdapter() As StockBirdRatingsTableAdapter
            Get
                Return Me._stockBirdRatingsTableAdapter
            End Get
            Set
                Me._stockBirdRatingsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TrainingFlightsTableAdapter() As TrainingFlightsTableAdapter
            Get
                Return Me._trainingFlightsTableAdapter
            End Get
            Set
                Me._trainingFlightsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TrainingFlownTableAdapter() As TrainingFlownTableAdapter
            Get
                Return Me._trainingFlownTableAdapter
            End Get
            Set
                Me._trainingFlownTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        '''<summary>
        '''Update all changes to the dataset: added and changed rows parents first, then deleted rows children first.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function UpdateAll(ByVal dataSet As DataSet1) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            Dim result As Integer = 0
            Dim tables As New Global.System.Collections.Generic.List(Of Global.System.Data.DataTable)()
            Dim adapters As New Global.System.Collections.Generic.List(Of Object)()
            If (Not (Me._birdsTableAdapter) Is Nothing) Then
                tables.Add(dataSet.Birds)
                adapters.Add(Me._birdsTableAdapter)
            End If
            If (Not (Me._racesTableAdapter) Is Nothing) Then
                tables.Add(dataSet.Races)
                adapters.Add(Me._racesTableAdapter)
            End If
            If (Not (Me._pairsTableAdapter) Is Nothing) Then
                tables.Add(dataSet.Pairs)
                adapters.Add(Me._pairsTableAdapter)
            End If
            If (Not (Me._m1RacesFlownTableAdapter) Is Nothing) Then
                tables.Add(dataSet.M1RacesFlown)
                adapters.Add(Me._m1RacesFlownTableAdapter)
            End If
            If (Not (Me._birdColourTableAdapter) Is Nothing) Then
                tables.Add(dataSet.BirdColour)
                adapters.Add(Me._birdColourTableAdapter)
            End If
            If (Not (Me._birdStrainTableAdapter) Is Nothing) Then
                tables.Add(dataSet.BirdStrain)
                adapters.Add(Me._birdStrainTableAdapter)
            End If
            If (Not (Me._calendarInfoTableAdapter) Is Nothing) Then
                tables.Add(dataSet.CalendarInfo)
                adapters.Add(Me._calendarInfoTableAdapter)
            End If
            If (Not (Me._eyeColourTableAdapter) Is Nothing) Then
                tables.Add(dataSet.EyeColour)
                adapters.Add(Me._eyeColourTableAdapter)
            End If
            If (Not (Me._fancierInfoTableAdapter) Is Nothing) Then
                tables.Add(dataSet.FancierInfo)
                adapters.Add(Me._fancierInfoTableAdapter)
            End If
            If (Not (Me._raceTeamTableAdapter) Is Nothing) Then
                tables.Add(dataSet.RaceTeam)
                adapters.Add(Me._raceTeamTableAdapter)
            End If
            If (Not (Me._trainingFlightsTableAdapter) Is Nothing) Then
                tables.Add(dataSet.TrainingFlights)
                adapters.Add(Me._trainingFlightsTableAdapter)
            End If
            If (Not (Me._m1RaceInfoTableAdapter) Is Nothing) Then
                tables.Add(dataSet.M1RaceInfo)
                adapters.Add(Me._m1RaceInfoTableAdapter)
            End If
            If (Not (Me._pairRatingsTableAdapter) Is Nothing) Then
                tables.Add(dataSet.PairRatings)
                adapters.Add(Me._pairRatingsTableAdapter)
            End If
            If (Not (Me._racersRatingsTableAdapter) Is Nothing) Then
                tables.Add(dataSet.RacersRatings)
                adapters.Add(Me._racersRatingsTableAdapter)
            End If
            If (Not (Me._racesFlownTableAdapter) Is Nothing) Then
                tables.Add(dataSet.RacesFlown)
                adapters.Add(Me._racesFlownTableAdapter)
            End If
            If (Not (Me._stockBirdRatingsTableAdapter) Is Nothing) Then
                tables.Add(dataSet.StockBirdRatings)
                adapters.Add(Me._stockBirdRatingsTableAdapter)
            End If
            If (Not (Me._trainingFlownTableAdapter) Is Nothing) Then
                tables.Add(dataSet.TrainingFlown)
                adapters.Add(Me._trainingFlownTableAdapter)
            End If
            Dim states() As Global.System.Data.DataRowState
            If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                states = New Global.System.Data.DataRowState() {Global.System.Data.DataRowState.Modified, Global.System.Data.DataRowState.Added}
            Else
                states = New Global.System.Data.DataRowState() {Global.System.Data.DataRowState.Added, Global.System.Data.DataRowState.Modified}
            End If
            For Each state As Global.System.Data.DataRowState In states
                For i As Integer = 0 To tables.Count - 1
                    Dim rows() As Global.System.Data.DataRow = tables(i).Select(Nothing, Nothing, CType(state, Global.System.Data.DataViewRowState))
                    If (rows.Length > 0) Then
                        result = (result + CType(adapters(i).Update(rows), Integer))
                    End If
                Next
            Next
            For i As Integer = tables.Count - 1 To 0 Step -1
                Dim rows() As Global.System.Data.DataRow = tables(i).Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (rows.Length > 0) Then
                    result = (result + CType(adapters(i).Update(rows), Integer))
                End If
            Next
            Return result
        End Function
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
            
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace

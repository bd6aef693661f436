Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class BradedexLiveDataRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As BradedexLiveDataRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As BradedexLiveDataRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As BradedexLiveDataRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class BradedexBasketingDataRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As BradedexBasketingDataRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As BradedexBasketingDataRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As BradedexBasketingDataRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SSSSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SSSSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SSSSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SSSSRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SSSDRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SSSDRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SSSDRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SSSDRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SSDSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SSDSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SSDSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SSDSRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SSDDRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SSDDRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SSDDRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SSDDRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SDSSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SDSSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SDSSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SDSSRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SDSDRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SDSDRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SDSDRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SDSDRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SDDSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SDDSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SDDSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SDDSRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SDDDRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SDDDRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SDDDRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SDDDRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DSSSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DSSSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DSSSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DSSSRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DSSDRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DSSDRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DSSDRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DSSDRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DSDSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DSDSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DSDSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DSDSRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DSDDRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DSDDRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DSDDRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DSDDRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DDSSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DDSSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DDSSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DDSSRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DDSDRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DDSDRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DDSDRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DDSDRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DDDSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DDDSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DDDSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DDDSRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DDDDRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DDDDRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DDDDRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DDDDRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Public Delegate Sub BradedexLiveDataRowChangeEventHandler(ByVal sender As Object, ByVal e As BradedexLiveDataRowChangeEvent)
    
    Public Delegate Sub BradedexBasketingDataRowChangeEventHandler(ByVal sender As Object, ByVal e As BradedexBasketingDataRowChangeEvent)
    
    Public Delegate Sub BirdColourRowChangeEventHandler(ByVal sender As Object, ByVal e As BirdColourRowChangeEvent)
    
    Public Delegate Sub BirdStrainRowChangeEventHandler(ByVal sender As Object, ByVal e As BirdStrainRowChangeEvent)
    
    Public Delegate Sub BirdsPredictedTempRowChangeEventHandler(ByVal sender As Object, ByVal e As BirdsPredictedTempRowChangeEvent)
    
    Public Delegate Sub BirdsRowChangeEventHandler(ByVal sender As Object, ByVal e As BirdsRowChangeEvent)
    
    Public Delegate Sub BirdsTempRowChangeEventHandler(ByVal sender As Object, ByVal e As BirdsTempRowChangeEvent)
    
    Public Delegate Sub CalendarInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As CalendarInfoRowChangeEvent)
    
    Public Delegate Sub DDDDRowChangeEventHandler(ByVal sender As Object, ByVal e As DDDDRowChangeEvent)
    
    Public Delegate Sub DDDRowChangeEventHandler(ByVal sender As Object, ByVal e As DDDRowChangeEvent)
    
    Public Delegate Sub DDDSRowChangeEventHandler(ByVal sender As Object, ByVal e As DDDSRowChangeEvent)
    
    Public Delegate Sub DDRowChangeEventHandler(ByVal sender As Object, ByVal e As DDRowChangeEvent)
    
    Public Delegate Sub DDSDRowChangeEventHandler(ByVal sender As Object, ByVal e As DDSDRowChangeEvent)
    
    Public Delegate Sub DDSRowChangeEventHandler(ByVal sender As Object, ByVal e As DDSRowChangeEvent)
    
    Public Delegate Sub DDSSRowChangeEventHandler(ByVal sender As Object, ByVal e As DDSSRowChangeEvent)
    
    Public Delegate Sub DRowChangeEventHandler(ByVal sender As Object, ByVal e As DRowChangeEvent)
    
    Public Delegate Sub DSDDRowChangeEventHandler(ByVal sender As Object, ByVal e As DSDDRowChangeEvent)
    
    Public Delegate Sub DSDRowChangeEventHandler(ByVal sender As Object, ByVal e As DSDRowChangeEvent)
    
    Public Delegate Sub DSDSRowChangeEventHandler(ByVal sender As Object, ByVal e As DSDSRowChangeEvent)
    
    Public Delegate Sub DSRowChangeEventHandler(ByVal sender As Object, ByVal e As DSRowChangeEvent)
    
    Public Delegate Sub DSSDRowChangeEventHandler(ByVal sender As Object, ByVal e As DSSDRowChangeEvent)
    
    Public Delegate Sub DSSRowChangeEventHandler(ByVal sender As Object, ByVal e As DSSRowChangeEvent)
    
    Public Delegate Sub DSSSRowChangeEventHandler(ByVal sender As Object, ByVal e As DSSSRowChangeEvent)
    
    Public Delegate Sub EyeColourRowChangeEventHandler(ByVal sender As Object, ByVal e As EyeColourRowChangeEvent)
    
    Public Delegate Sub FancierInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As FancierInfoRowChangeEvent)
    
    Public Delegate Sub M1RaceInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As M1RaceInfoRowChangeEvent)
    
    Public Delegate Sub M1RacesFlownRowChangeEventHandler(ByVal sender As Object, ByVal e As M1RacesFlownRowChangeEvent)
    
    Public Delegate Sub OffspringRowChangeEventHandler(ByVal sender As Object, ByVal e As OffspringRowChangeEvent)
    
    Public Delegate Sub PairRatingsRowChangeEventHandler(ByVal sender As Object, ByVal e As PairRatingsRowChangeEvent)
    
    Public Delegate Sub PairsRowChangeEventHandler(ByVal sender As Object, ByVal e As PairsRowChangeEvent)
    
    Public Delegate Sub RaceEntryTempRowChangeEventHandler(ByVal sender As Object, ByVal e As RaceEntryTempRowChangeEvent)
    
    Public Delegate Sub RaceTeamRowChangeEventHandler(ByVal sender As Object, ByVal e As RaceTeamRowChangeEvent)
    
    Public Delegate Sub RacersRatingsRowChangeEventHandler(ByVal sender As Object, ByVal e As RacersRatingsRowChangeEvent)
    
    Public Delegate Sub RacesFlownRowChangeEventHandler(ByVal sender As Object, ByVal e As RacesFlownRowChangeEvent)
    
    Public Delegate Sub RacesFlownTempRowChangeEventHandler(ByVal sender As Object, ByVal e As RacesFlownTempRowChangeEvent)
    
    Public Delegate Sub RacesRowChangeEventHandler(ByVal sender As Object, ByVal e As RacesRowChangeEvent)
    
    Public Delegate Sub SDDDRowChangeEventHandler(ByVal sender As Object, ByVal e As SDDDRowChangeEvent)
    
    Public Delegate Sub SDDRowChangeEventHandler(ByVal sender As Object, ByVal e As SDDRowChangeEvent)
    
    Public Delegate Sub SDDSRowChangeEventHandler(ByVal sender As Object, ByVal e As SDDSRowChangeEvent)
    
    Public Delegate Sub SDRowChangeEventHandler(ByVal sender As Object, ByVal e As SDRowChangeEvent)
    
    Public Delegate Sub SDSDRowChangeEventHandler(ByVal sender As Object, ByVal e As SDSDRowChangeEvent)
    
    Public Delegate Sub SDSRowChangeEventHandler(ByVal sender As Object, ByVal e As SDSRowChangeEvent)
    
    Public Delegate Sub SDSSRowChangeEventHandler(ByVal sender As Object, ByVal e As SDSSRowChangeEvent)
    
    Public Delegate Sub SRowChangeEventHandler(ByVal sender As Object, ByVal e As SRowChangeEvent)
    
    Public Delegate Sub SSDDRowChangeEventHandler(ByVal sender As Object, ByVal e As SSDDRowChangeEvent)
    
    Public Delegate Sub SSDRowChangeEventHandler(ByVal sender As Object, ByVal e As SSDRowChangeEvent)
    
    Public Delegate Sub SSDSRowChangeEventHandler(ByVal sender As Object, ByVal e As SSDSRowChangeEvent)
    
    Public Delegate Sub SSRowChangeEventHandler(ByVal sender As Object, ByVal e As SSRowChangeEvent)
    
    Public Delegate Sub SSSDRowChangeEventHandler(ByVal sender As Object, ByVal e As SSSDRowChangeEvent)
    
    Public Delegate Sub SSSRowChangeEventHandler(ByVal sender As Object, ByVal e As SSSRowChangeEvent)
    
    Public Delegate Sub SSSSRowChangeEventHandler(ByVal sender As Object, ByVal e As SSSSRowChangeEvent)
    
    Public Delegate Sub StockBirdRatingsRowChangeEventHandler(ByVal sender As Object, ByVal e As StockBirdRatingsRowChangeEvent)
    
    Public Delegate Sub StockCockRatingsTempRowChangeEventHandler(ByVal sender As Object, ByVal e As StockCockRatingsTempRowChangeEvent)
    
    Public Delegate Sub StockHenRatingsTempRowChangeEventHandler(ByVal sender As Object, ByVal e As StockHenRatingsTempRowChangeEvent)
    
    Public Delegate Sub TrainingFlightsRowChangeEventHandler(ByVal sender As Object, ByVal e As TrainingFlightsRowChangeEvent)
    
    Public Delegate Sub TrainingFlownRowChangeEventHandler(ByVal sender As Object, ByVal e As TrainingFlownRowChangeEvent)
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RacersRatingsDataTable
        Inherits Global.System.Data.TypedTableBase(Of RacersRatingsRow)
        
        Public Event RacersRatingsRowDeleted As RacersRatingsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddRacersRatingsRow(ByVal row As RacersRatingsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddRacersRatingsRow(ByVal parentBirdsRowByBirds_RacersRatings As BirdsRow, ByVal RatedYear As String, ByVal Rating As Decimal, ByVal Sire As String, ByVal Dam As String, ByVal RacesFlown As Short) As RacersRatingsRow
            Dim rowRacersRatingsRow As RacersRatingsRow = CType(Me.NewRow,RacersRatingsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, RatedYear, Rating, Sire, Dam, RacesFlown}
            If (Not (parentBirdsRowByBirds_RacersRatings) Is Nothing) Then
                columnValuesArray(0) = parentBirdsRowByBirds_RacersRatings(23)
            End If
            rowRacersRatingsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRacersRatingsRow)
            Return rowRacersRatingsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByBandNoRatedYear(ByVal BandNo As String, ByVal RatedYear As String) As RacersRatingsRow
            Return CType(Me.Rows.Find(New Object() {BandNo, RatedYear}),RacersRatingsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RacersRatingsDataTable = CType(MyBase.Clone,RacersRatingsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RacersRatingsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnBandNo = MyBase.Columns("BandNo")
            Me.columnRatedYear = MyBase.Columns("RatedYear")
            Me.columnRating = MyBase.Columns("Rating")
            Me.columnSire = MyBase.Columns("Sire")
            Me.columnDam = MyBase.Columns("Dam")
            Me.columnRacesFlown = MyBase.Columns("RacesFlown")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnBandNo = New Global.System.Data.DataColumn("BandNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBandNo)
            Me.columnRatedYear = New Global.System.Data.DataColumn("RatedYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRatedYear)
            Me.columnRating = New Global.System.Data.DataColumn("Rating", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRating)
            Me.columnSire = New Global.System.Data.DataColumn("Sire", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSire)
            Me.columnDam = New Global.System.Data.DataColumn("Dam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDam)
            Me.columnRacesFlown = New Global.System.Data.DataColumn("RacesFlown", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRacesFlown)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnBandNo, Me.columnRatedYear}, true))
            Me.columnBandNo.AllowDBNull = false
            Me.columnBandNo.MaxLength = 30
            Me.columnRatedYear.AllowDBNull = false
            Me.columnRatedYear.MaxLength = 5
            Me.columnSire.MaxLength = 30
            Me.columnDam.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewRacersRatingsRow() As RacersRatingsRow
            Return CType(Me.NewRow,RacersRatingsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RacersRatingsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RacersRatingsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.RacersRatingsRowChangedEvent) Is Nothing) Then
                RaiseEvent RacersRatingsRowChanged(Me, New RacersRatingsRowChangeEvent(CType(e.Row,RacersRatingsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.RacersRatingsRowChangingEvent) Is Nothing) Then
                RaiseEvent RacersRatingsRowChanging(Me, New RacersRatingsRowChangeEvent(CType(e.Row,RacersRatingsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.RacersRatingsRowDeletedEvent) Is Nothing) Then
                RaiseEvent RacersRatingsRowDeleted(Me, New RacersRatingsRowChangeEvent(CType(e.Row,RacersRatingsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.RacersRatingsRowDeletingEvent) Is Nothing) Then
                RaiseEvent RacersRatingsRowDeleting(Me, New RacersRatingsRowChangeEvent(CType(e.Row,RacersRatingsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveRacersRatingsRow(ByVal row As RacersRatingsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet1 = New DataSet1()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "RacersRatingsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class FancierInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of FancierInfoRow)
        
        Private columnUnionName As Global.System.Data.DataColumn
        
        Private columnClubName As Global.System.Data.DataColumn
        
        Private columnAdres1 As Global.System.Data.DataColumn
        
        Private columnAdres2 As Global.System.Data.DataColumn
        
        Private columnTown As Global.System.Data.DataColumn
        
        Private columnZipCode As Global.System.Data.DataColumn
        
        Private columnTel As Global.System.Data.DataColumn
        
        Private columnCell As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnPool1Name As Global.System.Data.DataColumn
        
        Private columnPool1Val As Global.System.Data.DataColumn
        
        Private columnPool2Name As Global.System.Data.DataColumn
        
        Private columnPool2Val As Global.System.Data.DataColumn
        
        Private columnPool3Name As Global.System.Data.DataColumn
        
        Private columnPool3Val As Global.System.Data.DataColumn
        
        Private columnPool4Name As Global.System.Data.DataColumn
        
        Private columnPool4Val As Global.System.Data.DataColumn
        
        Private columnPool5Name As Global.System.Data.DataColumn
        
        Private columnPool5Val As Global.System.Data.DataColumn
        
        Private columnPool6Name As Global.System.Data.DataColumn
        
        Private columnPool6Val As Global.System.Data.DataColumn
        
        Private columnNormalRatings As Global.System.Data.DataColumn
        
        Private columnToGetPoints As Global.System.Data.DataColumn
        
        Private columnFancierName As Global.System.Data.DataColumn
        
        Private columnUnlockCode As Global.System.Data.DataColumn
        
        Private columnUseDisgarding As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New
            Me.TableName = "FancierInfo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property UnionNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnionName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ClubNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Adres1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdres1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Adres2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdres2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTown
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ZipCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZipCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CellColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCell
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Pool1NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPool1Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Pool1ValColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPool1Val
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Pool2NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPool2Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Pool2ValColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPool2Val
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Pool3NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPool3Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Pool3ValColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPool3Val
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Pool4NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPool4Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Pool4ValColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPool4Val
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Pool5NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPool5Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Pool5ValColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPool5Val
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Pool6NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPool6Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Pool6ValColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPool6Val
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property NormalRatingsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNormalRatings
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ToGetPointsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToGetPoints
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property FancierNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFancierName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property UnlockCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnlockCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property UseDisgardingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseDisgarding
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FancierInfoRow
            Get
                Return CType(Me.Rows(index),FancierInfoRow)
            End Get
        End Property
        
        Public Event FancierInfoRowChanging As FancierInfoRowChangeEventHandler
        
        Public Event FancierInfoRowChanged As FancierInfoRowChangeEventHandler
        
        Public Event FancierInfoRowDeleting As FancierInfoRowChangeEventHandler
        
        Public Event FancierInfoRowDeleted As FancierInfoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddFancierInfoRow(ByVal row As FancierInfoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddFancierInfoRow( _
                    ByVal UnionName As String,  _
                    ByVal ClubName As String,  _
                    ByVal Adres1 As String,  _
                    ByVal Adres2 As String,  _
                    ByVal Town As String,  _
                    ByVal ZipCode As String,  _
                    ByVal Tel As String,  _
                    ByVal Cell As String,  _
                    ByVal Email As String,  _
                    ByVal Pool1Name As String,  _
                    ByVal Pool1Val As Decimal,  _
                    ByVal Pool2Name As String,  _
                    ByVal Pool2Val As Decimal,  _
                    ByVal Pool3Name As String,  _
                    ByVal Pool3Val As Decimal,  _
                    ByVal Pool4Name As String,  _
                    ByVal Pool4Val As Decimal,  _
                    ByVal Pool5Name As String,  _
                    ByVal Pool5Val As Decimal,  _
                    ByVal Pool6Name As String,  _
                    ByVal Pool6Val As Decimal,  _
                    ByVal NormalRatings As Boolean,  _
                    ByVal ToGetPoints As Short,  _
                    ByVal FancierName As String,  _
                    ByVal UnlockCode As String,  _
                    ByVal UseDisgarding As Boolean) As FancierInfoRow
            Dim rowFancierInfoRow As FancierInfoRow = CType(Me.NewRow,FancierInfoRow)
            Dim columnValuesArray() As Object = New Object() {UnionName, ClubName, Adres1, Adres2, Town, ZipCode, Tel, Cell, Email, Pool1Name, Pool1Val, Pool2Name, Pool2Val, Pool3Name, Pool3Val, Pool4Name, Pool4Val, Pool5Name, Pool5Val, Pool6Name, Pool6Val, NormalRatings, ToGetPoints, FancierName, UnlockCode, UseDisgarding}
            rowFancierInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFancierInfoRow)
            Return rowFancierInfoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByUnionName(ByVal UnionName As String) As FancierInfoRow
            Return CType(Me.Rows.Find(New Object() {UnionName}),FancierInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FancierInfoDataTable = CType(MyBase.Clone,FancierInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FancierInfoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnUnionName = MyBase.Columns("UnionName")
            Me.columnClubName = MyBase.Columns("ClubName")
            Me.columnAdres1 = MyBase.Columns("Adres1")
            Me.columnAdres2 = MyBase.Columns("Adres2")
            Me.columnTown = MyBase.Columns("Town")
            Me.columnZipCode = MyBase.Columns("ZipCode")
            Me.columnTel = MyBase.Columns("Tel")
            Me.columnCell = MyBase.Columns("Cell")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnPool1Name = MyBase.Columns("Pool1Name")
            Me.columnPool1Val = MyBase.Columns("Pool1Val")
            Me.columnPool2Name = MyBase.Columns("Pool2Name")
            Me.columnPool2Val = MyBase.Columns("Pool2Val")
            Me.columnPool3Name = MyBase.Columns("Pool3Name")
            Me.columnPool3Val = MyBase.Columns("Pool3Val")
            Me.columnPool4Name = MyBase.Columns("Pool4Name")
            Me.columnPool4Val = MyBase.Columns("Pool4Val")
            Me.columnPool5Name = MyBase.Columns("Pool5Name")
            Me.columnPool5Val = MyBase.Columns("Pool5Val")
            Me.columnPool6Name = MyBase.Columns("Pool6Name")
            Me.columnPool6Val = MyBase.Columns("Pool6Val")
            Me.columnNormalRatings = MyBase.Columns("NormalRatings")
            Me.columnToGetPoints = MyBase.Columns("ToGetPoints")
            Me.columnFancierName = MyBase.Columns("FancierName")
            Me.columnUnlockCode = MyBase.Columns("UnlockCode")
            Me.columnUseDisgarding = MyBase.Columns("UseDisgarding")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnUnionName = New Global.System.Data.DataColumn("UnionName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnionName)
            Me.columnClubName = New Global.System.Data.DataColumn("ClubName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubName)
            Me.columnAdres1 = New Global.System.Data.DataColumn("Adres1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdres1)
            Me.columnAdres2 = New Global.System.Data.DataColumn("Adres2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdres2)
            Me.columnTown = New Global.System.Data.DataColumn("Town", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTown)
            Me.columnZipCode = New Global.System.Data.DataColumn("ZipCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZipCode)
            Me.columnTel = New Global.System.Data.DataColumn("Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel)
            Me.columnCell = New Global.System.Data.DataColumn("Cell", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCell)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnPool1Name = New Global.System.Data.DataColumn("Pool1Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPool1Name)
            Me.columnPool1Val = New Global.System.Data.DataColumn("Pool1Val", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPool1Val)
            Me.columnPool2Name = New Global.System.Data.DataColumn("Pool2Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPool2Name)
            Me.columnPool2Val = New Global.System.Data.DataColumn("Pool2Val", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPool2Val)
            Me.columnPool3Name = New Global.System.Data.DataColumn("Pool3Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPool3Name)
            Me.columnPool3Val = New Global.System.Data.DataColumn("Pool3Val", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPool3Val)
            Me.columnPool4Name = New Global.System.Data.DataColumn("Pool4Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPool4Name)
            Me.columnPool4Val = New Global.System.Data.DataColumn("Pool4Val", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPool4Val)
            Me.columnPool5Name = New Global.System.Data.DataColumn("Pool5Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPool5Name)
            Me.columnPool5Val = New Global.System.Data.DataColumn("Pool5Val", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPool5Val)
            Me.columnPool6Name = New Global.System.Data.DataColumn("Pool6Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPool6Name)
            Me.columnPool6Val = New Global.System.Data.DataColumn("Pool6Val", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPool6Val)
            Me.columnNormalRatings = New Global.System.Data.DataColumn("NormalRatings", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNormalRatings)
            Me.columnToGetPoints = New Global.System.Data.DataColumn("ToGetPoints", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToGetPoints)
            Me.columnFancierName = New Global.System.Data.DataColumn("FancierName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFancierName)
            Me.columnUnlockCode = New Global.System.Data.DataColumn("UnlockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnlockCode)
            Me.columnUseDisgarding = New Global.System.Data.DataColumn("UseDisgarding", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseDisgarding)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnUnionName}, true))
            Me.columnUnionName.AllowDBNull = false
            Me.columnUnionName.Unique = true
            Me.columnUnionName.MaxLength = 40
            Me.columnClubName.MaxLength = 40
            Me.columnAdres1.MaxLength = 50
            Me.columnAdres2.MaxLength = 50
            Me.columnTown.MaxLength = 40
            Me.columnZipCode.MaxLength = 10
            Me.columnTel.MaxLength = 15
            Me.columnCell.MaxLength = 15
            Me.columnEmail.MaxLength = 50
            Me.columnPool1Name.MaxLength = 10
            Me.columnPool2Name.MaxLength = 10
            Me.columnPool3Name.MaxLength = 10
            Me.columnPool4Name.MaxLength = 10
            Me.columnPool5Name.MaxLength = 10
            Me.columnPool6Name.MaxLength = 10
            Me.columnFancierName.MaxLength = 50
            Me.columnUnlockCode.MaxLength = 50
        End Sub
        
    End Class
    
End Class

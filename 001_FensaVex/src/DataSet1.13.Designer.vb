Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RacesFlownTempDataTable
        Inherits Global.System.Data.TypedTableBase(Of RacesFlownTempRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddRacesFlownTempRow(ByVal parentBirdsRowByBirds_RacesFlownTemp As BirdsRow, ByVal RingNo As String, ByVal RingLetters As String, ByVal RingYear As String, ByVal BirdColour As String, ByVal Sex As String, ByVal RaceName As String, ByVal RaceDate As Date, ByVal Distance As Decimal, ByVal Velocity As Decimal, ByVal Weather As String, ByVal Temperature As Short, ByVal LoftPos As Short, ByVal ClubPos As Short, ByVal FedPos As Short, ByVal UnionPos As Short, ByVal Nom As Boolean, ByVal Pool1 As Boolean, ByVal Pool2 As Boolean, ByVal Pool3 As Boolean, ByVal Pool4 As Boolean, ByVal Pool5 As Boolean, ByVal Pool6 As Boolean, ByVal Special As String, ByVal Team As String, ByVal PrizeMoney As Decimal, ByVal LoftPoints As Decimal, ByVal BirdsCompeting As Integer) As RacesFlownTempRow
            Dim rowRacesFlownTempRow As RacesFlownTempRow = CType(Me.NewRow,RacesFlownTempRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, RingNo, RingLetters, RingYear, BirdColour, Sex, RaceName, RaceDate, Distance, Velocity, Weather, Temperature, LoftPos, ClubPos, FedPos, UnionPos, Nom, Pool1, Pool2, Pool3, Pool4, Pool5, Pool6, Special, Team, PrizeMoney, LoftPoints, BirdsCompeting, Nothing}
            If (Not (parentBirdsRowByBirds_RacesFlownTemp) Is Nothing) Then
                columnValuesArray(0) = parentBirdsRowByBirds_RacesFlownTemp(23)
            End If
            rowRacesFlownTempRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRacesFlownTempRow)
            Return rowRacesFlownTempRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByBandNoRaceDate(ByVal BandNo As String, ByVal RaceDate As Date) As RacesFlownTempRow
            Return CType(Me.Rows.Find(New Object() {BandNo, RaceDate}),RacesFlownTempRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RacesFlownTempDataTable = CType(MyBase.Clone,RacesFlownTempDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RacesFlownTempDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnBandNo = MyBase.Columns("BandNo")
            Me.columnRingNo = MyBase.Columns("RingNo")
            Me.columnRingLetters = MyBase.Columns("RingLetters")
            Me.columnRingYear = MyBase.Columns("RingYear")
            Me.columnBirdColour = MyBase.Columns("BirdColour")
            Me.columnSex = MyBase.Columns("Sex")
            Me.columnRaceName = MyBase.Columns("RaceName")
            Me.columnRaceDate = MyBase.Columns("RaceDate")
            Me.columnDistance = MyBase.Columns("Distance")
            Me.columnVelocity = MyBase.Columns("Velocity")
            Me.columnWeather = MyBase.Columns("Weather")
            Me.columnTemperature = MyBase.Columns("Temperature")
            Me.columnLoftPos = MyBase.Columns("LoftPos")
            Me.columnClubPos = MyBase.Columns("ClubPos")
            Me.columnFedPos = MyBase.Columns("FedPos")
            Me.columnUnionPos = MyBase.Columns("UnionPos")
            Me.columnNom = MyBase.Columns("Nom")
            Me.columnPool1 = MyBase.Columns("Pool1")
            Me.columnPool2 = MyBase.Columns("Pool2")
            Me.columnPool3 = MyBase.Columns("Pool3")
            Me.columnPool4 = MyBase.Columns("Pool4")
            Me.columnPool5 = MyBase.Columns("Pool5")
            Me.columnPool6 = MyBase.Columns("Pool6")
            Me.columnSpecial = MyBase.Columns("Special")
            Me.columnTeam = MyBase.Columns("Team")
            Me.columnPrizeMoney = MyBase.Columns("PrizeMoney")
            Me.columnLoftPoints = MyBase.Columns("LoftPoints")
            Me.columnBirdsCompeting = MyBase.Columns("BirdsCompeting")
            Me.columnChartVelocity = MyBase.Columns("ChartVelocity")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnBandNo = New Global.System.Data.DataColumn("BandNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBandNo)
            Me.columnRingNo = New Global.System.Data.DataColumn("RingNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRingNo)
            Me.columnRingLetters = New Global.System.Data.DataColumn("RingLetters", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRingLetters)
            Me.columnRingYear = New Global.System.Data.DataColumn("RingYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRingYear)
            Me.columnBirdColour = New Global.System.Data.DataColumn("BirdColour", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirdColour)
            Me.columnSex = New Global.System.Data.DataColumn("Sex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSex)
            Me.columnRaceName = New Global.System.Data.DataColumn("RaceName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRaceName)
            Me.columnRaceDate = New Global.System.Data.DataColumn("RaceDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRaceDate)
            Me.columnDistance = New Global.System.Data.DataColumn("Distance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistance)
            Me.columnVelocity = New Global.System.Data.DataColumn("Velocity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVelocity)
            Me.columnWeather = New Global.System.Data.DataColumn("Weather", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeather)
            Me.columnTemperature = New Global.System.Data.DataColumn("Temperature", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemperature)
            Me.columnLoftPos = New Global.System.Data.DataColumn("LoftPos", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoftPos)
            Me.columnClubPos = New Global.System.Data.DataColumn("ClubPos", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubPos)
            Me.columnFedPos = New Global.System.Data.DataColumn("FedPos", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFedPos)
            Me.columnUnionPos = New Global.System.Data.DataColumn("UnionPos", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnionPos)
            Me.columnNom = New Global.System.Data.DataColumn("Nom", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNom)
            Me.columnPool1 = New Global.System.Data.DataColumn("Pool1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPool1)
            Me.columnPool2 = New Global.System.Data.DataColumn("Pool2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPool2)
            Me.columnPool3 = New Global.System.Data.DataColumn("Pool3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPool3)
            Me.columnPool4 = New Global.System.Data.DataColumn("Pool4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPool4)
            Me.columnPool5 = New Global.System.Data.DataColumn("Pool5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPool5)
            Me.columnPool6 = New Global.System.Data.DataColumn("Pool6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPool6)
            Me.columnSpecial = New Global.System.Data.DataColumn("Special", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecial)
            Me.columnTeam = New Global.System.Data.DataColumn("Team", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeam)
            Me.columnPrizeMoney = New Global.System.Data.DataColumn("PrizeMoney", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrizeMoney)
            Me.columnLoftPoints = New Global.System.Data.DataColumn("LoftPoints", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoftPoints)
            Me.columnBirdsCompeting = New Global.System.Data.DataColumn("BirdsCompeting", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirdsCompeting)
            Me.columnChartVelocity = New Global.System.Data.DataColumn("ChartVelocity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChartVelocity)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnBandNo, Me.columnRaceDate}, true))
            Me.columnBandNo.AllowDBNull = false
            Me.columnBandNo.MaxLength = 30
            Me.columnRingNo.MaxLength = 10
            Me.columnRingLetters.MaxLength = 15
            Me.columnRingYear.MaxLength = 3
            Me.columnBirdColour.MaxLength = 5
            Me.columnSex.MaxLength = 2
            Me.columnRaceName.MaxLength = 30
            Me.columnRaceDate.AllowDBNull = false
            Me.columnWeather.MaxLength = 50
            Me.columnSpecial.MaxLength = 30
            Me.columnTeam.MaxLength = 30
            Me.columnChartVelocity.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewRacesFlownTempRow() As RacesFlownTempRow
            Return CType(Me.NewRow,RacesFlownTempRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RacesFlownTempRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RacesFlownTempRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitExpressions()
            Me.ChartVelocityColumn.Expression = "(Velocity)/100"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent RacesFlownTempRowChanged(Me, New RacesFlownTempRowChangeEvent(CType(e.Row,RacesFlownTempRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent RacesFlownTempRowChanging(Me, New RacesFlownTempRowChangeEvent(CType(e.Row,RacesFlownTempRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent RacesFlownTempRowDeleted(Me, New RacesFlownTempRowChangeEvent(CType(e.Row,RacesFlownTempRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent RacesFlownTempRowDeleting(Me, New RacesFlownTempRowChangeEvent(CType(e.Row,RacesFlownTempRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRacesFlownTempRow(ByVal row As RacesFlownTempRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            attribute2.FixedValue = "RacesFlownTempDataTable"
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SDataTable
        Inherits Global.System.Data.TypedTableBase(Of SRow)
        
        Private columnRingNo As Global.System.Data.DataColumn
        
        Private columnRingLetters As Global.System.Data.DataColumn
        
        Private columnRingYear As Global.System.Data.DataColumn
        
        Private columnRingNoVal As Global.System.Data.DataColumn
        
        Private columnLettersAbrev As Global.System.Data.DataColumn
        
        Private columnBirdColour As Global.System.Data.DataColumn
        
        Private columnEyeColour As Global.System.Data.DataColumn
        
        Private columnSex As Global.System.Data.DataColumn
        
        Private columnBirdName As Global.System.Data.DataColumn
        
        Private columnStrain As Global.System.Data.DataColumn
        
        Private columnHatchDate As Global.System.Data.DataColumn
        
        Private columnStockBird As Global.System.Data.DataColumn
        
        Private columnRaceBird As Global.System.Data.DataColumn
        
        Private columnNotInLoft As Global.System.Data.DataColumn
        
        Private columnNotInLoftReason As Global.System.Data.DataColumn
        
        Private columnPedNotes As Global.System.Data.DataColumn
        
        Private columnGenNotes As Global.System.Data.DataColumn
        
        Private columnSpecialNote As Global.System.Data.DataColumn
        
        Private columnTeam As Global.System.Data.DataColumn
        
        Private columnFotoBird As Global.System.Data.DataColumn
        
        Private columnFotoEye As Global.System.Data.DataColumn
        
        Private columnFancierStockRating As Global.System.Data.DataColumn
        
        Private columnFancierRaceRating As Global.System.Data.DataColumn
        
        Private columnBandNo As Global.System.Data.DataColumn
        
        Private columnSire As Global.System.Data.DataColumn
        
        Private columnDam As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "S"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RingNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRingNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RingLettersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRingLetters
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RingYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRingYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RingNoValColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRingNoVal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LettersAbrevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLettersAbrev
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BirdColourColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBirdColour
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EyeColourColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEyeColour
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BirdNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBirdName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StrainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStrain
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HatchDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHatchDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StockBirdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockBird
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RaceBirdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRaceBird
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NotInLoftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotInLoft
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NotInLoftReasonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotInLoftReason
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PedNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GenNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SpecialNoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TeamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FotoBirdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFotoBird
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FotoEyeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFotoEye
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FancierStockRatingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFancierStockRating
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FancierRaceRatingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFancierRaceRating
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BandNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBandNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSire
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SRow
            Get
                Return CType(Me.Rows(index),SRow)
            End Get
        End Property
        
        Public Event SRowChanging As SRowChangeEventHandler
        
        Public Event SRowChanged As SRowChangeEventHandler
        
        Public Event SRowDeleting As SRowChangeEventHandler
        
        Public Event SRowDeleted As SRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSRow(ByVal row As SRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSRow( _
                    ByVal RingNo As String,  _
                    ByVal RingLetters As String,  _
                    ByVal RingYear As String,  _
                    ByVal RingNoVal As Integer,  _
                    ByVal LettersAbrev As String,  _
                    ByVal BirdColour As String,  _
                    ByVal EyeColour As String,  _
                    ByVal Sex As String,  _
                    ByVal BirdName As String,  _
                    ByVal Strain As String,  _
                    ByVal HatchDate As Date,  _
                    ByVal StockBird As Boolean,  _
                    ByVal RaceBird As Boolean,  _
                    ByVal NotInLoft As Boolean,  _
                    ByVal NotInLoftReason As String,  _
                    ByVal PedNotes As String,  _
                    ByVal GenNotes As String,  _
                    ByVal SpecialNote As String,  _
                    ByVal Team As String,  _
                    ByVal FotoBird() As Byte,  _
                    ByVal FotoEye() As Byte,  _
                    ByVal FancierStockRating As Integer,  _
                    ByVal FancierRaceRating As Integer,  _
                    ByVal BandNo As String,  _
                    ByVal Sire As String,  _
                    ByVal Dam As String) As SRow
            Dim rowSRow As SRow = CType(Me.NewRow,SRow)
            Dim columnValuesArray() As Object = New Object() {RingNo, RingLetters, RingYear, RingNoVal, LettersAbrev, BirdColour, EyeColour, Sex, BirdName, Strain, HatchDate, StockBird, RaceBird, NotInLoft, NotInLoftReason, PedNotes, GenNotes, SpecialNote, Team, FotoBird, FotoEye, FancierStockRating, FancierRaceRating, BandNo, Sire, Dam}
            rowSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSRow)
            Return rowSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByRingLettersRingYearRingNoVal(ByVal RingLetters As String, ByVal RingYear As String, ByVal RingNoVal As Integer) As SRow
            Return CType(Me.Rows.Find(New Object() {RingLetters, RingYear, RingNoVal}),SRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SDataTable = CType(MyBase.Clone,SDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRingNo = MyBase.Columns("RingNo")
            Me.columnRingLetters = MyBase.Columns("RingLetters")
            Me.columnRingYear = MyBase.Columns("RingYear")
            Me.columnRingNoVal = MyBase.Columns("RingNoVal")
            Me.columnLettersAbrev = MyBase.Columns("LettersAbrev")
            Me.columnBirdColour = MyBase.Columns("BirdColour")
            Me.columnEyeColour = MyBase.Columns("EyeColour")
            Me.columnSex = MyBase.Columns("Sex")
            Me.columnBirdName = MyBase.Columns("BirdName")
            Me.columnStrain = MyBase.Columns("Strain")
            Me.columnHatchDate = MyBase.Columns("HatchDate")
            Me.columnStockBird = MyBase.Columns("StockBird")
            Me.columnRaceBird = MyBase.Columns("RaceBird")
            Me.columnNotInLoft = MyBase.Columns("NotInLoft")
            Me.columnNotInLoftReason = MyBase.Columns("NotInLoftReason")
            Me.columnPedNotes = MyBase.Columns("PedNotes")
            Me.columnGenNotes = MyBase.Columns("GenNotes")
            Me.columnSpecialNote = MyBase.Columns("SpecialNote")
            Me.columnTeam = MyBase.Columns("Team")
            Me.columnFotoBird = MyBase.Columns("FotoBird")
            Me.columnFotoEye = MyBase.Columns("FotoEye")
            Me.columnFancierStockRating = MyBase.Columns("FancierStockRating")
            Me.columnFancierRaceRating = MyBase.Columns("FancierRaceRating")
            Me.columnBandNo = MyBase.Columns("BandNo")
            Me.columnSire = MyBase.Columns("Sire")
            Me.columnDam = MyBase.Columns("Dam")
        End Sub
        
    End Class
    
End Class

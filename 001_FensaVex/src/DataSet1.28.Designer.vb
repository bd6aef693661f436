Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OffspringDataTable
        Inherits Global.System.Data.TypedTableBase(Of OffspringRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRingNo = New Global.System.Data.DataColumn("RingNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRingNo)
            Me.columnRingLetters = New Global.System.Data.DataColumn("RingLetters", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRingLetters)
            Me.columnRingYear = New Global.System.Data.DataColumn("RingYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRingYear)
            Me.columnRingNoVal = New Global.System.Data.DataColumn("RingNoVal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRingNoVal)
            Me.columnLettersAbrev = New Global.System.Data.DataColumn("LettersAbrev", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLettersAbrev)
            Me.columnBirdColour = New Global.System.Data.DataColumn("BirdColour", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirdColour)
            Me.columnEyeColour = New Global.System.Data.DataColumn("EyeColour", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEyeColour)
            Me.columnSex = New Global.System.Data.DataColumn("Sex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSex)
            Me.columnBirdName = New Global.System.Data.DataColumn("BirdName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirdName)
            Me.columnStrain = New Global.System.Data.DataColumn("Strain", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStrain)
            Me.columnHatchDate = New Global.System.Data.DataColumn("HatchDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHatchDate)
            Me.columnStockBird = New Global.System.Data.DataColumn("StockBird", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockBird)
            Me.columnRaceBird = New Global.System.Data.DataColumn("RaceBird", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRaceBird)
            Me.columnNotInLoft = New Global.System.Data.DataColumn("NotInLoft", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotInLoft)
            Me.columnNotInLoftReason = New Global.System.Data.DataColumn("NotInLoftReason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotInLoftReason)
            Me.columnPedNotes = New Global.System.Data.DataColumn("PedNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedNotes)
            Me.columnGenNotes = New Global.System.Data.DataColumn("GenNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenNotes)
            Me.columnSpecialNote = New Global.System.Data.DataColumn("SpecialNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecialNote)
            Me.columnTeam = New Global.System.Data.DataColumn("Team", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeam)
            Me.columnFotoBird = New Global.System.Data.DataColumn("FotoBird", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFotoBird)
            Me.columnFotoEye = New Global.System.Data.DataColumn("FotoEye", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFotoEye)
            Me.columnFancierStockRating = New Global.System.Data.DataColumn("FancierStockRating", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFancierStockRating)
            Me.columnFancierRaceRating = New Global.System.Data.DataColumn("FancierRaceRating", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFancierRaceRating)
            Me.columnBandNo = New Global.System.Data.DataColumn("BandNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBandNo)
            Me.columnSire = New Global.System.Data.DataColumn("Sire", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSire)
            Me.columnDam = New Global.System.Data.DataColumn("Dam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDam)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRingLetters, Me.columnRingYear, Me.columnRingNoVal}, true))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint2", New Global.System.Data.DataColumn() {Me.columnBandNo}, false))
            Me.columnRingNo.MaxLength = 10
            Me.columnRingLetters.AllowDBNull = false
            Me.columnRingLetters.MaxLength = 15
            Me.columnRingYear.AllowDBNull = false
            Me.columnRingYear.MaxLength = 3
            Me.columnRingNoVal.AllowDBNull = false
            Me.columnLettersAbrev.MaxLength = 5
            Me.columnBirdColour.MaxLength = 5
            Me.columnEyeColour.MaxLength = 10
            Me.columnSex.DefaultValue = CType("U",String)
            Me.columnSex.MaxLength = 2
            Me.columnBirdName.MaxLength = 25
            Me.columnStrain.MaxLength = 40
            Me.columnStockBird.DefaultValue = CType(false,Boolean)
            Me.columnRaceBird.DefaultValue = CType(true,Boolean)
            Me.columnNotInLoft.DefaultValue = CType(false,Boolean)
            Me.columnNotInLoftReason.MaxLength = 50
            Me.columnPedNotes.MaxLength = 300
            Me.columnGenNotes.MaxLength = 536870911
            Me.columnSpecialNote.MaxLength = 30
            Me.columnTeam.MaxLength = 30
            Me.columnFancierStockRating.DefaultValue = CType(0,Integer)
            Me.columnFancierRaceRating.DefaultValue = CType(0,Integer)
            Me.columnBandNo.Unique = true
            Me.columnBandNo.MaxLength = 30
            Me.columnSire.MaxLength = 30
            Me.columnDam.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewOffspringRow() As OffspringRow
            Return CType(Me.NewRow,OffspringRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OffspringRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OffspringRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent OffspringRowChanged(Me, New OffspringRowChangeEvent(CType(e.Row,OffspringRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent OffspringRowChanging(Me, New OffspringRowChangeEvent(CType(e.Row,OffspringRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent OffspringRowDeleted(Me, New OffspringRowChangeEvent(CType(e.Row,OffspringRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent OffspringRowDeleting(Me, New OffspringRowChangeEvent(CType(e.Row,OffspringRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveOffspringRow(row As OffspringRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DataSet1 = New DataSet1
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "OffspringDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class RaceEntryTempDataTable
        Inherits Global.System.Data.TypedTableBase(Of RaceEntryTempRow)
        
        Private columnBandNo As Global.System.Data.DataColumn
        
        Private columnRingNo As Global.System.Data.DataColumn
        
        Private columnRingLetters As Global.System.Data.DataColumn
        
        Private columnRingYear As Global.System.Data.DataColumn
        
        Private columnBirdColour As Global.System.Data.DataColumn
        
        Private columnSex As Global.System.Data.DataColumn
        
        Private columnRaceName As Global.System.Data.DataColumn
        
        Private columnRaceDate As Global.System.Data.DataColumn
        
        Private columnDistance As Global.System.Data.DataColumn
        
        Private columnVelocity As Global.System.Data.DataColumn
        
        Private columnWeather As Global.System.Data.DataColumn
        
        Private columnTemperature As Global.System.Data.DataColumn
        
        Private columnLoftPos As Global.System.Data.DataColumn
        
        Private columnClubPos As Global.System.Data.DataColumn
        
        Private columnFedPos As Global.System.Data.DataColumn
        
        Private columnUnionPos As Global.System.Data.DataColumn
        
        Private columnNom As Global.System.Data.DataColumn
        
        Private columnPool1 As Global.System.Data.DataColumn
        
        Private columnPool2 As Global.System.Data.DataColumn
        
        Private columnPool3 As Global.System.Data.DataColumn
        
        Private columnPool4 As Global.System.Data.DataColumn
        
        Private columnPool5 As Global.System.Data.DataColumn
        
        Private columnPool6 As Global.System.Data.DataColumn
        
        Private columnSpecial As Global.System.Data.DataColumn
        
        Private columnTeam As Global.System.Data.DataColumn
        
        Private columnPrizeMoney As Global.System.Data.DataColumn
        
        Private columnLoftPoints As Global.System.Data.DataColumn
        
        Private columnFancierRating As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "RaceEntryTemp"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(table As Global.System.Data.DataTable)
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
        Protected Sub New(info As Global.System.Runtime.Serialization.SerializationInfo, context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BandNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBandNo
            End Get
        End Property
        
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
        Public ReadOnly Property BirdColourColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBirdColour
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RaceNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRaceName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RaceDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRaceDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DistanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDistance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VelocityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVelocity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WeatherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeather
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TemperatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemperature
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LoftPosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoftPos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClubPosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubPos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FedPosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFedPos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnionPosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnionPos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pool1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPool1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pool2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPool2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pool3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPool3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pool4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPool4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pool5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPool5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pool6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPool6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SpecialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TeamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrizeMoneyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrizeMoney
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LoftPointsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoftPoints
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FancierRatingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFancierRating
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
        Public Default ReadOnly Property Item(index As Integer) As RaceEntryTempRow
            Get
                Return CType(Me.Rows(index),RaceEntryTempRow)
            End Get
        End Property
        
        Public Event RaceEntryTempRowChanging As RaceEntryTempRowChangeEventHandler
        
        Public Event RaceEntryTempRowChanged As RaceEntryTempRowChangeEventHandler
        
        Public Event RaceEntryTempRowDeleting As RaceEntryTempRowChangeEventHandler
        
        Public Event RaceEntryTempRowDeleted As RaceEntryTempRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddRaceEntryTempRow(row As RaceEntryTempRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddRaceEntryTempRow(BandNo As String, RingNo As String, RingLetters As String, RingYear As String, BirdColour As String, Sex As String, RaceName As String, RaceDate As Date, Distance As Decimal, Velocity As Decimal, Weather As String, Temperature As Short, LoftPos As Short, ClubPos As Short, FedPos As Short, UnionPos As Short, Nom As Boolean, Pool1 As Boolean, Pool2 As Boolean, Pool3 As Boolean, Pool4 As Boolean, Pool5 As Boolean, Pool6 As Boolean, Special As String, Team As String, PrizeMoney As Decimal, LoftPoints As Decimal, FancierRating As Decimal) As RaceEntryTempRow
            Dim rowRaceEntryTempRow As RaceEntryTempRow = CType(Me.NewRow,RaceEntryTempRow)
            Dim columnValuesArray() As Object = New Object() {BandNo, RingNo, RingLetters, RingYear, BirdColour, Sex, RaceName, RaceDate, Distance, Velocity, Weather, Temperature, LoftPos, ClubPos, FedPos, UnionPos, Nom, Pool1, Pool2, Pool3, Pool4, Pool5, Pool6, Special, Team, PrizeMoney, LoftPoints, FancierRating}
            rowRaceEntryTempRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRaceEntryTempRow)
            Return rowRaceEntryTempRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RaceEntryTempDataTable = CType(MyBase.Clone,RaceEntryTempDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RaceEntryTempDataTable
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
            Me.columnFancierRating = MyBase.Columns("FancierRating")
        End Sub
        
    End Class
    
End Class

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RacesFlownDataTable
        Inherits Global.System.Data.TypedTableBase(Of RacesFlownRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveRacesFlownRow(ByVal row As RacesFlownRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType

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
            attribute2.FixedValue = "RacesFlownDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class RaceTeamDataTable
        Inherits Global.System.Data.TypedTableBase(Of RaceTeamRow)

        Private columnTeamName As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "RaceTeam"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TeamNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeamName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Default Public ReadOnly Property Item(ByVal index As Integer) As RaceTeamRow
            Get
                Return CType(Me.Rows(index), RaceTeamRow)
            End Get
        End Property

        Public Event RaceTeamRowChanging As RaceTeamRowChangeEventHandler

        Public Event RaceTeamRowChanged As RaceTeamRowChangeEventHandler

        Public Event RaceTeamRowDeleting As RaceTeamRowChangeEventHandler

        Public Event RaceTeamRowDeleted As RaceTeamRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddRaceTeamRow(ByVal row As RaceTeamRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddRaceTeamRow(ByVal TeamName As String) As RaceTeamRow
            Dim rowRaceTeamRow As RaceTeamRow = CType(Me.NewRow, RaceTeamRow)
            Dim columnValuesArray() As Object = New Object() {TeamName}
            rowRaceTeamRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRaceTeamRow)
            Return rowRaceTeamRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByTeamName(ByVal TeamName As String) As RaceTeamRow
            Return CType(Me.Rows.Find(New Object() {TeamName}), RaceTeamRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RaceTeamDataTable = CType(MyBase.Clone, RaceTeamDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RaceTeamDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnTeamName = MyBase.Columns("TeamName")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnTeamName = New Global.System.Data.DataColumn("TeamName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeamName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTeamName}, True))
            Me.columnTeamName.AllowDBNull = False
            Me.columnTeamName.Unique = True
            Me.columnTeamName.MaxLength = 30
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewRaceTeamRow() As RaceTeamRow
            Return CType(Me.NewRow, RaceTeamRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RaceTeamRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RaceTeamRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.RaceTeamRowChangedEvent) Is Nothing) Then
                RaiseEvent RaceTeamRowChanged(Me, New RaceTeamRowChangeEvent(CType(e.Row, RaceTeamRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.RaceTeamRowChangingEvent) Is Nothing) Then
                RaiseEvent RaceTeamRowChanging(Me, New RaceTeamRowChangeEvent(CType(e.Row, RaceTeamRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.RaceTeamRowDeletedEvent) Is Nothing) Then
                RaiseEvent RaceTeamRowDeleted(Me, New RaceTeamRowChangeEvent(CType(e.Row, RaceTeamRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.RaceTeamRowDeletingEvent) Is Nothing) Then
                RaiseEvent RaceTeamRowDeleting(Me, New RaceTeamRowChangeEvent(CType(e.Row, RaceTeamRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveRaceTeamRow(ByVal row As RaceTeamRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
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
            attribute2.FixedValue = "RaceTeamDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class RacesFlownTempDataTable
        Inherits Global.System.Data.TypedTableBase(Of RacesFlownTempRow)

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

        Private columnBirdsCompeting As Global.System.Data.DataColumn

        Private columnChartVelocity As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyClass.New(False)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New()
            Me.TableName = "RacesFlownTemp"
            Me.BeginInit()
            Me.InitClass()
            If initExpressions Then
                Me.InitExpressions()
            End If
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BandNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBandNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property RingNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRingNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property RingLettersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRingLetters
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property RingYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRingYear
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BirdColourColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBirdColour
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSex
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property RaceNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRaceName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property RaceDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRaceDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DistanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDistance
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property VelocityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVelocity
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property WeatherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeather
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TemperatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemperature
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property LoftPosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoftPos
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ClubPosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubPos
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property FedPosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFedPos
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property UnionPosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnionPos
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property NomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNom
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Pool1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPool1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Pool2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPool2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Pool3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPool3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Pool4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPool4
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Pool5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPool5
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Pool6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPool6
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SpecialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecial
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TeamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeam
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PrizeMoneyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrizeMoney
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property LoftPointsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoftPoints
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BirdsCompetingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBirdsCompeting
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ChartVelocityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChartVelocity
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Default Public ReadOnly Property Item(ByVal index As Integer) As RacesFlownTempRow
            Get
                Return CType(Me.Rows(index), RacesFlownTempRow)
            End Get
        End Property

        Public Event RacesFlownTempRowChanging As RacesFlownTempRowChangeEventHandler

        Public Event RacesFlownTempRowChanged As RacesFlownTempRowChangeEventHandler

        Public Event RacesFlownTempRowDeleting As RacesFlownTempRowChangeEventHandler

        Public Event RacesFlownTempRowDeleted As RacesFlownTempRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddRacesFlownTempRow(ByVal row As RacesFlownTempRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddRacesFlownTempRow(ByVal parentBirdsRowByBirds_RacesFlownTemp As BirdsRow, ByVal RingNo As String, ByVal RingLetters As String, ByVal RingYear As String, ByVal BirdColour As String, ByVal Sex As String, ByVal RaceName As String, ByVal RaceDate As Date, ByVal Distance As Decimal, ByVal Velocity As Decimal, ByVal Weather As String, ByVal Temperature As Short, ByVal LoftPos As Short, ByVal ClubPos As Short, ByVal FedPos As Short, ByVal UnionPos As Short, ByVal Nom As Boolean, ByVal Pool1 As Boolean, ByVal Pool2 As Boolean, ByVal Pool3 As Boolean, ByVal Pool4 As Boolean, ByVal Pool5 As Boolean, ByVal Pool6 As Boolean, ByVal Special As String, ByVal Team As String, ByVal PrizeMoney As Decimal, ByVal LoftPoints As Decimal, ByVal BirdsCompeting As Integer, ByVal ChartVelocity As Decimal) As RacesFlownTempRow
            Dim rowRacesFlownTempRow As RacesFlownTempRow = CType(Me.NewRow, RacesFlownTempRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, RingNo, RingLetters, RingYear, BirdColour, Sex, RaceName, RaceDate, Distance, Velocity, Weather, Temperature, LoftPos, ClubPos, FedPos, UnionPos, Nom, Pool1, Pool2, Pool3, Pool4, Pool5, Pool6, Special, Team, PrizeMoney, LoftPoints, BirdsCompeting, ChartVelocity}
            If (Not (parentBirdsRowByBirds_RacesFlownTemp) Is Nothing) Then
                columnValuesArray(0) = parentBirdsRowByBirds_RacesFlownTemp(23)
            End If
            rowRacesFlownTempRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRacesFlownTempRow)
            Return rowRacesFlownTempRow
        End Function
    End Class

End Class

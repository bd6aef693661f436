' Defines typed in-memory tables for a DataSet1 dataset: rows are built as FancierInfoRow or
' RacesFlownRow objects, and row events are re-raised as typed events. RacesFlownDataTable creates
' 28 columns in a fixed order in InitClass, with BandNo plus RaceDate as the primary key, defaults
' for most fields and length limits on text. After deserialization or cloning, InitVars rebinds
' the column fields by name. AddRacesFlownRow and FindByBandNoRaceDate depend on that column order
' and that key. GetTypedTableSchema supplies an XML schema type for the table and adds the dataset
' schema to the caller's schema set only when no matching copy is already there.
Option Explicit On
Option Strict On

Imports FensaVex.DataSet1
Imports FensaVex.DataSet1TableAdapters
Imports System.Data.SqlServerCe

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet

    Partial Public Class FancierInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of FancierInfoRow)

        ''' <summary>
        ''' The cast cannot fail, because NewRow builds every row through NewRowFromBuilder below,
        ''' which always returns a FancierInfoRow. The new row is detached and takes the column
        ''' defaults; it joins the table only once it is added to Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewFancierInfoRow() As FancierInfoRow
            Return CType(Me.NewRow, FancierInfoRow)
        End Function

        ''' <summary>
        ''' DataTable calls this for every row it creates, whether through NewRow or while loading
        ''' data, so every row held by this table is a FancierInfoRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FancierInfoRow(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class, which the base table uses when it needs arrays or instances
        ''' of the row type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FancierInfoRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call runs first, so handlers on the untyped RowChanged event see the change
            ' before handlers on the typed event. e.Action is passed through unchanged, so
            ' handlers can tell an add from a change or a commit.
            MyBase.OnRowChanged(e)
            RaiseEvent FancierInfoRowChanged(Me, New FancierInfoRowChangeEvent(CType(e.Row, FancierInfoRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs before the change is applied, so an exception thrown by a handler of either
            ' event stops the change.
            MyBase.OnRowChanging(e)
            RaiseEvent FancierInfoRowChanging(Me, New FancierInfoRowChangeEvent(CType(e.Row, FancierInfoRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised after the row is marked deleted. The typed event still carries the row, but
            ' its current values can no longer be read normally.
            MyBase.OnRowDeleted(e)
            RaiseEvent FancierInfoRowDeleted(Me, New FancierInfoRowChangeEvent(CType(e.Row, FancierInfoRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before deletion, while the row's values are still readable.
            MyBase.OnRowDeleting(e)
            RaiseEvent FancierInfoRowDeleting(Me, New FancierInfoRowChangeEvent(CType(e.Row, FancierInfoRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveFancierInfoRow(ByVal row As FancierInfoRow)
            ' Rows.Remove takes the row out of the table entirely instead of leaving it in the
            ' Deleted state. As a result, no pending deletion remains for an adapter to send; to
            ' keep one pending, call Delete on the row instead.
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Builds the complex type that stands for this table in XML schema form: a sequence of an
        ''' optional, repeatable inline-schema part followed by one diffgram part, plus fixed
        ''' attributes naming the dataset namespace and the table type. As a side effect it makes
        ''' sure the whole dataset schema is present in xs. The dataset schema is added once, unless
        ''' a copy that compares equal is already registered under the same target namespace.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet1 = New DataSet1()
            ' The first wildcard accepts zero or more elements from the XML Schema namespace,
            ' since Decimal.MaxValue stands for unbounded. Lax processing validates those elements
            ' only where a matching declaration is known.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard admits the diffgram block. MinOccurs is 1 and MaxOccurs keeps
            ' its default of 1, so exactly one such element is expected.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attribute values let a reader match the XML to this dataset's namespace and to
            ' the FancierInfoDataTable type.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "FancierInfoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The schema comes from a fresh DataSet1, so it describes the dataset's structure and
            ' not any loaded data.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable()
            ' Comparison is needed only when xs already holds schemas for this target namespace;
            ' otherwise the code falls through and adds the schema directly.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' s1 is written once and kept; s2 is emptied with SetLength(0) before each
                    ' candidate is written, so bytes from an earlier candidate cannot carry over
                    ' into the next comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator()
                    Do While schemas.MoveNext()
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is a cheap first filter, so a candidate of a different
                        ' length is skipped without reading any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            ' Both streams are read in step and the loop stops at the first
                            ' differing byte pair or at the end of s1. For example, with s1 = 10
                            ' 20 30 and s2 = 10 21 30, it reads the pair 20/21, exits with
                            ' Position 2 of 3, and the candidate is skipped.
                            Do While ((s1.Position <> s1.Length) AndAlso (s1.ReadByte() = s2.ReadByte()))
                            Loop
                            ' Reaching the end of s1 is taken as a match. The type is returned
                            ' without adding dsSchema, so the set does not receive a second copy.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no candidate matched, so the dataset schema
            ' is registered here before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function

    End Class

    <Global.System.Serializable(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class RacesFlownDataTable
        Inherits Global.System.Data.TypedTableBase(Of RacesFlownRow)

        ''' <summary>
        ''' Each column field holds the DataColumn created by InitClass, or the one InitVars finds
        ''' by name after cloning or deserialization, and the matching Column property returns it.
        ''' If InitVars finds no column with that name, the field is Nothing.
        ''' </summary>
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

        ''' <summary>
        ''' BeginInit and EndInit bracket InitClass, so the columns and constraints are set up as
        ''' one initialization before the table is used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "RacesFlown"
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
            If (table.Locale.ToString() <> table.DataSet.Locale.ToString()) Then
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
            ' The base constructor restores the columns from the serialized data. InitVars then
            ' points the typed column fields at those restored columns, since InitClass is not run
            ' on this path.
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        ''' <summary>
        ''' The Column properties return the bound DataColumn objects, for use in expressions,
        ''' sorting, binding or reading a row's values by column.
        ''' </summary>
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

        ''' <summary>
        ''' Counts every row in Rows, including rows in the Deleted state that have not yet been
        ''' accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes Rows by position, so an index outside 0 to Count - 1 raises the collection's
        ''' range error. The cast holds because every row is built as a RacesFlownRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As RacesFlownRow
            Get
                Return CType(Me.Rows(index), RacesFlownRow)
            End Get
        End Property

        ''' <summary>
        ''' The typed events are raised from the On... overrides at the end of the class, each one
        ''' after the matching base event.
        ''' </summary>
        Public Event RacesFlownRowChanging As RacesFlownRowChangeEventHandler

        Public Event RacesFlownRowChanged As RacesFlownRowChangeEventHandler

        Public Event RacesFlownRowDeleting As RacesFlownRowChangeEventHandler

        Public Event RacesFlownRowDeleted As RacesFlownRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddRacesFlownRow(ByVal row As RacesFlownRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds, fills and adds a row in one call. BandNo is not a parameter: it is taken from
        ''' the given parent row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddRacesFlownRow(ByVal parentBirdsRowByFK_Birds_RacesFlown As BirdsRow, ByVal RingNo As String, ByVal RingLetters As String, ByVal RingYear As String, ByVal BirdColour As String, ByVal Sex As String, ByVal RaceName As String, ByVal RaceDate As Date, ByVal Distance As Decimal, ByVal Velocity As Decimal, ByVal Weather As String, ByVal Temperature As Short, ByVal LoftPos As Short, ByVal ClubPos As Short, ByVal FedPos As Short, ByVal UnionPos As Short, ByVal Nom As Boolean, ByVal Pool1 As Boolean, ByVal Pool2 As Boolean, ByVal Pool3 As Boolean, ByVal Pool4 As Boolean, ByVal Pool5 As Boolean, ByVal Pool6 As Boolean, ByVal Special As String, ByVal Team As String, ByVal PrizeMoney As Decimal, ByVal LoftPoints As Decimal, ByVal BirdsCompeting As Integer) As RacesFlownRow
            Dim rowRacesFlownRow As RacesFlownRow = CType(Me.NewRow, RacesFlownRow)
            ' Array positions follow the column order in InitClass: slot 0 is BandNo and slot 27
            ' is BirdsCompeting, 28 values in all. Reordering the columns in either place would
            ' put values into the wrong fields.
            Dim columnValuesArray() As Object = New Object() {Nothing, RingNo, RingLetters, RingYear, BirdColour, Sex, RaceName, RaceDate, Distance, Velocity, Weather, Temperature, LoftPos, ClubPos, FedPos, UnionPos, Nom, Pool1, Pool2, Pool3, Pool4, Pool5, Pool6, Special, Team, PrizeMoney, LoftPoints, BirdsCompeting}
            If (Not (parentBirdsRowByFK_Birds_RacesFlown) Is Nothing) Then
                ' Slot 0 receives the value at column position 23 of the parent row. If the parent
                ' is Nothing, slot 0 stays Nothing and BandNo gets no value from this call.
                columnValuesArray(0) = parentBirdsRowByFK_Birds_RacesFlown(23)
            End If
            ' Assigning ItemArray converts each value to its column's type and enforces MaxLength.
            ' For example, a RingYear of four characters is rejected, because that column allows
            ' 3.
            rowRacesFlownRow.ItemArray = columnValuesArray
            ' Adding the row checks the primary key and AllowDBNull, so a duplicate BandNo and
            ' RaceDate pair fails here and the row is not added.
            Me.Rows.Add(rowRacesFlownRow)
            Return rowRacesFlownRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByBandNoRaceDate(ByVal BandNo As String, ByVal RaceDate As Date) As RacesFlownRow
            ' Rows.Find searches the primary key set by Constraint1, so the values must be given
            ' in key order, BandNo then RaceDate. RaceDate must equal the stored value exactly,
            ' including its time part. The result is Nothing when no row matches.
            Return CType(Me.Rows.Find(New Object() {BandNo, RaceDate}), RacesFlownRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone builds the copy through CreateInstance and copies the schema.
            ' InitVars then rebinds the copy's column fields by name, so its Column properties
            ' point at the copy's own columns.
            Dim cln As RacesFlownDataTable = CType(MyBase.Clone, RacesFlownDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Returning the typed class makes Clone and Copy produce a RacesFlownDataTable rather
            ' than a plain DataTable.
            Return New RacesFlownDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            ' Looks up every column by name, leaving a field as Nothing when no column has that
            ' name. This must run whenever the columns were not created by InitClass on this
            ' instance.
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
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            ' Columns are added in the order that AddRacesFlownRow's value array and column
            ' positions rely on. Each column maps to an XML element.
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
            ' The last argument, True, makes this unique constraint the table's primary key. That
            ' key is what Rows.Find uses in FindByBandNoRaceDate, and it rejects a second row with
            ' the same BandNo and RaceDate.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnBandNo, Me.columnRaceDate}, True))
            ' Both key columns disallow DBNull, so a row without a band number or race date cannot
            ' be added.
            Me.columnBandNo.AllowDBNull = False
            ' Setting a text value longer than its MaxLength raises an error. For example, Sex
            ' accepts at most 2 characters and BandNo at most 30.
            Me.columnBandNo.MaxLength = 30
            Me.columnRingNo.MaxLength = 10
            Me.columnRingLetters.MaxLength = 15
            Me.columnRingYear.MaxLength = 3
            ' Defaults fill new rows from NewRow: text fields start as an empty string, numbers as
            ' 0 and flags as False. Columns with no default, such as RingNo, Sex and RaceName,
            ' start as DBNull.
            Me.columnBirdColour.DefaultValue = CType("", Object)
            Me.columnBirdColour.MaxLength = 5
            Me.columnSex.MaxLength = 2
            Me.columnRaceName.MaxLength = 30
            Me.columnRaceDate.AllowDBNull = False
            Me.columnDistance.DefaultValue = CType(0D, Decimal)
            Me.columnVelocity.DefaultValue = CType(0D, Decimal)
            Me.columnWeather.DefaultValue = CType("", Object)
            Me.columnWeather.MaxLength = 50
            Me.columnTemperature.DefaultValue = CType(0S, Short)
            Me.columnLoftPos.DefaultValue = CType(0S, Short)
            Me.columnClubPos.DefaultValue = CType(0S, Short)
            Me.columnFedPos.DefaultValue = CType(0S, Short)
            Me.columnUnionPos.DefaultValue = CType(0S, Short)
            Me.columnNom.DefaultValue = CType(False, Boolean)
            Me.columnPool1.DefaultValue = CType(False, Boolean)
            Me.columnPool2.DefaultValue = CType(False, Boolean)
            Me.columnPool3.DefaultValue = CType(False, Boolean)
            Me.columnPool4.DefaultValue = CType(False, Boolean)
            Me.columnPool5.DefaultValue = CType(False, Boolean)
            Me.columnPool6.DefaultValue = CType(False, Boolean)
            Me.columnSpecial.DefaultValue = CType("", Object)
            Me.columnSpecial.MaxLength = 30
            Me.columnTeam.DefaultValue = CType("", Object)
            Me.columnTeam.MaxLength = 30
            Me.columnPrizeMoney.DefaultValue = CType(0D, Decimal)
            Me.columnLoftPoints.DefaultValue = CType(0D, Decimal)
            Me.columnBirdsCompeting.DefaultValue = CType(0, Integer)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewRacesFlownRow() As RacesFlownRow
            Return CType(Me.NewRow, RacesFlownRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RacesFlownRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RacesFlownRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call runs first, so untyped RowChanged handlers run before handlers on the
            ' typed event.
            MyBase.OnRowChanged(e)
            RaiseEvent RacesFlownRowChanged(Me, New RacesFlownRowChangeEvent(CType(e.Row, RacesFlownRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' An exception thrown by a RowChanging handler of either event stops the pending
            ' change.
            MyBase.OnRowChanging(e)
            RaiseEvent RacesFlownRowChanging(Me, New RacesFlownRowChangeEvent(CType(e.Row, RacesFlownRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised after the row is marked deleted, when its current values can no longer be
            ' read normally.
            MyBase.OnRowDeleted(e)
            RaiseEvent RacesFlownRowDeleted(Me, New RacesFlownRowChangeEvent(CType(e.Row, RacesFlownRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised while the row's values are still readable, before the deletion takes effect.
            MyBase.OnRowDeleting(e)
            RaiseEvent RacesFlownRowDeleting(Me, New RacesFlownRowChangeEvent(CType(e.Row, RacesFlownRow), e.Action))
        End Sub

    End Class

End Class

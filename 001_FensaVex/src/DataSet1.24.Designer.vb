Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DSSDataTable
        Inherits Global.System.Data.TypedTableBase(Of DSSRow)
        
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
        Public Function NewDSSRow() As DSSRow
            Return CType(Me.NewRow,DSSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DSSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DSSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DSSRowChanged(Me, New DSSRowChangeEvent(CType(e.Row,DSSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DSSRowChanging(Me, New DSSRowChangeEvent(CType(e.Row,DSSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DSSRowDeleted(Me, New DSSRowChangeEvent(CType(e.Row,DSSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DSSRowDeleting(Me, New DSSRowChangeEvent(CType(e.Row,DSSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDSSRow(ByVal row As DSSRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            attribute2.FixedValue = "DSSDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DSDDataTable
        Inherits Global.System.Data.TypedTableBase(Of DSDRow)
        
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
            Me.TableName = "DSD"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DSDRow
            Get
                Return CType(Me.Rows(index),DSDRow)
            End Get
        End Property
        
        Public Event DSDRowChanging As DSDRowChangeEventHandler
        
        Public Event DSDRowChanged As DSDRowChangeEventHandler
        
        Public Event DSDRowDeleting As DSDRowChangeEventHandler
        
        Public Event DSDRowDeleted As DSDRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDSDRow(ByVal row As DSDRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDSDRow(ByVal RingNo As String, ByVal RingLetters As String, ByVal RingYear As String, ByVal RingNoVal As Integer, ByVal LettersAbrev As String, ByVal BirdColour As String, ByVal EyeColour As String, ByVal Sex As String, ByVal BirdName As String, ByVal Strain As String, ByVal HatchDate As Date, ByVal StockBird As Boolean, ByVal RaceBird As Boolean, ByVal NotInLoft As Boolean, ByVal NotInLoftReason As String, ByVal PedNotes As String, ByVal GenNotes As String, ByVal SpecialNote As String, ByVal Team As String, ByVal FotoBird() As Byte, ByVal FotoEye() As Byte, ByVal FancierStockRating As Integer, ByVal FancierRaceRating As Integer, ByVal BandNo As String, ByVal Sire As String, ByVal Dam As String) As DSDRow
            Dim rowDSDRow As DSDRow = CType(Me.NewRow,DSDRow)
            Dim columnValuesArray() As Object = New Object() {RingNo, RingLetters, RingYear, RingNoVal, LettersAbrev, BirdColour, EyeColour, Sex, BirdName, Strain, HatchDate, StockBird, RaceBird, NotInLoft, NotInLoftReason, PedNotes, GenNotes, SpecialNote, Team, FotoBird, FotoEye, FancierStockRating, FancierRaceRating, BandNo, Sire, Dam}
            rowDSDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDSDRow)
            Return rowDSDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByRingLettersRingYearRingNoVal(ByVal RingLetters As String, ByVal RingYear As String, ByVal RingNoVal As Integer) As DSDRow
            Return CType(Me.Rows.Find(New Object() {RingLetters, RingYear, RingNoVal}),DSDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DSDDataTable = CType(MyBase.Clone,DSDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DSDDataTable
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

Option Strict Off
Option Explicit On

Partial Public Class dsAPFull
    Inherits Global.System.Data.DataSet
    
    Partial Public Class APLinesDataTable
        Inherits Global.System.Data.TypedTableBase(Of APLinesRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AAMeasureHeaderIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAAMeasureHeaderID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property APLineModifiedDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPLineModifiedDateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property APLineModifiedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPLineModifiedBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As APLinesRow
            Get
                Return CType(Me.Rows(index),APLinesRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event APLinesRowChanging As APLinesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event APLinesRowChanged As APLinesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event APLinesRowDeleting As APLinesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event APLinesRowDeleted As APLinesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddAPLinesRow(ByVal row As APLinesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddAPLinesRow( _
                    ByVal parentAnswerMeasuresRowByrelMeasureAPLines As AnswerMeasuresRow,  _
                    ByVal APLineID As Integer,  _
                    ByVal APLineImplementation As String,  _
                    ByVal APLineIsImplemented As Boolean,  _
                    ByVal APLineInterestedParts As String,  _
                    ByVal APLineProjectStartDate As Date,  _
                    ByVal APLineProjectEndDate As String,  _
                    ByVal APLineResponsibility As String,  _
                    ByVal APLineApprovedBy As String,  _
                    ByVal APLineApprovedDate As Date,  _
                    ByVal APImplementedDescription As String,  _
                    ByVal APLineFollowUp As String,  _
                    ByVal APLineUseInAct As Boolean,  _
                    ByVal APLineCost As Integer,  _
                    ByVal APLineActualCost As Integer,  _
                    ByVal APLineCostComment As String,  _
                    ByVal APLineCostArea As String,  _
                    ByVal APLineMeasureValue As Integer,  _
                    ByVal AAMeasureDescription As String,  _
                    ByVal InspectionPointName As String,  _
                    ByVal AnalysisAnswerDeficiency As String,  _
                    ByVal AnalysisAnswerDeficiencyIndex As Integer,  _
                    ByVal AnalysisAnswerDeficiencyComment As String,  _
                    ByVal AAMeasureValue As Integer,  _
                    ByVal AnalysisAnswerID As Integer,  _
                    ByVal AAMeasureHeaderID As Integer,  _
                    ByVal APLineModifiedDateTime As Date,  _
                    ByVal APLineModifiedBy As String) As APLinesRow
            Dim rowAPLinesRow As APLinesRow = CType(Me.NewRow,APLinesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, APLineID, APLineImplementation, APLineIsImplemented, APLineInterestedParts, APLineProjectStartDate, APLineProjectEndDate, APLineResponsibility, APLineApprovedBy, APLineApprovedDate, APImplementedDescription, APLineFollowUp, APLineUseInAct, APLineCost, APLineActualCost, APLineCostComment, APLineCostArea, APLineMeasureValue, AAMeasureDescription, InspectionPointName, AnalysisAnswerDeficiency, AnalysisAnswerDeficiencyIndex, AnalysisAnswerDeficiencyComment, AAMeasureValue, AnalysisAnswerID, AAMeasureHeaderID, APLineModifiedDateTime, APLineModifiedBy}
            If (Not (parentAnswerMeasuresRowByrelMeasureAPLines) Is Nothing) Then
                columnValuesArray(0) = parentAnswerMeasuresRowByrelMeasureAPLines(0)
            End If
            rowAPLinesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAPLinesRow)
            Return rowAPLinesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByAPLineID(ByVal APLineID As Integer) As APLinesRow
            Return CType(Me.Rows.Find(New Object() {APLineID}),APLinesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As APLinesDataTable = CType(MyBase.Clone,APLinesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New APLinesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAAMeasureID = MyBase.Columns("AAMeasureID")
            Me.columnAPLineID = MyBase.Columns("APLineID")
            Me.columnAPLineImplementation = MyBase.Columns("APLineImplementation")
            Me.columnAPLineIsImplemented = MyBase.Columns("APLineIsImplemented")
            Me.columnAPLineInterestedParts = MyBase.Columns("APLineInterestedParts")
            Me.columnAPLineProjectStartDate = MyBase.Columns("APLineProjectStartDate")
            Me.columnAPLineProjectEndDate = MyBase.Columns("APLineProjectEndDate")
            Me.columnAPLineResponsibility = MyBase.Columns("APLineResponsibility")
            Me.columnAPLineApprovedBy = MyBase.Columns("APLineApprovedBy")
            Me.columnAPLineApprovedDate = MyBase.Columns("APLineApprovedDate")
            Me.columnAPImplementedDescription = MyBase.Columns("APImplementedDescription")
            Me.columnAPLineFollowUp = MyBase.Columns("APLineFollowUp")
            Me.columnAPLineUseInAct = MyBase.Columns("APLineUseInAct")
            Me.columnAPLineCost = MyBase.Columns("APLineCost")
            Me.columnAPLineActualCost = MyBase.Columns("APLineActualCost")
            Me.columnAPLineCostComment = MyBase.Columns("APLineCostComment")
            Me.columnAPLineCostArea = MyBase.Columns("APLineCostArea")
            Me.columnAPLineMeasureValue = MyBase.Columns("APLineMeasureValue")
            Me.columnAAMeasureDescription = MyBase.Columns("AAMeasureDescription")
            Me.columnInspectionPointName = MyBase.Columns("InspectionPointName")
            Me.columnAnalysisAnswerDeficiency = MyBase.Columns("AnalysisAnswerDeficiency")
            Me.columnAnalysisAnswerDeficiencyIndex = MyBase.Columns("AnalysisAnswerDeficiencyIndex")
            Me.columnAnalysisAnswerDeficiencyComment = MyBase.Columns("AnalysisAnswerDeficiencyComment")
            Me.columnAAMeasureValue = MyBase.Columns("AAMeasureValue")
            Me.columnAnalysisAnswerID = MyBase.Columns("AnalysisAnswerID")
            Me.columnAAMeasureHeaderID = MyBase.Columns("AAMeasureHeaderID")
            Me.columnAPLineModifiedDateTime = MyBase.Columns("APLineModifiedDateTime")
            Me.columnAPLineModifiedBy = MyBase.Columns("APLineModifiedBy")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAAMeasureID = New Global.System.Data.DataColumn("AAMeasureID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAAMeasureID)
            Me.columnAPLineID = New Global.System.Data.DataColumn("APLineID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPLineID)
            Me.columnAPLineImplementation = New Global.System.Data.DataColumn("APLineImplementation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPLineImplementation)
            Me.columnAPLineIsImplemented = New Global.System.Data.DataColumn("APLineIsImplemented", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPLineIsImplemented)
            Me.columnAPLineInterestedParts = New Global.System.Data.DataColumn("APLineInterestedParts", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPLineInterestedParts)
            Me.columnAPLineProjectStartDate = New Global.System.Data.DataColumn("APLineProjectStartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPLineProjectStartDate)
            Me.columnAPLineProjectEndDate = New Global.System.Data.DataColumn("APLineProjectEndDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPLineProjectEndDate)
            Me.columnAPLineResponsibility = New Global.System.Data.DataColumn("APLineResponsibility", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPLineResponsibility)
            Me.columnAPLineApprovedBy = New Global.System.Data.DataColumn("APLineApprovedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPLineApprovedBy)
            Me.columnAPLineApprovedDate = New Global.System.Data.DataColumn("APLineApprovedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPLineApprovedDate)
            Me.columnAPImplementedDescription = New Global.System.Data.DataColumn("APImplementedDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPImplementedDescription)
            Me.columnAPLineFollowUp = New Global.System.Data.DataColumn("APLineFollowUp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPLineFollowUp)
            Me.columnAPLineUseInAct = New Global.System.Data.DataColumn("APLineUseInAct", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPLineUseInAct)
            Me.columnAPLineCost = New Global.System.Data.DataColumn("APLineCost", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPLineCost)
            Me.columnAPLineActualCost = New Global.System.Data.DataColumn("APLineActualCost", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPLineActualCost)
            Me.columnAPLineCostComment = New Global.System.Data.DataColumn("APLineCostComment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPLineCostComment)
            Me.columnAPLineCostArea = New Global.System.Data.DataColumn("APLineCostArea", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPLineCostArea)
            Me.columnAPLineMeasureValue = New Global.System.Data.DataColumn("APLineMeasureValue", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPLineMeasureValue)
            Me.columnAAMeasureDescription = New Global.System.Data.DataColumn("AAMeasureDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAAMeasureDescription)
            Me.columnInspectionPointName = New Global.System.Data.DataColumn("InspectionPointName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInspectionPointName)
            Me.columnAnalysisAnswerDeficiency = New Global.System.Data.DataColumn("AnalysisAnswerDeficiency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnalysisAnswerDeficiency)
            Me.columnAnalysisAnswerDeficiencyIndex = New Global.System.Data.DataColumn("AnalysisAnswerDeficiencyIndex", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnalysisAnswerDeficiencyIndex)
            Me.columnAnalysisAnswerDeficiencyComment = New Global.System.Data.DataColumn("AnalysisAnswerDeficiencyComment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnalysisAnswerDeficiencyComment)
            Me.columnAAMeasureValue = New Global.System.Data.DataColumn("AAMeasureValue", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAAMeasureValue)
            Me.columnAnalysisAnswerID = New Global.System.Data.DataColumn("AnalysisAnswerID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnalysisAnswerID)
            Me.columnAAMeasureHeaderID = New Global.System.Data.DataColumn("AAMeasureHeaderID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAAMeasureHeaderID)
            Me.columnAPLineModifiedDateTime = New Global.System.Data.DataColumn("APLineModifiedDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPLineModifiedDateTime)
            Me.columnAPLineModifiedBy = New Global.System.Data.DataColumn("APLineModifiedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPLineModifiedBy)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAPLineID}, true))
            Me.columnAAMeasureID.AllowDBNull = false
            Me.columnAPLineID.AllowDBNull = false
            Me.columnAPLineID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewAPLinesRow() As APLinesRow
            Return CType(Me.NewRow,APLinesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New APLinesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(APLinesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.APLinesRowChangedEvent) Is Nothing) Then
                RaiseEvent APLinesRowChanged(Me, New APLinesRowChangeEvent(CType(e.Row,APLinesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.APLinesRowChangingEvent) Is Nothing) Then
                RaiseEvent APLinesRowChanging(Me, New APLinesRowChangeEvent(CType(e.Row,APLinesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.APLinesRowDeletedEvent) Is Nothing) Then
                RaiseEvent APLinesRowDeleted(Me, New APLinesRowChangeEvent(CType(e.Row,APLinesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.APLinesRowDeletingEvent) Is Nothing) Then
                RaiseEvent APLinesRowDeleting(Me, New APLinesRowChangeEvent(CType(e.Row,APLinesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveAPLinesRow(ByVal row As APLinesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsAPFull = New dsAPFull()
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
            attribute2.FixedValue = "APLinesDataTable"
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DeficiencyValueListDataTable
        Inherits Global.System.Data.TypedTableBase(Of DeficiencyValueListRow)
        
        Private columnDeficiencyIndex As Global.System.Data.DataColumn
        
        Private columnDeficiencyText As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DeficiencyValueList"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DeficiencyIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeficiencyIndex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DeficiencyTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeficiencyText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DeficiencyValueListRow
            Get
                Return CType(Me.Rows(index),DeficiencyValueListRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DeficiencyValueListRowChanging As DeficiencyValueListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DeficiencyValueListRowChanged As DeficiencyValueListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DeficiencyValueListRowDeleting As DeficiencyValueListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DeficiencyValueListRowDeleted As DeficiencyValueListRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDeficiencyValueListRow(ByVal row As DeficiencyValueListRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class

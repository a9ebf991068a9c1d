Option Strict Off
Option Explicit On

Partial Public Class dsAnalysisAnswers
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AnalysisAnswersDataTable
        Inherits Global.System.Data.TypedTableBase(Of AnalysisAnswersRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnalysisAnswerModifiedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnalysisAnswerModifiedBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InspectionPointIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInspectionPointID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnalysisIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnalysisID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AnalysisAnswersRow
            Get
                Return CType(Me.Rows(index),AnalysisAnswersRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddAnalysisAnswersRow(ByVal row As AnalysisAnswersRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddAnalysisAnswersRow(ByVal AnalysisAnswerID As String, ByVal AnalysisAnswerReply As String, ByVal AnalysisAnswerReplyIndex As String, ByVal AnalysisAnswerReplyComment As String, ByVal AnalysisAnswerDeficiency As String, ByVal AnalysisAnswerDeficiencyComment As String, ByVal AnalysisAnswerDeficiencyIndex As String, ByVal AnalysisAnswerModifiedDateTime As String, ByVal AnalysisAnswerModifiedBy As String, ByVal parentInspectionPointsRowByInspectionPoints_AnalysisAnswers As InspectionPointsRow, ByVal AnalysisID As String) As AnalysisAnswersRow
            Dim rowAnalysisAnswersRow As AnalysisAnswersRow = CType(Me.NewRow,AnalysisAnswersRow)
            Dim columnValuesArray() As Object = New Object() {AnalysisAnswerID, AnalysisAnswerReply, AnalysisAnswerReplyIndex, AnalysisAnswerReplyComment, AnalysisAnswerDeficiency, AnalysisAnswerDeficiencyComment, AnalysisAnswerDeficiencyIndex, AnalysisAnswerModifiedDateTime, AnalysisAnswerModifiedBy, Nothing, AnalysisID}
            If (Not (parentInspectionPointsRowByInspectionPoints_AnalysisAnswers) Is Nothing) Then
                columnValuesArray(9) = parentInspectionPointsRowByInspectionPoints_AnalysisAnswers(0)
            End If
            rowAnalysisAnswersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAnalysisAnswersRow)
            Return rowAnalysisAnswersRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByAnalysisAnswerID(ByVal AnalysisAnswerID As String) As AnalysisAnswersRow
            Return CType(Me.Rows.Find(New Object() {AnalysisAnswerID}),AnalysisAnswersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AnalysisAnswersDataTable = CType(MyBase.Clone,AnalysisAnswersDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AnalysisAnswersDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAnalysisAnswerID = MyBase.Columns("AnalysisAnswerID")
            Me.columnAnalysisAnswerReply = MyBase.Columns("AnalysisAnswerReply")
            Me.columnAnalysisAnswerReplyIndex = MyBase.Columns("AnalysisAnswerReplyIndex")
            Me.columnAnalysisAnswerReplyComment = MyBase.Columns("AnalysisAnswerReplyComment")
            Me.columnAnalysisAnswerDeficiency = MyBase.Columns("AnalysisAnswerDeficiency")
            Me.columnAnalysisAnswerDeficiencyComment = MyBase.Columns("AnalysisAnswerDeficiencyComment")
            Me.columnAnalysisAnswerDeficiencyIndex = MyBase.Columns("AnalysisAnswerDeficiencyIndex")
            Me.columnAnalysisAnswerModifiedDateTime = MyBase.Columns("AnalysisAnswerModifiedDateTime")
            Me.columnAnalysisAnswerModifiedBy = MyBase.Columns("AnalysisAnswerModifiedBy")
            Me.columnInspectionPointID = MyBase.Columns("InspectionPointID")
            Me.columnAnalysisID = MyBase.Columns("AnalysisID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAnalysisAnswerID = New Global.System.Data.DataColumn("AnalysisAnswerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnalysisAnswerID)
            Me.columnAnalysisAnswerReply = New Global.System.Data.DataColumn("AnalysisAnswerReply", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnalysisAnswerReply)
            Me.columnAnalysisAnswerReplyIndex = New Global.System.Data.DataColumn("AnalysisAnswerReplyIndex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnalysisAnswerReplyIndex)
            Me.columnAnalysisAnswerReplyComment = New Global.System.Data.DataColumn("AnalysisAnswerReplyComment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnalysisAnswerReplyComment)
            Me.columnAnalysisAnswerDeficiency = New Global.System.Data.DataColumn("AnalysisAnswerDeficiency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnalysisAnswerDeficiency)
            Me.columnAnalysisAnswerDeficiencyComment = New Global.System.Data.DataColumn("AnalysisAnswerDeficiencyComment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnalysisAnswerDeficiencyComment)
            Me.columnAnalysisAnswerDeficiencyIndex = New Global.System.Data.DataColumn("AnalysisAnswerDeficiencyIndex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnalysisAnswerDeficiencyIndex)
            Me.columnAnalysisAnswerModifiedDateTime = New Global.System.Data.DataColumn("AnalysisAnswerModifiedDateTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnalysisAnswerModifiedDateTime)
            Me.columnAnalysisAnswerModifiedBy = New Global.System.Data.DataColumn("AnalysisAnswerModifiedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnalysisAnswerModifiedBy)
            Me.columnInspectionPointID = New Global.System.Data.DataColumn("InspectionPointID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInspectionPointID)
            Me.columnAnalysisID = New Global.System.Data.DataColumn("AnalysisID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnalysisID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("AnalysisAnswersKey1", New Global.System.Data.DataColumn() {Me.columnAnalysisAnswerID}, true))
            Me.columnAnalysisAnswerID.AllowDBNull = false
            Me.columnAnalysisAnswerID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewAnalysisAnswersRow() As AnalysisAnswersRow
            Return CType(Me.NewRow,AnalysisAnswersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AnalysisAnswersRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AnalysisAnswersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AnalysisAnswersRowChangedEvent) Is Nothing) Then
                RaiseEvent AnalysisAnswersRowChanged(Me, New AnalysisAnswersRowChangeEvent(CType(e.Row,AnalysisAnswersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AnalysisAnswersRowChangingEvent) Is Nothing) Then
                RaiseEvent AnalysisAnswersRowChanging(Me, New AnalysisAnswersRowChangeEvent(CType(e.Row,AnalysisAnswersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AnalysisAnswersRowDeletedEvent) Is Nothing) Then
                RaiseEvent AnalysisAnswersRowDeleted(Me, New AnalysisAnswersRowChangeEvent(CType(e.Row,AnalysisAnswersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AnalysisAnswersRowDeletingEvent) Is Nothing) Then
                RaiseEvent AnalysisAnswersRowDeleting(Me, New AnalysisAnswersRowChangeEvent(CType(e.Row,AnalysisAnswersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveAnalysisAnswersRow(ByVal row As AnalysisAnswersRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsAnalysisAnswers = New dsAnalysisAnswers()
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
            attribute2.FixedValue = "AnalysisAnswersDataTable"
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
    Partial Public Class InspectionPointsDataTable
        Inherits Global.System.Data.TypedTableBase(Of InspectionPointsRow)
        
        Private columnInspectionPointID As Global.System.Data.DataColumn
        
        Private columnInspectionPointName As Global.System.Data.DataColumn
        
        Private columnInspectionPointSectionID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "InspectionPoints"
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
        Public ReadOnly Property InspectionPointIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInspectionPointID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InspectionPointNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInspectionPointName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InspectionPointSectionIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInspectionPointSectionID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As InspectionPointsRow
            Get
                Return CType(Me.Rows(index),InspectionPointsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event InspectionPointsRowChanging As InspectionPointsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event InspectionPointsRowChanged As InspectionPointsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event InspectionPointsRowDeleting As InspectionPointsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event InspectionPointsRowDeleted As InspectionPointsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddInspectionPointsRow(ByVal row As InspectionPointsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddInspectionPointsRow(ByVal InspectionPointID As String, ByVal InspectionPointName As String, ByVal parentSectionsRowBySections_InspectionPoints As SectionsRow) As InspectionPointsRow
            Dim rowInspectionPointsRow As InspectionPointsRow = CType(Me.NewRow,InspectionPointsRow)
            Dim columnValuesArray() As Object = New Object() {InspectionPointID, InspectionPointName, Nothing}
            If (Not (parentSectionsRowBySections_InspectionPoints) Is Nothing) Then
                columnValuesArray(2) = parentSectionsRowBySections_InspectionPoints(0)
            End If
            rowInspectionPointsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowInspectionPointsRow)
            Return rowInspectionPointsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByInspectionPointID(ByVal InspectionPointID As String) As InspectionPointsRow
            Return CType(Me.Rows.Find(New Object() {InspectionPointID}),InspectionPointsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As InspectionPointsDataTable = CType(MyBase.Clone,InspectionPointsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New InspectionPointsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnInspectionPointID = MyBase.Columns("InspectionPointID")
            Me.columnInspectionPointName = MyBase.Columns("InspectionPointName")
            Me.columnInspectionPointSectionID = MyBase.Columns("InspectionPointSectionID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnInspectionPointID = New Global.System.Data.DataColumn("InspectionPointID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInspectionPointID)
            Me.columnInspectionPointName = New Global.System.Data.DataColumn("InspectionPointName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInspectionPointName)
            Me.columnInspectionPointSectionID = New Global.System.Data.DataColumn("InspectionPointSectionID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInspectionPointSectionID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("InspectionPointsKey1", New Global.System.Data.DataColumn() {Me.columnInspectionPointID}, true))
            Me.columnInspectionPointID.AllowDBNull = false
            Me.columnInspectionPointID.Unique = true
        End Sub
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsAPFull"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsAPFull
    Inherits Global.System.Data.DataSet
    
    Private tableAnswerDeficiencies As AnswerDeficienciesDataTable
    
    Private tableAPLines As APLinesDataTable
    
    Private tableDeficiencyValueList As DeficiencyValueListDataTable
    
    Private tableAnswerMeasures As AnswerMeasuresDataTable
    
    Private relationrelDeficiencyIndexAnswer As Global.System.Data.DataRelation
    
    Private relationrelDeficiencyMeasure As Global.System.Data.DataRelation
    
    Private relationrelMeasureAPLines As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("AnswerDeficiencies")) Is Nothing) Then
                MyBase.Tables.Add(New AnswerDeficienciesDataTable(ds.Tables("AnswerDeficiencies")))
            End If
            If (Not (ds.Tables("APLines")) Is Nothing) Then
                MyBase.Tables.Add(New APLinesDataTable(ds.Tables("APLines")))
            End If
            If (Not (ds.Tables("DeficiencyValueList")) Is Nothing) Then
                MyBase.Tables.Add(New DeficiencyValueListDataTable(ds.Tables("DeficiencyValueList")))
            End If
            If (Not (ds.Tables("AnswerMeasures")) Is Nothing) Then
                MyBase.Tables.Add(New AnswerMeasuresDataTable(ds.Tables("AnswerMeasures")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AnswerDeficiencies() As AnswerDeficienciesDataTable
        Get
            Return Me.tableAnswerDeficiencies
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property APLines() As APLinesDataTable
        Get
            Return Me.tableAPLines
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DeficiencyValueList() As DeficiencyValueListDataTable
        Get
            Return Me.tableDeficiencyValueList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AnswerMeasures() As AnswerMeasuresDataTable
        Get
            Return Me.tableAnswerMeasures
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsAPFull = CType(MyBase.Clone,dsAPFull)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("AnswerDeficiencies")) Is Nothing) Then
                MyBase.Tables.Add(New AnswerDeficienciesDataTable(ds.Tables("AnswerDeficiencies")))
            End If
            If (Not (ds.Tables("APLines")) Is Nothing) Then
                MyBase.Tables.Add(New APLinesDataTable(ds.Tables("APLines")))
            End If
            If (Not (ds.Tables("DeficiencyValueList")) Is Nothing) Then
                MyBase.Tables.Add(New DeficiencyValueListDataTable(ds.Tables("DeficiencyValueList")))
            End If
            If (Not (ds.Tables("AnswerMeasures")) Is Nothing) Then
                MyBase.Tables.Add(New AnswerMeasuresDataTable(ds.Tables("AnswerMeasures")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAnswerDeficiencies = CType(MyBase.Tables("AnswerDeficiencies"),AnswerDeficienciesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAnswerDeficiencies) Is Nothing) Then
                Me.tableAnswerDeficiencies.InitVars
            End If
        End If
        Me.tableAPLines = CType(MyBase.Tables("APLines"),APLinesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAPLines) Is Nothing) Then
                Me.tableAPLines.InitVars
            End If
        End If
        Me.tableDeficiencyValueList = CType(MyBase.Tables("DeficiencyValueList"),DeficiencyValueListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDeficiencyValueList) Is Nothing) Then
                Me.tableDeficiencyValueList.InitVars
            End If
        End If
        Me.tableAnswerMeasures = CType(MyBase.Tables("AnswerMeasures"),AnswerMeasuresDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAnswerMeasures) Is Nothing) Then
                Me.tableAnswerMeasures.InitVars
            End If
        End If
        Me.relationrelDeficiencyIndexAnswer = Me.Relations("relDeficiencyIndexAnswer")
        Me.relationrelDeficiencyMeasure = Me.Relations("relDeficiencyMeasure")
        Me.relationrelMeasureAPLines = Me.Relations("relMeasureAPLines")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsAPFull"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsAPFull.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAnswerDeficiencies = New AnswerDeficienciesDataTable()
        MyBase.Tables.Add(Me.tableAnswerDeficiencies)
        Me.tableAPLines = New APLinesDataTable()
        MyBase.Tables.Add(Me.tableAPLines)
        Me.tableDeficiencyValueList = New DeficiencyValueListDataTable()
        MyBase.Tables.Add(Me.tableDeficiencyValueList)
        Me.tableAnswerMeasures = New AnswerMeasuresDataTable()
        MyBase.Tables.Add(Me.tableAnswerMeasures)
        Me.relationrelDeficiencyIndexAnswer = New Global.System.Data.DataRelation("relDeficiencyIndexAnswer", New Global.System.Data.DataColumn() {Me.tableDeficiencyValueList.DeficiencyIndexColumn}, New Global.System.Data.DataColumn() {Me.tableAnswerDeficiencies.AnalysisAnswerDeficiencyIndexColumn}, false)
        Me.Relations.Add(Me.relationrelDeficiencyIndexAnswer)
        Me.relationrelDeficiencyMeasure = New Global.System.Data.DataRelation("relDeficiencyMeasure", New Global.System.Data.DataColumn() {Me.tableAnswerDeficiencies.AnalysisAnswerIDColumn}, New Global.System.Data.DataColumn() {Me.tableAnswerMeasures.AAMeasureAnalysisAnswerIDColumn}, false)
        Me.Relations.Add(Me.relationrelDeficiencyMeasure)
        Me.relationrelMeasureAPLines = New Global.System.Data.DataRelation("relMeasureAPLines", New Global.System.Data.DataColumn() {Me.tableAnswerMeasures.AAMeasureIDColumn}, New Global.System.Data.DataColumn() {Me.tableAPLines.AAMeasureIDColumn}, false)
        Me.Relations.Add(Me.relationrelMeasureAPLines)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAnswerDeficiencies() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAPLines() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDeficiencyValueList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAnswerMeasures() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsAPFull = New dsAPFull()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AnswerDeficienciesRowChangeEventHandler(ByVal sender As Object, ByVal e As AnswerDeficienciesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub APLinesRowChangeEventHandler(ByVal sender As Object, ByVal e As APLinesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DeficiencyValueListRowChangeEventHandler(ByVal sender As Object, ByVal e As DeficiencyValueListRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AnswerMeasuresRowChangeEventHandler(ByVal sender As Object, ByVal e As AnswerMeasuresRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AnswerDeficienciesDataTable
        Inherits Global.System.Data.TypedTableBase(Of AnswerDeficienciesRow)
        
        Private columnAnalysisAnswerID As Global.System.Data.DataColumn
        
        Private columnAnalysisAnswerReply As Global.System.Data.DataColumn
        
        Private columnAnalysisAnswerReplyIndex As Global.System.Data.DataColumn
        
        Private columnAnalysisAnswerReplyComment As Global.System.Data.DataColumn
        
        Private columnAnalysisAnswerAnswered As Global.System.Data.DataColumn
        
        Private columnAnalysisAnswerDeficiency As Global.System.Data.DataColumn
        
        Private columnAnalysisAnswerDeficiencyIndex As Global.System.Data.DataColumn
        
        Private columnAnalysisAnswerDeficiencyComment As Global.System.Data.DataColumn
        
        Private columnAnalysisAnswerWeighting As Global.System.Data.DataColumn
        
        Private columnAnalysisAnswerWeightingComment As Global.System.Data.DataColumn
        
        Private columnAnalysisAnswerUseInAct As Global.System.Data.DataColumn
        
        Private columnAnalysisAnswerAddedDateTime As Global.System.Data.DataColumn
        
        Private columnAnalysisAnswerAddedBy As Global.System.Data.DataColumn
        
        Private columnAnalysisAnswerModifiedDateTime As Global.System.Data.DataColumn
        
        Private columnAnalysisAnswerModifiedBy As Global.System.Data.DataColumn
        
        Private columnAnalysisID As Global.System.Data.DataColumn
        
        Private columnInspectionPointID As Global.System.Data.DataColumn
        
        Private columnInspectionPointName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AnswerDeficiencies"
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
        Public ReadOnly Property AnalysisAnswerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnalysisAnswerID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnalysisAnswerReplyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnalysisAnswerReply
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnalysisAnswerReplyIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnalysisAnswerReplyIndex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnalysisAnswerReplyCommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnalysisAnswerReplyComment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnalysisAnswerAnsweredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnalysisAnswerAnswered
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnalysisAnswerDeficiencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnalysisAnswerDeficiency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnalysisAnswerDeficiencyIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnalysisAnswerDeficiencyIndex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnalysisAnswerDeficiencyCommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnalysisAnswerDeficiencyComment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnalysisAnswerWeightingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnalysisAnswerWeighting
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnalysisAnswerWeightingCommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnalysisAnswerWeightingComment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnalysisAnswerUseInActColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnalysisAnswerUseInAct
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnalysisAnswerAddedDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnalysisAnswerAddedDateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnalysisAnswerAddedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnalysisAnswerAddedBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnalysisAnswerModifiedDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnalysisAnswerModifiedDateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnalysisAnswerModifiedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnalysisAnswerModifiedBy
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AnswerDeficienciesRow
            Get
                Return CType(Me.Rows(index),AnswerDeficienciesRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AnswerDeficienciesRowChanging As AnswerDeficienciesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AnswerDeficienciesRowChanged As AnswerDeficienciesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AnswerDeficienciesRowDeleting As AnswerDeficienciesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AnswerDeficienciesRowDeleted As AnswerDeficienciesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddAnswerDeficienciesRow(ByVal row As AnswerDeficienciesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddAnswerDeficienciesRow(ByVal AnalysisAnswerID As Integer, ByVal AnalysisAnswerReply As String, ByVal AnalysisAnswerReplyIndex As Integer, ByVal AnalysisAnswerReplyComment As String, ByVal AnalysisAnswerAnswered As Boolean, ByVal AnalysisAnswerDeficiency As String, ByVal parentDeficiencyValueListRowByrelDeficiencyIndexAnswer As DeficiencyValueListRow, ByVal AnalysisAnswerDeficiencyComment As String, ByVal AnalysisAnswerWeighting As Integer, ByVal AnalysisAnswerWeightingComment As String, ByVal AnalysisAnswerUseInAct As Boolean, ByVal AnalysisAnswerAddedDateTime As Date, ByVal AnalysisAnswerAddedBy As String, ByVal AnalysisAnswerModifiedDateTime As Date, ByVal AnalysisAnswerModifiedBy As String, ByVal AnalysisID As Integer, ByVal InspectionPointID As Integer, ByVal InspectionPointName As String) As AnswerDeficienciesRow
            Dim rowAnswerDeficienciesRow As AnswerDeficienciesRow = CType(Me.NewRow,AnswerDeficienciesRow)
            Dim columnValuesArray() As Object = New Object() {AnalysisAnswerID, AnalysisAnswerReply, AnalysisAnswerReplyIndex, AnalysisAnswerReplyComment, AnalysisAnswerAnswered, AnalysisAnswerDeficiency, Nothing, AnalysisAnswerDeficiencyComment, AnalysisAnswerWeighting, AnalysisAnswerWeightingComment, AnalysisAnswerUseInAct, AnalysisAnswerAddedDateTime, AnalysisAnswerAddedBy, AnalysisAnswerModifiedDateTime, AnalysisAnswerModifiedBy, AnalysisID, InspectionPointID, InspectionPointName}
            If (Not (parentDeficiencyValueListRowByrelDeficiencyIndexAnswer) Is Nothing) Then
                columnValuesArray(6) = parentDeficiencyValueListRowByrelDeficiencyIndexAnswer(0)
            End If
            rowAnswerDeficienciesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAnswerDeficienciesRow)
            Return rowAnswerDeficienciesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByAnalysisAnswerID(ByVal AnalysisAnswerID As Integer) As AnswerDeficienciesRow
            Return CType(Me.Rows.Find(New Object() {AnalysisAnswerID}),AnswerDeficienciesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AnswerDeficienciesDataTable = CType(MyBase.Clone,AnswerDeficienciesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AnswerDeficienciesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAnalysisAnswerID = MyBase.Columns("AnalysisAnswerID")
            Me.columnAnalysisAnswerReply = MyBase.Columns("AnalysisAnswerReply")
            Me.columnAnalysisAnswerReplyIndex = MyBase.Columns("AnalysisAnswerReplyIndex")
            Me.columnAnalysisAnswerReplyComment = MyBase.Columns("AnalysisAnswerReplyComment")
            Me.columnAnalysisAnswerAnswered = MyBase.Columns("AnalysisAnswerAnswered")
            Me.columnAnalysisAnswerDeficiency = MyBase.Columns("AnalysisAnswerDeficiency")
            Me.columnAnalysisAnswerDeficiencyIndex = MyBase.Columns("AnalysisAnswerDeficiencyIndex")
            Me.columnAnalysisAnswerDeficiencyComment = MyBase.Columns("AnalysisAnswerDeficiencyComment")
            Me.columnAnalysisAnswerWeighting = MyBase.Columns("AnalysisAnswerWeighting")
            Me.columnAnalysisAnswerWeightingComment = MyBase.Columns("AnalysisAnswerWeightingComment")
            Me.columnAnalysisAnswerUseInAct = MyBase.Columns("AnalysisAnswerUseInAct")
            Me.columnAnalysisAnswerAddedDateTime = MyBase.Columns("AnalysisAnswerAddedDateTime")
            Me.columnAnalysisAnswerAddedBy = MyBase.Columns("AnalysisAnswerAddedBy")
            Me.columnAnalysisAnswerModifiedDateTime = MyBase.Columns("AnalysisAnswerModifiedDateTime")
            Me.columnAnalysisAnswerModifiedBy = MyBase.Columns("AnalysisAnswerModifiedBy")
            Me.columnAnalysisID = MyBase.Columns("AnalysisID")
            Me.columnInspectionPointID = MyBase.Columns("InspectionPointID")
            Me.columnInspectionPointName = MyBase.Columns("InspectionPointName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAnalysisAnswerID = New Global.System.Data.DataColumn("AnalysisAnswerID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnalysisAnswerID)
            Me.columnAnalysisAnswerReply = New Global.System.Data.DataColumn("AnalysisAnswerReply", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnalysisAnswerReply)
            Me.columnAnalysisAnswerReplyIndex = New Global.System.Data.DataColumn("AnalysisAnswerReplyIndex", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnalysisAnswerReplyIndex)
            Me.columnAnalysisAnswerReplyComment = New Global.System.Data.DataColumn("AnalysisAnswerReplyComment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnalysisAnswerReplyComment)
            Me.columnAnalysisAnswerAnswered = New Global.System.Data.DataColumn("AnalysisAnswerAnswered", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnalysisAnswerAnswered)
            Me.columnAnalysisAnswerDeficiency = New Global.System.Data.DataColumn("AnalysisAnswerDeficiency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnalysisAnswerDeficiency)
            Me.columnAnalysisAnswerDeficiencyIndex = New Global.System.Data.DataColumn("AnalysisAnswerDeficiencyIndex", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnalysisAnswerDeficiencyIndex)
            Me.columnAnalysisAnswerDeficiencyComment = New Global.System.Data.DataColumn("AnalysisAnswerDeficiencyComment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnalysisAnswerDeficiencyComment)
            Me.columnAnalysisAnswerWeighting = New Global.System.Data.DataColumn("AnalysisAnswerWeighting", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnalysisAnswerWeighting)
            Me.columnAnalysisAnswerWeightingComment = New Global.System.Data.DataColumn("AnalysisAnswerWeightingComment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnalysisAnswerWeightingComment)
            Me.columnAnalysisAnswerUseInAct = New Global.System.Data.DataColumn("AnalysisAnswerUseInAct", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnalysisAnswerUseInAct)
            Me.columnAnalysisAnswerAddedDateTime = New Global.System.Data.DataColumn("AnalysisAnswerAddedDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnalysisAnswerAddedDateTime)
            Me.columnAnalysisAnswerAddedBy = New Global.System.Data.DataColumn("AnalysisAnswerAddedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnalysisAnswerAddedBy)
            Me.columnAnalysisAnswerModifiedDateTime = New Global.System.Data.DataColumn("AnalysisAnswerModifiedDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnalysisAnswerModifiedDateTime)
            Me.columnAnalysisAnswerModifiedBy = New Global.System.Data.DataColumn("AnalysisAnswerModifiedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnalysisAnswerModifiedBy)
            Me.columnAnalysisID = New Global.System.Data.DataColumn("AnalysisID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnalysisID)
            Me.columnInspectionPointID = New Global.System.Data.DataColumn("InspectionPointID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInspectionPointID)
            Me.columnInspectionPointName = New Global.System.Data.DataColumn("InspectionPointName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInspectionPointName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAnalysisAnswerID}, true))
            Me.columnAnalysisAnswerID.AllowDBNull = false
            Me.columnAnalysisAnswerID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewAnswerDeficienciesRow() As AnswerDeficienciesRow
            Return CType(Me.NewRow,AnswerDeficienciesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AnswerDeficienciesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AnswerDeficienciesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AnswerDeficienciesRowChangedEvent) Is Nothing) Then
                RaiseEvent AnswerDeficienciesRowChanged(Me, New AnswerDeficienciesRowChangeEvent(CType(e.Row,AnswerDeficienciesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AnswerDeficienciesRowChangingEvent) Is Nothing) Then
                RaiseEvent AnswerDeficienciesRowChanging(Me, New AnswerDeficienciesRowChangeEvent(CType(e.Row,AnswerDeficienciesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AnswerDeficienciesRowDeletedEvent) Is Nothing) Then
                RaiseEvent AnswerDeficienciesRowDeleted(Me, New AnswerDeficienciesRowChangeEvent(CType(e.Row,AnswerDeficienciesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AnswerDeficienciesRowDeletingEvent) Is Nothing) Then
                RaiseEvent AnswerDeficienciesRowDeleting(Me, New AnswerDeficienciesRowChangeEvent(CType(e.Row,AnswerDeficienciesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveAnswerDeficienciesRow(ByVal row As AnswerDeficienciesRow)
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
            attribute2.FixedValue = "AnswerDeficienciesDataTable"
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
    Partial Public Class APLinesDataTable
        Inherits Global.System.Data.TypedTableBase(Of APLinesRow)
        
        Private columnAAMeasureID As Global.System.Data.DataColumn
        
        Private columnAPLineID As Global.System.Data.DataColumn
        
        Private columnAPLineImplementation As Global.System.Data.DataColumn
        
        Private columnAPLineIsImplemented As Global.System.Data.DataColumn
        
        Private columnAPLineInterestedParts As Global.System.Data.DataColumn
        
        Private columnAPLineProjectStartDate As Global.System.Data.DataColumn
        
        Private columnAPLineProjectEndDate As Global.System.Data.DataColumn
        
        Private columnAPLineResponsibility As Global.System.Data.DataColumn
        
        Private columnAPLineApprovedBy As Global.System.Data.DataColumn
        
        Private columnAPLineApprovedDate As Global.System.Data.DataColumn
        
        Private columnAPImplementedDescription As Global.System.Data.DataColumn
        
        Private columnAPLineFollowUp As Global.System.Data.DataColumn
        
        Private columnAPLineUseInAct As Global.System.Data.DataColumn
        
        Private columnAPLineCost As Global.System.Data.DataColumn
        
        Private columnAPLineActualCost As Global.System.Data.DataColumn
        
        Private columnAPLineCostComment As Global.System.Data.DataColumn
        
        Private columnAPLineCostArea As Global.System.Data.DataColumn
        
        Private columnAPLineMeasureValue As Global.System.Data.DataColumn
        
        Private columnAAMeasureDescription As Global.System.Data.DataColumn
        
        Private columnInspectionPointName As Global.System.Data.DataColumn
        
        Private columnAnalysisAnswerDeficiency As Global.System.Data.DataColumn
        
        Private columnAnalysisAnswerDeficiencyIndex As Global.System.Data.DataColumn
        
        Private columnAnalysisAnswerDeficiencyComment As Global.System.Data.DataColumn
        
        Private columnAAMeasureValue As Global.System.Data.DataColumn
        
        Private columnAnalysisAnswerID As Global.System.Data.DataColumn
        
        Private columnAAMeasureHeaderID As Global.System.Data.DataColumn
        
        Private columnAPLineModifiedDateTime As Global.System.Data.DataColumn
        
        Private columnAPLineModifiedBy As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "APLines"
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
        Public ReadOnly Property AAMeasureIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAAMeasureID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property APLineIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPLineID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property APLineImplementationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPLineImplementation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property APLineIsImplementedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPLineIsImplemented
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property APLineInterestedPartsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPLineInterestedParts
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property APLineProjectStartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPLineProjectStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property APLineProjectEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPLineProjectEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property APLineResponsibilityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPLineResponsibility
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property APLineApprovedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPLineApprovedBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property APLineApprovedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPLineApprovedDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property APImplementedDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPImplementedDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property APLineFollowUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPLineFollowUp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property APLineUseInActColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPLineUseInAct
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property APLineCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPLineCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property APLineActualCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPLineActualCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property APLineCostCommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPLineCostComment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property APLineCostAreaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPLineCostArea
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property APLineMeasureValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPLineMeasureValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AAMeasureDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAAMeasureDescription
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
        Public ReadOnly Property AnalysisAnswerDeficiencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnalysisAnswerDeficiency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnalysisAnswerDeficiencyIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnalysisAnswerDeficiencyIndex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnalysisAnswerDeficiencyCommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnalysisAnswerDeficiencyComment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AAMeasureValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAAMeasureValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnalysisAnswerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnalysisAnswerID
            End Get
        End Property
    End Class
    
End Class

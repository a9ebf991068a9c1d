Option Strict Off
Option Explicit On

Partial Public Class dsAPFull
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AnswerMeasuresDataTable
        Inherits Global.System.Data.TypedTableBase(Of AnswerMeasuresRow)
        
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
            attribute2.FixedValue = "AnswerMeasuresDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AnswerDeficienciesRow
        Inherits Global.System.Data.DataRow
        
        Private tableAnswerDeficiencies As AnswerDeficienciesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAnswerDeficiencies = CType(Me.Table,AnswerDeficienciesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnalysisAnswerID() As Integer
            Get
                Return CType(Me(Me.tableAnswerDeficiencies.AnalysisAnswerIDColumn),Integer)
            End Get
            Set
                Me(Me.tableAnswerDeficiencies.AnalysisAnswerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnalysisAnswerReply() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnswerDeficiencies.AnalysisAnswerReplyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnalysisAnswerReply' in table 'AnswerDeficiencies' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnswerDeficiencies.AnalysisAnswerReplyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnalysisAnswerReplyIndex() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAnswerDeficiencies.AnalysisAnswerReplyIndexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnalysisAnswerReplyIndex' in table 'AnswerDeficiencies' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnswerDeficiencies.AnalysisAnswerReplyIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnalysisAnswerReplyComment() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnswerDeficiencies.AnalysisAnswerReplyCommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnalysisAnswerReplyComment' in table 'AnswerDeficiencies' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnswerDeficiencies.AnalysisAnswerReplyCommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnalysisAnswerAnswered() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAnswerDeficiencies.AnalysisAnswerAnsweredColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnalysisAnswerAnswered' in table 'AnswerDeficiencies' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnswerDeficiencies.AnalysisAnswerAnsweredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnalysisAnswerDeficiency() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnswerDeficiencies.AnalysisAnswerDeficiencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnalysisAnswerDeficiency' in table 'AnswerDeficiencies' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnswerDeficiencies.AnalysisAnswerDeficiencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnalysisAnswerDeficiencyIndex() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAnswerDeficiencies.AnalysisAnswerDeficiencyIndexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnalysisAnswerDeficiencyIndex' in table 'AnswerDeficiencies'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnswerDeficiencies.AnalysisAnswerDeficiencyIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnalysisAnswerDeficiencyComment() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnswerDeficiencies.AnalysisAnswerDeficiencyCommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnalysisAnswerDeficiencyComment' in table 'AnswerDeficiencie"& _ 
                            "s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnswerDeficiencies.AnalysisAnswerDeficiencyCommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnalysisAnswerWeighting() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAnswerDeficiencies.AnalysisAnswerWeightingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnalysisAnswerWeighting' in table 'AnswerDeficiencies' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnswerDeficiencies.AnalysisAnswerWeightingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnalysisAnswerWeightingComment() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnswerDeficiencies.AnalysisAnswerWeightingCommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnalysisAnswerWeightingComment' in table 'AnswerDeficiencies"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnswerDeficiencies.AnalysisAnswerWeightingCommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnalysisAnswerUseInAct() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAnswerDeficiencies.AnalysisAnswerUseInActColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnalysisAnswerUseInAct' in table 'AnswerDeficiencies' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnswerDeficiencies.AnalysisAnswerUseInActColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnalysisAnswerAddedDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAnswerDeficiencies.AnalysisAnswerAddedDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnalysisAnswerAddedDateTime' in table 'AnswerDeficiencies' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnswerDeficiencies.AnalysisAnswerAddedDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnalysisAnswerAddedBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnswerDeficiencies.AnalysisAnswerAddedByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnalysisAnswerAddedBy' in table 'AnswerDeficiencies' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnswerDeficiencies.AnalysisAnswerAddedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnalysisAnswerModifiedDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAnswerDeficiencies.AnalysisAnswerModifiedDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnalysisAnswerModifiedDateTime' in table 'AnswerDeficiencies"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnswerDeficiencies.AnalysisAnswerModifiedDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnalysisAnswerModifiedBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnswerDeficiencies.AnalysisAnswerModifiedByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnalysisAnswerModifiedBy' in table 'AnswerDeficiencies' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnswerDeficiencies.AnalysisAnswerModifiedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnalysisID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAnswerDeficiencies.AnalysisIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnalysisID' in table 'AnswerDeficiencies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnswerDeficiencies.AnalysisIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InspectionPointID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAnswerDeficiencies.InspectionPointIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InspectionPointID' in table 'AnswerDeficiencies' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableAnswerDeficiencies.InspectionPointIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InspectionPointName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnswerDeficiencies.InspectionPointNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InspectionPointName' in table 'AnswerDeficiencies' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnswerDeficiencies.InspectionPointNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DeficiencyValueListRow() As DeficiencyValueListRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("relDeficiencyIndexAnswer")),DeficiencyValueListRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("relDeficiencyIndexAnswer"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnalysisAnswerReplyNull() As Boolean
            Return Me.IsNull(Me.tableAnswerDeficiencies.AnalysisAnswerReplyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnalysisAnswerReplyNull()
            Me(Me.tableAnswerDeficiencies.AnalysisAnswerReplyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnalysisAnswerReplyIndexNull() As Boolean
            Return Me.IsNull(Me.tableAnswerDeficiencies.AnalysisAnswerReplyIndexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnalysisAnswerReplyIndexNull()
            Me(Me.tableAnswerDeficiencies.AnalysisAnswerReplyIndexColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnalysisAnswerReplyCommentNull() As Boolean
            Return Me.IsNull(Me.tableAnswerDeficiencies.AnalysisAnswerReplyCommentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnalysisAnswerReplyCommentNull()
            Me(Me.tableAnswerDeficiencies.AnalysisAnswerReplyCommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnalysisAnswerAnsweredNull() As Boolean
            Return Me.IsNull(Me.tableAnswerDeficiencies.AnalysisAnswerAnsweredColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnalysisAnswerAnsweredNull()
            Me(Me.tableAnswerDeficiencies.AnalysisAnswerAnsweredColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnalysisAnswerDeficiencyNull() As Boolean
            Return Me.IsNull(Me.tableAnswerDeficiencies.AnalysisAnswerDeficiencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnalysisAnswerDeficiencyNull()
            Me(Me.tableAnswerDeficiencies.AnalysisAnswerDeficiencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnalysisAnswerDeficiencyIndexNull() As Boolean
            Return Me.IsNull(Me.tableAnswerDeficiencies.AnalysisAnswerDeficiencyIndexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnalysisAnswerDeficiencyIndexNull()
            Me(Me.tableAnswerDeficiencies.AnalysisAnswerDeficiencyIndexColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnalysisAnswerDeficiencyCommentNull() As Boolean
            Return Me.IsNull(Me.tableAnswerDeficiencies.AnalysisAnswerDeficiencyCommentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnalysisAnswerDeficiencyCommentNull()
            Me(Me.tableAnswerDeficiencies.AnalysisAnswerDeficiencyCommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnalysisAnswerWeightingNull() As Boolean
            Return Me.IsNull(Me.tableAnswerDeficiencies.AnalysisAnswerWeightingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnalysisAnswerWeightingNull()
            Me(Me.tableAnswerDeficiencies.AnalysisAnswerWeightingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnalysisAnswerWeightingCommentNull() As Boolean
            Return Me.IsNull(Me.tableAnswerDeficiencies.AnalysisAnswerWeightingCommentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnalysisAnswerWeightingCommentNull()
            Me(Me.tableAnswerDeficiencies.AnalysisAnswerWeightingCommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnalysisAnswerUseInActNull() As Boolean
            Return Me.IsNull(Me.tableAnswerDeficiencies.AnalysisAnswerUseInActColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnalysisAnswerUseInActNull()
            Me(Me.tableAnswerDeficiencies.AnalysisAnswerUseInActColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnalysisAnswerAddedDateTimeNull() As Boolean
            Return Me.IsNull(Me.tableAnswerDeficiencies.AnalysisAnswerAddedDateTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnalysisAnswerAddedDateTimeNull()
            Me(Me.tableAnswerDeficiencies.AnalysisAnswerAddedDateTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnalysisAnswerAddedByNull() As Boolean
            Return Me.IsNull(Me.tableAnswerDeficiencies.AnalysisAnswerAddedByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnalysisAnswerAddedByNull()
            Me(Me.tableAnswerDeficiencies.AnalysisAnswerAddedByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnalysisAnswerModifiedDateTimeNull() As Boolean
            Return Me.IsNull(Me.tableAnswerDeficiencies.AnalysisAnswerModifiedDateTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnalysisAnswerModifiedDateTimeNull()
            Me(Me.tableAnswerDeficiencies.AnalysisAnswerModifiedDateTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class

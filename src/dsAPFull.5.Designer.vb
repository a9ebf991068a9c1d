Option Strict Off
Option Explicit On

Partial Public Class dsAPFull
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AnswerDeficienciesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnalysisAnswerModifiedByNull() As Boolean
            Return Me.IsNull(Me.tableAnswerDeficiencies.AnalysisAnswerModifiedByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnalysisAnswerModifiedByNull()
            Me(Me.tableAnswerDeficiencies.AnalysisAnswerModifiedByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnalysisIDNull() As Boolean
            Return Me.IsNull(Me.tableAnswerDeficiencies.AnalysisIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnalysisIDNull()
            Me(Me.tableAnswerDeficiencies.AnalysisIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInspectionPointIDNull() As Boolean
            Return Me.IsNull(Me.tableAnswerDeficiencies.InspectionPointIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInspectionPointIDNull()
            Me(Me.tableAnswerDeficiencies.InspectionPointIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInspectionPointNameNull() As Boolean
            Return Me.IsNull(Me.tableAnswerDeficiencies.InspectionPointNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInspectionPointNameNull()
            Me(Me.tableAnswerDeficiencies.InspectionPointNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetAnswerMeasuresRows() As AnswerMeasuresRow()
            If (Me.Table.ChildRelations("relDeficiencyMeasure") Is Nothing) Then
                Return New AnswerMeasuresRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("relDeficiencyMeasure")),AnswerMeasuresRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class APLinesRow
        Inherits Global.System.Data.DataRow
        
        Private tableAPLines As APLinesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAPLines = CType(Me.Table,APLinesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AAMeasureID() As Integer
            Get
                Return CType(Me(Me.tableAPLines.AAMeasureIDColumn),Integer)
            End Get
            Set
                Me(Me.tableAPLines.AAMeasureIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property APLineID() As Integer
            Get
                Return CType(Me(Me.tableAPLines.APLineIDColumn),Integer)
            End Get
            Set
                Me(Me.tableAPLines.APLineIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property APLineImplementation() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPLines.APLineImplementationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'APLineImplementation' in table 'APLines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPLines.APLineImplementationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property APLineIsImplemented() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAPLines.APLineIsImplementedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'APLineIsImplemented' in table 'APLines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPLines.APLineIsImplementedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property APLineInterestedParts() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPLines.APLineInterestedPartsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'APLineInterestedParts' in table 'APLines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPLines.APLineInterestedPartsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property APLineProjectStartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAPLines.APLineProjectStartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'APLineProjectStartDate' in table 'APLines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPLines.APLineProjectStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property APLineProjectEndDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPLines.APLineProjectEndDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'APLineProjectEndDate' in table 'APLines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPLines.APLineProjectEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property APLineResponsibility() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPLines.APLineResponsibilityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'APLineResponsibility' in table 'APLines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPLines.APLineResponsibilityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property APLineApprovedBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPLines.APLineApprovedByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'APLineApprovedBy' in table 'APLines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPLines.APLineApprovedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property APLineApprovedDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAPLines.APLineApprovedDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'APLineApprovedDate' in table 'APLines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPLines.APLineApprovedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property APImplementedDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPLines.APImplementedDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'APImplementedDescription' in table 'APLines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPLines.APImplementedDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property APLineFollowUp() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPLines.APLineFollowUpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'APLineFollowUp' in table 'APLines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPLines.APLineFollowUpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property APLineUseInAct() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAPLines.APLineUseInActColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'APLineUseInAct' in table 'APLines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPLines.APLineUseInActColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property APLineCost() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPLines.APLineCostColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'APLineCost' in table 'APLines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPLines.APLineCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property APLineActualCost() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPLines.APLineActualCostColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'APLineActualCost' in table 'APLines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPLines.APLineActualCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property APLineCostComment() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPLines.APLineCostCommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'APLineCostComment' in table 'APLines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPLines.APLineCostCommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property APLineCostArea() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPLines.APLineCostAreaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'APLineCostArea' in table 'APLines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPLines.APLineCostAreaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property APLineMeasureValue() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPLines.APLineMeasureValueColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'APLineMeasureValue' in table 'APLines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPLines.APLineMeasureValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AAMeasureDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPLines.AAMeasureDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AAMeasureDescription' in table 'APLines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPLines.AAMeasureDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InspectionPointName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPLines.InspectionPointNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InspectionPointName' in table 'APLines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPLines.InspectionPointNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnalysisAnswerDeficiency() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPLines.AnalysisAnswerDeficiencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnalysisAnswerDeficiency' in table 'APLines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPLines.AnalysisAnswerDeficiencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnalysisAnswerDeficiencyIndex() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPLines.AnalysisAnswerDeficiencyIndexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnalysisAnswerDeficiencyIndex' in table 'APLines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPLines.AnalysisAnswerDeficiencyIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnalysisAnswerDeficiencyComment() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPLines.AnalysisAnswerDeficiencyCommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnalysisAnswerDeficiencyComment' in table 'APLines' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPLines.AnalysisAnswerDeficiencyCommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AAMeasureValue() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPLines.AAMeasureValueColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AAMeasureValue' in table 'APLines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPLines.AAMeasureValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnalysisAnswerID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPLines.AnalysisAnswerIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnalysisAnswerID' in table 'APLines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPLines.AnalysisAnswerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AAMeasureHeaderID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPLines.AAMeasureHeaderIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AAMeasureHeaderID' in table 'APLines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPLines.AAMeasureHeaderIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property APLineModifiedDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAPLines.APLineModifiedDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'APLineModifiedDateTime' in table 'APLines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPLines.APLineModifiedDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property APLineModifiedBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPLines.APLineModifiedByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'APLineModifiedBy' in table 'APLines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPLines.APLineModifiedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnswerMeasuresRow() As AnswerMeasuresRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("relMeasureAPLines")),AnswerMeasuresRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("relMeasureAPLines"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAPLineImplementationNull() As Boolean
            Return Me.IsNull(Me.tableAPLines.APLineImplementationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAPLineImplementationNull()
            Me(Me.tableAPLines.APLineImplementationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAPLineIsImplementedNull() As Boolean
            Return Me.IsNull(Me.tableAPLines.APLineIsImplementedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAPLineIsImplementedNull()
            Me(Me.tableAPLines.APLineIsImplementedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAPLineInterestedPartsNull() As Boolean
            Return Me.IsNull(Me.tableAPLines.APLineInterestedPartsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAPLineInterestedPartsNull()
            Me(Me.tableAPLines.APLineInterestedPartsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAPLineProjectStartDateNull() As Boolean
            Return Me.IsNull(Me.tableAPLines.APLineProjectStartDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAPLineProjectStartDateNull()
            Me(Me.tableAPLines.APLineProjectStartDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAPLineProjectEndDateNull() As Boolean
            Return Me.IsNull(Me.tableAPLines.APLineProjectEndDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAPLineProjectEndDateNull()
            Me(Me.tableAPLines.APLineProjectEndDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAPLineResponsibilityNull() As Boolean
            Return Me.IsNull(Me.tableAPLines.APLineResponsibilityColumn)
        End Function
        
    End Class
    
End Class

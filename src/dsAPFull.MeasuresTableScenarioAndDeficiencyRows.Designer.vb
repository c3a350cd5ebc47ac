'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class dsAPFull
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class RiskMeasuresDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnActionPlanID As Global.System.Data.DataColumn
        
        Private columnActionPlanLineID As Global.System.Data.DataColumn
        
        Private columnRiskAssessmentID As Global.System.Data.DataColumn
        
        Private columnRiskDeficiencyID As Global.System.Data.DataColumn
        
        Private columnMeasureDescription As Global.System.Data.DataColumn
        
        Private columnMeasureListID As Global.System.Data.DataColumn
        
        Private columnCostInitial As Global.System.Data.DataColumn
        
        Private columnCostAdjustable As Global.System.Data.DataColumn
        
        Private columnCostRemainder As Global.System.Data.DataColumn
        
        Private columnCostDescription As Global.System.Data.DataColumn
        
        Private columnImplementation As Global.System.Data.DataColumn
        
        Private columnInterestedParts As Global.System.Data.DataColumn
        
        Private columnEstimatedProjectTime As Global.System.Data.DataColumn
        
        Private columnEstimatedProjectStart As Global.System.Data.DataColumn
        
        Private columnEstimatedProjectEnd As Global.System.Data.DataColumn
        
        Private columnResponsibility As Global.System.Data.DataColumn
        
        Private columnFollowUp As Global.System.Data.DataColumn
        
        Private columnUseInActPlan As Global.System.Data.DataColumn
        
        Private columnAddedDateTime As Global.System.Data.DataColumn
        
        Private columnAddedBy As Global.System.Data.DataColumn
        
        Private columnModifiedDateTime As Global.System.Data.DataColumn
        
        Private columnIsImplemented As Global.System.Data.DataColumn
        
        Private columnImplementedDate As Global.System.Data.DataColumn
        
        Private columnImplementedComment As Global.System.Data.DataColumn
        
        Private columnImplementedBy As Global.System.Data.DataColumn
        
        Private columnBEY1 As Global.System.Data.DataColumn
        
        Private columnBEY2 As Global.System.Data.DataColumn
        
        Private columnBEY3 As Global.System.Data.DataColumn
        
        Private columnBEY4 As Global.System.Data.DataColumn
        
        Private columnBEY5 As Global.System.Data.DataColumn
        
        Private columnScenarioDescription As Global.System.Data.DataColumn
        
        Private columnDeficiencyDescription As Global.System.Data.DataColumn
        
        Private columnMergeSourceRiskCode As Global.System.Data.DataColumn
        
        Private columnMergeSourceRiskDesc As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "RiskMeasures"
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
        Public ReadOnly Property ActionPlanIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActionPlanID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActionPlanLineIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActionPlanLineID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RiskAssessmentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiskAssessmentID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RiskDeficiencyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiskDeficiencyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MeasureDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMeasureDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MeasureListIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMeasureListID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CostInitialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostInitial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CostAdjustableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostAdjustable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CostRemainderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostRemainder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CostDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImplementationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImplementation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InterestedPartsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInterestedParts
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EstimatedProjectTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstimatedProjectTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EstimatedProjectStartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstimatedProjectStart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EstimatedProjectEndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstimatedProjectEnd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ResponsibilityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResponsibility
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FollowUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFollowUp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UseInActPlanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseInActPlan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AddedDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddedDateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AddedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddedBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ModifiedDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModifiedDateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsImplementedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsImplemented
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImplementedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImplementedDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImplementedCommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImplementedComment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImplementedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImplementedBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BEY1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBEY1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BEY2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBEY2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BEY3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBEY3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BEY4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBEY4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BEY5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBEY5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ScenarioDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScenarioDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DeficiencyDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeficiencyDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MergeSourceRiskCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMergeSourceRiskCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MergeSourceRiskDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMergeSourceRiskDesc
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As RiskMeasuresRow
            Get
                Return CType(Me.Rows(index),RiskMeasuresRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RiskMeasuresRowChanging As RiskMeasuresRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RiskMeasuresRowChanged As RiskMeasuresRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RiskMeasuresRowDeleting As RiskMeasuresRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RiskMeasuresRowDeleted As RiskMeasuresRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddRiskMeasuresRow(ByVal row As RiskMeasuresRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddRiskMeasuresRow( _
                    ByVal ActionPlanID As Integer,  _
                    ByVal ActionPlanLineID As Integer,  _
                    ByVal RiskAssessmentID As Integer,  _
                    ByVal parentRiskDeficienciesRowByDeficiencyMeasures As RiskDeficienciesRow,  _
                    ByVal MeasureDescription As String,  _
                    ByVal MeasureListID As Integer,  _
                    ByVal CostInitial As Integer,  _
                    ByVal CostAdjustable As Decimal,  _
                    ByVal CostRemainder As Decimal,  _
                    ByVal CostDescription As String,  _
                    ByVal Implementation As String,  _
                    ByVal InterestedParts As String,  _
                    ByVal EstimatedProjectTime As String,  _
                    ByVal EstimatedProjectStart As Date,  _
                    ByVal EstimatedProjectEnd As Date,  _
                    ByVal Responsibility As String,  _
                    ByVal FollowUp As String,  _
                    ByVal UseInActPlan As Integer,  _
                    ByVal AddedDateTime As Date,  _
                    ByVal AddedBy As String,  _
                    ByVal ModifiedDateTime As Date,  _
                    ByVal IsImplemented As String,  _
                    ByVal ImplementedDate As String,  _
                    ByVal ImplementedComment As String,  _
                    ByVal ImplementedBy As String,  _
                    ByVal BEY1 As String,  _
                    ByVal BEY2 As String,  _
                    ByVal BEY3 As String,  _
                    ByVal BEY4 As String,  _
                    ByVal BEY5 As String,  _
                    ByVal ScenarioDescription As String,  _
                    ByVal DeficiencyDescription As String,  _
                    ByVal MergeSourceRiskCode As String,  _
                    ByVal MergeSourceRiskDesc As String) As RiskMeasuresRow
            Dim rowRiskMeasuresRow As RiskMeasuresRow = CType(Me.NewRow,RiskMeasuresRow)
            Dim columnValuesArray() As Object = New Object() {ActionPlanID, ActionPlanLineID, RiskAssessmentID, Nothing, MeasureDescription, MeasureListID, CostInitial, CostAdjustable, CostRemainder, CostDescription, Implementation, InterestedParts, EstimatedProjectTime, EstimatedProjectStart, EstimatedProjectEnd, Responsibility, FollowUp, UseInActPlan, AddedDateTime, AddedBy, ModifiedDateTime, IsImplemented, ImplementedDate, ImplementedComment, ImplementedBy, BEY1, BEY2, BEY3, BEY4, BEY5, ScenarioDescription, DeficiencyDescription, MergeSourceRiskCode, MergeSourceRiskDesc}
            If (Not (parentRiskDeficienciesRowByDeficiencyMeasures) Is Nothing) Then
                columnValuesArray(3) = parentRiskDeficienciesRowByDeficiencyMeasures(0)
            End If
            rowRiskMeasuresRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRiskMeasuresRow)
            Return rowRiskMeasuresRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RiskMeasuresDataTable = CType(MyBase.Clone,RiskMeasuresDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RiskMeasuresDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnActionPlanID = MyBase.Columns("ActionPlanID")
            Me.columnActionPlanLineID = MyBase.Columns("ActionPlanLineID")
            Me.columnRiskAssessmentID = MyBase.Columns("RiskAssessmentID")
            Me.columnRiskDeficiencyID = MyBase.Columns("RiskDeficiencyID")
            Me.columnMeasureDescription = MyBase.Columns("MeasureDescription")
            Me.columnMeasureListID = MyBase.Columns("MeasureListID")
            Me.columnCostInitial = MyBase.Columns("CostInitial")
            Me.columnCostAdjustable = MyBase.Columns("CostAdjustable")
            Me.columnCostRemainder = MyBase.Columns("CostRemainder")
            Me.columnCostDescription = MyBase.Columns("CostDescription")
            Me.columnImplementation = MyBase.Columns("Implementation")
            Me.columnInterestedParts = MyBase.Columns("InterestedParts")
            Me.columnEstimatedProjectTime = MyBase.Columns("EstimatedProjectTime")
            Me.columnEstimatedProjectStart = MyBase.Columns("EstimatedProjectStart")
            Me.columnEstimatedProjectEnd = MyBase.Columns("EstimatedProjectEnd")
            Me.columnResponsibility = MyBase.Columns("Responsibility")
            Me.columnFollowUp = MyBase.Columns("FollowUp")
            Me.columnUseInActPlan = MyBase.Columns("UseInActPlan")
            Me.columnAddedDateTime = MyBase.Columns("AddedDateTime")
            Me.columnAddedBy = MyBase.Columns("AddedBy")
            Me.columnModifiedDateTime = MyBase.Columns("ModifiedDateTime")
            Me.columnIsImplemented = MyBase.Columns("IsImplemented")
            Me.columnImplementedDate = MyBase.Columns("ImplementedDate")
            Me.columnImplementedComment = MyBase.Columns("ImplementedComment")
            Me.columnImplementedBy = MyBase.Columns("ImplementedBy")
            Me.columnBEY1 = MyBase.Columns("BEY1")
            Me.columnBEY2 = MyBase.Columns("BEY2")
            Me.columnBEY3 = MyBase.Columns("BEY3")
            Me.columnBEY4 = MyBase.Columns("BEY4")
            Me.columnBEY5 = MyBase.Columns("BEY5")
            Me.columnScenarioDescription = MyBase.Columns("ScenarioDescription")
            Me.columnDeficiencyDescription = MyBase.Columns("DeficiencyDescription")
            Me.columnMergeSourceRiskCode = MyBase.Columns("MergeSourceRiskCode")
            Me.columnMergeSourceRiskDesc = MyBase.Columns("MergeSourceRiskDesc")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnActionPlanID = New Global.System.Data.DataColumn("ActionPlanID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActionPlanID)
            Me.columnActionPlanLineID = New Global.System.Data.DataColumn("ActionPlanLineID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActionPlanLineID)
            Me.columnRiskAssessmentID = New Global.System.Data.DataColumn("RiskAssessmentID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiskAssessmentID)
            Me.columnRiskDeficiencyID = New Global.System.Data.DataColumn("RiskDeficiencyID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiskDeficiencyID)
            Me.columnMeasureDescription = New Global.System.Data.DataColumn("MeasureDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeasureDescription)
            Me.columnMeasureListID = New Global.System.Data.DataColumn("MeasureListID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeasureListID)
            Me.columnCostInitial = New Global.System.Data.DataColumn("CostInitial", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostInitial)
            Me.columnCostAdjustable = New Global.System.Data.DataColumn("CostAdjustable", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostAdjustable)
            Me.columnCostRemainder = New Global.System.Data.DataColumn("CostRemainder", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostRemainder)
            Me.columnCostDescription = New Global.System.Data.DataColumn("CostDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostDescription)
            Me.columnImplementation = New Global.System.Data.DataColumn("Implementation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImplementation)
            Me.columnInterestedParts = New Global.System.Data.DataColumn("InterestedParts", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInterestedParts)
            Me.columnEstimatedProjectTime = New Global.System.Data.DataColumn("EstimatedProjectTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstimatedProjectTime)
            Me.columnEstimatedProjectStart = New Global.System.Data.DataColumn("EstimatedProjectStart", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstimatedProjectStart)
            Me.columnEstimatedProjectEnd = New Global.System.Data.DataColumn("EstimatedProjectEnd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstimatedProjectEnd)
            Me.columnResponsibility = New Global.System.Data.DataColumn("Responsibility", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResponsibility)
            Me.columnFollowUp = New Global.System.Data.DataColumn("FollowUp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFollowUp)
            Me.columnUseInActPlan = New Global.System.Data.DataColumn("UseInActPlan", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseInActPlan)
            Me.columnAddedDateTime = New Global.System.Data.DataColumn("AddedDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddedDateTime)
            Me.columnAddedBy = New Global.System.Data.DataColumn("AddedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddedBy)
            Me.columnModifiedDateTime = New Global.System.Data.DataColumn("ModifiedDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifiedDateTime)
            Me.columnIsImplemented = New Global.System.Data.DataColumn("IsImplemented", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsImplemented)
            Me.columnImplementedDate = New Global.System.Data.DataColumn("ImplementedDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImplementedDate)
            Me.columnImplementedComment = New Global.System.Data.DataColumn("ImplementedComment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImplementedComment)
            Me.columnImplementedBy = New Global.System.Data.DataColumn("ImplementedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImplementedBy)
            Me.columnBEY1 = New Global.System.Data.DataColumn("BEY1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBEY1)
            Me.columnBEY2 = New Global.System.Data.DataColumn("BEY2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBEY2)
            Me.columnBEY3 = New Global.System.Data.DataColumn("BEY3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBEY3)
            Me.columnBEY4 = New Global.System.Data.DataColumn("BEY4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBEY4)
            Me.columnBEY5 = New Global.System.Data.DataColumn("BEY5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBEY5)
            Me.columnScenarioDescription = New Global.System.Data.DataColumn("ScenarioDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScenarioDescription)
            Me.columnDeficiencyDescription = New Global.System.Data.DataColumn("DeficiencyDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeficiencyDescription)
            Me.columnMergeSourceRiskCode = New Global.System.Data.DataColumn("MergeSourceRiskCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMergeSourceRiskCode)
            Me.columnMergeSourceRiskDesc = New Global.System.Data.DataColumn("MergeSourceRiskDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMergeSourceRiskDesc)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMeasureListID}, false))
            Me.columnMeasureListID.Unique = true
            Me.columnCostDescription.MaxLength = 536870910
            Me.columnImplementation.MaxLength = 536870910
            Me.columnInterestedParts.MaxLength = 536870910
            Me.columnEstimatedProjectTime.MaxLength = 50
            Me.columnResponsibility.MaxLength = 150
            Me.columnFollowUp.MaxLength = 536870910
            Me.columnAddedBy.MaxLength = 10
            Me.columnImplementedBy.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewRiskMeasuresRow() As RiskMeasuresRow
            Return CType(Me.NewRow,RiskMeasuresRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RiskMeasuresRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RiskMeasuresRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.RiskMeasuresRowChangedEvent) Is Nothing) Then
                RaiseEvent RiskMeasuresRowChanged(Me, New RiskMeasuresRowChangeEvent(CType(e.Row,RiskMeasuresRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.RiskMeasuresRowChangingEvent) Is Nothing) Then
                RaiseEvent RiskMeasuresRowChanging(Me, New RiskMeasuresRowChangeEvent(CType(e.Row,RiskMeasuresRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.RiskMeasuresRowDeletedEvent) Is Nothing) Then
                RaiseEvent RiskMeasuresRowDeleted(Me, New RiskMeasuresRowChangeEvent(CType(e.Row,RiskMeasuresRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.RiskMeasuresRowDeletingEvent) Is Nothing) Then
                RaiseEvent RiskMeasuresRowDeleting(Me, New RiskMeasuresRowChangeEvent(CType(e.Row,RiskMeasuresRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRiskMeasuresRow(ByVal row As RiskMeasuresRow)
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
            attribute2.FixedValue = "RiskMeasuresDataTable"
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
    Partial Public Class RiskScenariosRow
        Inherits Global.System.Data.DataRow
        
        Private tableRiskScenarios As RiskScenariosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRiskScenarios = CType(Me.Table,RiskScenariosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RiskScenarioID() As Integer
            Get
                Return CType(Me(Me.tableRiskScenarios.RiskScenarioIDColumn),Integer)
            End Get
            Set
                Me(Me.tableRiskScenarios.RiskScenarioIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RiskAssessmentID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRiskScenarios.RiskAssessmentIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RiskAssessmentID' in table 'RiskScenarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiskScenarios.RiskAssessmentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ScenarioDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableRiskScenarios.ScenarioDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ScenarioDescription' in table 'RiskScenarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiskScenarios.ScenarioDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ScenarioLine() As String
            Get
                Try 
                    Return CType(Me(Me.tableRiskScenarios.ScenarioLineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ScenarioLine' in table 'RiskScenarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiskScenarios.ScenarioLineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProbabilityValue() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRiskScenarios.ProbabilityValueColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProbabilityValue' in table 'RiskScenarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiskScenarios.ProbabilityValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsequenceValue() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRiskScenarios.ConsequenceValueColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsequenceValue' in table 'RiskScenarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiskScenarios.ConsequenceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsequenceDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableRiskScenarios.ConsequenceDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsequenceDescription' in table 'RiskScenarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiskScenarios.ConsequenceDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UseInStep1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRiskScenarios.UseInStep1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseInStep1' in table 'RiskScenarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiskScenarios.UseInStep1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UseInStep2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRiskScenarios.UseInStep2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseInStep2' in table 'RiskScenarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiskScenarios.UseInStep2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UseInStep3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRiskScenarios.UseInStep3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseInStep3' in table 'RiskScenarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiskScenarios.UseInStep3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UseInStep4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRiskScenarios.UseInStep4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseInStep4' in table 'RiskScenarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiskScenarios.UseInStep4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UseInStep5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRiskScenarios.UseInStep5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseInStep5' in table 'RiskScenarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiskScenarios.UseInStep5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UseInStep6() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRiskScenarios.UseInStep6Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseInStep6' in table 'RiskScenarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiskScenarios.UseInStep6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MergeSourceRiskCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableRiskScenarios.MergeSourceRiskCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MergeSourceRiskCode' in table 'RiskScenarios' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableRiskScenarios.MergeSourceRiskCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MergeSourceRiskDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableRiskScenarios.MergeSourceRiskDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MergeSourceRiskDesc' in table 'RiskScenarios' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableRiskScenarios.MergeSourceRiskDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SentToActPlan() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRiskScenarios.SentToActPlanColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SentToActPlan' in table 'RiskScenarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiskScenarios.SentToActPlanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property APCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRiskScenarios.APCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'APCost' in table 'RiskScenarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiskScenarios.APCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property APCostComment() As String
            Get
                Try 
                    Return CType(Me(Me.tableRiskScenarios.APCostCommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'APCostComment' in table 'RiskScenarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiskScenarios.APCostCommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ModifiedDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRiskScenarios.ModifiedDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModifiedDateTime' in table 'RiskScenarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiskScenarios.ModifiedDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ModifiedBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableRiskScenarios.ModifiedByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModifiedBy' in table 'RiskScenarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiskScenarios.ModifiedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRiskAssessmentIDNull() As Boolean
            Return Me.IsNull(Me.tableRiskScenarios.RiskAssessmentIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRiskAssessmentIDNull()
            Me(Me.tableRiskScenarios.RiskAssessmentIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsScenarioDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableRiskScenarios.ScenarioDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetScenarioDescriptionNull()
            Me(Me.tableRiskScenarios.ScenarioDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsScenarioLineNull() As Boolean
            Return Me.IsNull(Me.tableRiskScenarios.ScenarioLineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetScenarioLineNull()
            Me(Me.tableRiskScenarios.ScenarioLineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProbabilityValueNull() As Boolean
            Return Me.IsNull(Me.tableRiskScenarios.ProbabilityValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProbabilityValueNull()
            Me(Me.tableRiskScenarios.ProbabilityValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsConsequenceValueNull() As Boolean
            Return Me.IsNull(Me.tableRiskScenarios.ConsequenceValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetConsequenceValueNull()
            Me(Me.tableRiskScenarios.ConsequenceValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsConsequenceDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableRiskScenarios.ConsequenceDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetConsequenceDescriptionNull()
            Me(Me.tableRiskScenarios.ConsequenceDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUseInStep1Null() As Boolean
            Return Me.IsNull(Me.tableRiskScenarios.UseInStep1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUseInStep1Null()
            Me(Me.tableRiskScenarios.UseInStep1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUseInStep2Null() As Boolean
            Return Me.IsNull(Me.tableRiskScenarios.UseInStep2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUseInStep2Null()
            Me(Me.tableRiskScenarios.UseInStep2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUseInStep3Null() As Boolean
            Return Me.IsNull(Me.tableRiskScenarios.UseInStep3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUseInStep3Null()
            Me(Me.tableRiskScenarios.UseInStep3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUseInStep4Null() As Boolean
            Return Me.IsNull(Me.tableRiskScenarios.UseInStep4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUseInStep4Null()
            Me(Me.tableRiskScenarios.UseInStep4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUseInStep5Null() As Boolean
            Return Me.IsNull(Me.tableRiskScenarios.UseInStep5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUseInStep5Null()
            Me(Me.tableRiskScenarios.UseInStep5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUseInStep6Null() As Boolean
            Return Me.IsNull(Me.tableRiskScenarios.UseInStep6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUseInStep6Null()
            Me(Me.tableRiskScenarios.UseInStep6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMergeSourceRiskCodeNull() As Boolean
            Return Me.IsNull(Me.tableRiskScenarios.MergeSourceRiskCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMergeSourceRiskCodeNull()
            Me(Me.tableRiskScenarios.MergeSourceRiskCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMergeSourceRiskDescNull() As Boolean
            Return Me.IsNull(Me.tableRiskScenarios.MergeSourceRiskDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMergeSourceRiskDescNull()
            Me(Me.tableRiskScenarios.MergeSourceRiskDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSentToActPlanNull() As Boolean
            Return Me.IsNull(Me.tableRiskScenarios.SentToActPlanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSentToActPlanNull()
            Me(Me.tableRiskScenarios.SentToActPlanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAPCostNull() As Boolean
            Return Me.IsNull(Me.tableRiskScenarios.APCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAPCostNull()
            Me(Me.tableRiskScenarios.APCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAPCostCommentNull() As Boolean
            Return Me.IsNull(Me.tableRiskScenarios.APCostCommentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAPCostCommentNull()
            Me(Me.tableRiskScenarios.APCostCommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsModifiedDateTimeNull() As Boolean
            Return Me.IsNull(Me.tableRiskScenarios.ModifiedDateTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetModifiedDateTimeNull()
            Me(Me.tableRiskScenarios.ModifiedDateTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsModifiedByNull() As Boolean
            Return Me.IsNull(Me.tableRiskScenarios.ModifiedByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetModifiedByNull()
            Me(Me.tableRiskScenarios.ModifiedByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetRiskDeficienciesRows() As RiskDeficienciesRow()
            If (Me.Table.ChildRelations("ScenarioDeficiencies") Is Nothing) Then
                Return New RiskDeficienciesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("ScenarioDeficiencies")),RiskDeficienciesRow())
            End If
        End Function
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class RiskDeficienciesRow
        Inherits Global.System.Data.DataRow
        
        Private tableRiskDeficiencies As RiskDeficienciesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRiskDeficiencies = CType(Me.Table,RiskDeficienciesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RiskDeficiencyID() As Integer
            Get
                Return CType(Me(Me.tableRiskDeficiencies.RiskDeficiencyIDColumn),Integer)
            End Get
            Set
                Me(Me.tableRiskDeficiencies.RiskDeficiencyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RiskScenarioID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRiskDeficiencies.RiskScenarioIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RiskScenarioID' in table 'RiskDeficiencies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiskDeficiencies.RiskScenarioIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DeficiencyDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableRiskDeficiencies.DeficiencyDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeficiencyDescription' in table 'RiskDeficiencies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiskDeficiencies.DeficiencyDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ModifiedDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRiskDeficiencies.ModifiedDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModifiedDateTime' in table 'RiskDeficiencies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiskDeficiencies.ModifiedDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ModifiedBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableRiskDeficiencies.ModifiedByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModifiedBy' in table 'RiskDeficiencies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiskDeficiencies.ModifiedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MergeSourceRiskCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableRiskDeficiencies.MergeSourceRiskCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MergeSourceRiskCode' in table 'RiskDeficiencies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiskDeficiencies.MergeSourceRiskCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MergeSourceRiskDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableRiskDeficiencies.MergeSourceRiskDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MergeSourceRiskDesc' in table 'RiskDeficiencies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiskDeficiencies.MergeSourceRiskDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RiskScenariosRow() As RiskScenariosRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("ScenarioDeficiencies")),RiskScenariosRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("ScenarioDeficiencies"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRiskScenarioIDNull() As Boolean
            Return Me.IsNull(Me.tableRiskDeficiencies.RiskScenarioIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRiskScenarioIDNull()
            Me(Me.tableRiskDeficiencies.RiskScenarioIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDeficiencyDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableRiskDeficiencies.DeficiencyDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDeficiencyDescriptionNull()
            Me(Me.tableRiskDeficiencies.DeficiencyDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsModifiedDateTimeNull() As Boolean
            Return Me.IsNull(Me.tableRiskDeficiencies.ModifiedDateTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetModifiedDateTimeNull()
            Me(Me.tableRiskDeficiencies.ModifiedDateTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsModifiedByNull() As Boolean
            Return Me.IsNull(Me.tableRiskDeficiencies.ModifiedByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetModifiedByNull()
            Me(Me.tableRiskDeficiencies.ModifiedByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMergeSourceRiskCodeNull() As Boolean
            Return Me.IsNull(Me.tableRiskDeficiencies.MergeSourceRiskCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMergeSourceRiskCodeNull()
            Me(Me.tableRiskDeficiencies.MergeSourceRiskCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMergeSourceRiskDescNull() As Boolean
            Return Me.IsNull(Me.tableRiskDeficiencies.MergeSourceRiskDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMergeSourceRiskDescNull()
            Me(Me.tableRiskDeficiencies.MergeSourceRiskDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetRiskMeasuresRows() As RiskMeasuresRow()
            If (Me.Table.ChildRelations("DeficiencyMeasures") Is Nothing) Then
                Return New RiskMeasuresRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("DeficiencyMeasures")),RiskMeasuresRow())
            End If
        End Function
        
    End Class
    
End Class

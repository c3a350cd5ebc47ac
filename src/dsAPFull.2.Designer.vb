'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class dsAPFull
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RiskMeasuresDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        
    End Class
    
End Class

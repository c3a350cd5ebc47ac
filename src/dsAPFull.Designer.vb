Option Strict Off
Option Explicit On

Partial Public Class dsAPFull
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RiskScenariosDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnRiskScenarioID As Global.System.Data.DataColumn
        
        Private columnRiskAssessmentID As Global.System.Data.DataColumn
        
        Private columnScenarioDescription As Global.System.Data.DataColumn
        
        Private columnScenarioLine As Global.System.Data.DataColumn
        
        Private columnProbabilityValue As Global.System.Data.DataColumn
        
        Private columnConsequenceValue As Global.System.Data.DataColumn
        
        Private columnConsequenceDescription As Global.System.Data.DataColumn
        
        Private columnUseInStep1 As Global.System.Data.DataColumn
        
        Private columnUseInStep2 As Global.System.Data.DataColumn
        
        Private columnUseInStep3 As Global.System.Data.DataColumn
        
        Private columnUseInStep4 As Global.System.Data.DataColumn
        
        Private columnUseInStep5 As Global.System.Data.DataColumn
        
        Private columnUseInStep6 As Global.System.Data.DataColumn
        
        Private columnMergeSourceRiskCode As Global.System.Data.DataColumn
        
        Private columnMergeSourceRiskDesc As Global.System.Data.DataColumn
        
        Private columnSentToActPlan As Global.System.Data.DataColumn
        
        Private columnAPCost As Global.System.Data.DataColumn
        
        Private columnAPCostComment As Global.System.Data.DataColumn
        
        Private columnModifiedDateTime As Global.System.Data.DataColumn
        
        Private columnModifiedBy As Global.System.Data.DataColumn
        
        Public Event RiskScenariosRowChanging As RiskScenariosRowChangeEventHandler
        
        Public Event RiskScenariosRowChanged As RiskScenariosRowChangeEventHandler
        
        Public Event RiskScenariosRowDeleting As RiskScenariosRowChangeEventHandler
        
        Public Event RiskScenariosRowDeleted As RiskScenariosRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByRiskScenarioID(ByVal RiskScenarioID As Integer) As RiskScenariosRow
            Return CType(Me.Rows.Find(New Object() {RiskScenarioID}),RiskScenariosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RiskScenariosDataTable = CType(MyBase.Clone,RiskScenariosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RiskScenariosDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRiskScenarioID = MyBase.Columns("RiskScenarioID")
            Me.columnRiskAssessmentID = MyBase.Columns("RiskAssessmentID")
            Me.columnScenarioDescription = MyBase.Columns("ScenarioDescription")
            Me.columnScenarioLine = MyBase.Columns("ScenarioLine")
            Me.columnProbabilityValue = MyBase.Columns("ProbabilityValue")
            Me.columnConsequenceValue = MyBase.Columns("ConsequenceValue")
            Me.columnConsequenceDescription = MyBase.Columns("ConsequenceDescription")
            Me.columnUseInStep1 = MyBase.Columns("UseInStep1")
            Me.columnUseInStep2 = MyBase.Columns("UseInStep2")
            Me.columnUseInStep3 = MyBase.Columns("UseInStep3")
            Me.columnUseInStep4 = MyBase.Columns("UseInStep4")
            Me.columnUseInStep5 = MyBase.Columns("UseInStep5")
            Me.columnUseInStep6 = MyBase.Columns("UseInStep6")
            Me.columnMergeSourceRiskCode = MyBase.Columns("MergeSourceRiskCode")
            Me.columnMergeSourceRiskDesc = MyBase.Columns("MergeSourceRiskDesc")
            Me.columnSentToActPlan = MyBase.Columns("SentToActPlan")
            Me.columnAPCost = MyBase.Columns("APCost")
            Me.columnAPCostComment = MyBase.Columns("APCostComment")
            Me.columnModifiedDateTime = MyBase.Columns("ModifiedDateTime")
            Me.columnModifiedBy = MyBase.Columns("ModifiedBy")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRiskScenarioID = New Global.System.Data.DataColumn("RiskScenarioID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiskScenarioID)
            Me.columnRiskAssessmentID = New Global.System.Data.DataColumn("RiskAssessmentID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiskAssessmentID)
            Me.columnScenarioDescription = New Global.System.Data.DataColumn("ScenarioDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScenarioDescription)
            Me.columnScenarioLine = New Global.System.Data.DataColumn("ScenarioLine", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScenarioLine)
            Me.columnProbabilityValue = New Global.System.Data.DataColumn("ProbabilityValue", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProbabilityValue)
            Me.columnConsequenceValue = New Global.System.Data.DataColumn("ConsequenceValue", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsequenceValue)
            Me.columnConsequenceDescription = New Global.System.Data.DataColumn("ConsequenceDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsequenceDescription)
            Me.columnUseInStep1 = New Global.System.Data.DataColumn("UseInStep1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseInStep1)
            Me.columnUseInStep2 = New Global.System.Data.DataColumn("UseInStep2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseInStep2)
            Me.columnUseInStep3 = New Global.System.Data.DataColumn("UseInStep3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseInStep3)
            Me.columnUseInStep4 = New Global.System.Data.DataColumn("UseInStep4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseInStep4)
            Me.columnUseInStep5 = New Global.System.Data.DataColumn("UseInStep5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseInStep5)
            Me.columnUseInStep6 = New Global.System.Data.DataColumn("UseInStep6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseInStep6)
            Me.columnMergeSourceRiskCode = New Global.System.Data.DataColumn("MergeSourceRiskCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMergeSourceRiskCode)
            Me.columnMergeSourceRiskDesc = New Global.System.Data.DataColumn("MergeSourceRiskDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMergeSourceRiskDesc)
            Me.columnSentToActPlan = New Global.System.Data.DataColumn("SentToActPlan", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSentToActPlan)
            Me.columnAPCost = New Global.System.Data.DataColumn("APCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPCost)
            Me.columnAPCostComment = New Global.System.Data.DataColumn("APCostComment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPCostComment)
            Me.columnModifiedDateTime = New Global.System.Data.DataColumn("ModifiedDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifiedDateTime)
            Me.columnModifiedBy = New Global.System.Data.DataColumn("ModifiedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifiedBy)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRiskScenarioID}, true))
            Me.columnRiskScenarioID.AutoIncrement = true
            Me.columnRiskScenarioID.AllowDBNull = false
            Me.columnRiskScenarioID.Unique = true
            Me.columnScenarioDescription.MaxLength = 50
            Me.columnScenarioLine.MaxLength = 4
            Me.columnConsequenceDescription.MaxLength = 536870910
            Me.columnMergeSourceRiskCode.MaxLength = 20
            Me.columnMergeSourceRiskDesc.MaxLength = 50
            Me.columnAPCostComment.MaxLength = 536870910
            Me.columnModifiedBy.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewRiskScenariosRow() As RiskScenariosRow
            Return CType(Me.NewRow,RiskScenariosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RiskScenariosRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RiskScenariosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.RiskScenariosRowChangedEvent) Is Nothing) Then
                RaiseEvent RiskScenariosRowChanged(Me, New RiskScenariosRowChangeEvent(CType(e.Row,RiskScenariosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.RiskScenariosRowChangingEvent) Is Nothing) Then
                RaiseEvent RiskScenariosRowChanging(Me, New RiskScenariosRowChangeEvent(CType(e.Row,RiskScenariosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.RiskScenariosRowDeletedEvent) Is Nothing) Then
                RaiseEvent RiskScenariosRowDeleted(Me, New RiskScenariosRowChangeEvent(CType(e.Row,RiskScenariosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.RiskScenariosRowDeletingEvent) Is Nothing) Then
                RaiseEvent RiskScenariosRowDeleting(Me, New RiskScenariosRowChangeEvent(CType(e.Row,RiskScenariosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRiskScenariosRow(ByVal row As RiskScenariosRow)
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
            attribute2.FixedValue = "RiskScenariosDataTable"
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
    Partial Public Class RiskDeficienciesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnRiskDeficiencyID As Global.System.Data.DataColumn
        
        Private columnRiskScenarioID As Global.System.Data.DataColumn
        
        Private columnDeficiencyDescription As Global.System.Data.DataColumn
        
        Private columnModifiedDateTime As Global.System.Data.DataColumn
        
        Private columnModifiedBy As Global.System.Data.DataColumn
        
        Private columnMergeSourceRiskCode As Global.System.Data.DataColumn
        
        Private columnMergeSourceRiskDesc As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "RiskDeficiencies"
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
        Public ReadOnly Property RiskDeficiencyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiskDeficiencyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RiskScenarioIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiskScenarioID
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
        Public ReadOnly Property ModifiedDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModifiedDateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ModifiedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModifiedBy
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As RiskDeficienciesRow
            Get
                Return CType(Me.Rows(index),RiskDeficienciesRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RiskDeficienciesRowChanging As RiskDeficienciesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RiskDeficienciesRowChanged As RiskDeficienciesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RiskDeficienciesRowDeleting As RiskDeficienciesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RiskDeficienciesRowDeleted As RiskDeficienciesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddRiskDeficienciesRow(ByVal row As RiskDeficienciesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddRiskDeficienciesRow(ByVal parentRiskScenariosRowByScenarioDeficiencies As RiskScenariosRow, ByVal DeficiencyDescription As String, ByVal ModifiedDateTime As Date, ByVal ModifiedBy As String, ByVal MergeSourceRiskCode As String, ByVal MergeSourceRiskDesc As String) As RiskDeficienciesRow
            Dim rowRiskDeficienciesRow As RiskDeficienciesRow = CType(Me.NewRow,RiskDeficienciesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, DeficiencyDescription, ModifiedDateTime, ModifiedBy, MergeSourceRiskCode, MergeSourceRiskDesc}
            If (Not (parentRiskScenariosRowByScenarioDeficiencies) Is Nothing) Then
                columnValuesArray(1) = parentRiskScenariosRowByScenarioDeficiencies(0)
            End If
            rowRiskDeficienciesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRiskDeficienciesRow)
            Return rowRiskDeficienciesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByRiskDeficiencyID(ByVal RiskDeficiencyID As Integer) As RiskDeficienciesRow
            Return CType(Me.Rows.Find(New Object() {RiskDeficiencyID}),RiskDeficienciesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RiskDeficienciesDataTable = CType(MyBase.Clone,RiskDeficienciesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RiskDeficienciesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRiskDeficiencyID = MyBase.Columns("RiskDeficiencyID")
            Me.columnRiskScenarioID = MyBase.Columns("RiskScenarioID")
            Me.columnDeficiencyDescription = MyBase.Columns("DeficiencyDescription")
            Me.columnModifiedDateTime = MyBase.Columns("ModifiedDateTime")
            Me.columnModifiedBy = MyBase.Columns("ModifiedBy")
            Me.columnMergeSourceRiskCode = MyBase.Columns("MergeSourceRiskCode")
            Me.columnMergeSourceRiskDesc = MyBase.Columns("MergeSourceRiskDesc")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRiskDeficiencyID = New Global.System.Data.DataColumn("RiskDeficiencyID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiskDeficiencyID)
            Me.columnRiskScenarioID = New Global.System.Data.DataColumn("RiskScenarioID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiskScenarioID)
            Me.columnDeficiencyDescription = New Global.System.Data.DataColumn("DeficiencyDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeficiencyDescription)
            Me.columnModifiedDateTime = New Global.System.Data.DataColumn("ModifiedDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifiedDateTime)
            Me.columnModifiedBy = New Global.System.Data.DataColumn("ModifiedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifiedBy)
            Me.columnMergeSourceRiskCode = New Global.System.Data.DataColumn("MergeSourceRiskCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMergeSourceRiskCode)
            Me.columnMergeSourceRiskDesc = New Global.System.Data.DataColumn("MergeSourceRiskDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMergeSourceRiskDesc)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRiskDeficiencyID}, true))
            Me.columnRiskDeficiencyID.AutoIncrement = true
            Me.columnRiskDeficiencyID.AllowDBNull = false
            Me.columnRiskDeficiencyID.Unique = true
            Me.columnDeficiencyDescription.MaxLength = 50
            Me.columnModifiedBy.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewRiskDeficienciesRow() As RiskDeficienciesRow
            Return CType(Me.NewRow,RiskDeficienciesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RiskDeficienciesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RiskDeficienciesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.RiskDeficienciesRowChangedEvent) Is Nothing) Then
                RaiseEvent RiskDeficienciesRowChanged(Me, New RiskDeficienciesRowChangeEvent(CType(e.Row,RiskDeficienciesRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class

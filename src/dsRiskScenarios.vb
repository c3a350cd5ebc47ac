' Holds risk-scenario records in memory as a typed DataSet that wraps one table, RiskScenarios,
' whose rows expose every column as a typed property. The dataset builds the table in InitClass
' and binds its typed field to that table through InitVars. It then sets the RiskValue formula in
' InitExpressions. Constructors, Clone and the XML readers redo that binding whenever the base
' class rebuilds tables. The table raises typed row events and finds rows by the auto-numbered
' RiskScenarioID key. Both schema provider methods add the dataset schema to a schema set unless a
' matching copy is already there.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsRiskScenarios"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class dsRiskScenarios
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Typed handle to the single table, returned by the RiskScenarios property. InitClass assigns
    ''' it directly, and InitVars assigns it by looking the table up by name in the base Tables
    ''' collection. It therefore has to be refreshed after any path that replaces tables, or it
    ''' keeps pointing at a table that is no longer in this dataset. SchemaChanged refreshes it
    ''' whenever a table or relation is removed.
    ''' </summary>
    Private tableRiskScenarios As RiskScenariosDataTable
    
    ''' <summary>
    ''' Backs the overridden SchemaSerializationMode property. It starts as IncludeSchema, and
    ''' InitClass sets it to IncludeSchema again. Because it is a private field of this class, the
    ''' base clone cannot carry it over, so Clone copies it across explicitly.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds an empty dataset with the RiskScenarios table ready for rows. BeginInit and EndInit
    ''' bracket the table set-up, so the base class treats the new table, its columns and its key
    ''' constraint as one initialization. InitExpressions runs only after EndInit, and it reaches
    ''' the RiskValue column through the RiskScenarios property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One handler is shared by the Tables and Relations collections. A removal from either one
        ' makes SchemaChanged rebind the typed field, so tableRiskScenarios never keeps pointing
        ' at a table that has left the dataset.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
        ' Done last because the formula is set through the RiskScenarios property, which depends
        ' on the field that InitClass assigned above. InitClass creates the table with expressions
        ' switched off, so without this call RiskValue would have no formula.
        Me.InitExpressions
    End Sub
    
    ''' <summary>
    ''' Rebuilds the dataset from serialized data. The base call passes False for building the
    ''' schema, so this constructor builds it itself along one of two paths. In a binary payload the
    ''' base class has already restored the tables. In an XML payload the schema arrives as a string
    ''' under the XmlSchema entry, and the rows are loaded afterwards by GetSerializationData.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' In the binary format the RiskScenarios table is restored through its own serialization
        ' constructor, which already binds its column fields. InitVars(False) therefore only
        ' re-points the dataset field and skips the table's own InitVars.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            ' When the incoming data was written without its schema, the RiskValue formula is
            ' applied here. In the other mode nothing more runs in this branch before it returns.
            If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.ExcludeSchema) Then
                Me.InitExpressions
            End If
            ' Returning early keeps the XML-only steps below, which read the XmlSchema entry and
            ' call GetSerializationData, from running on binary data.
            Return
        End If
        ' The schema text is read before the mode check because both branches below need it.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' The schema is parsed into a throwaway plain DataSet first. The typed table is created
        ' from that parsed table through the Friend constructor, which copies table-level settings
        ' but no columns. The Merge below then brings in the columns and constraints, and InitVars
        ' binds the column fields to them.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' If the schema holds no table named RiskScenarios, no typed table is added. InitVars
            ' later leaves tableRiskScenarios as Nothing, and the RiskScenarios property then
            ' returns Nothing.
            If (Not (ds.Tables("RiskScenarios")) Is Nothing) Then
                MyBase.Tables.Add(New RiskScenariosDataTable(ds.Tables("RiskScenarios")))
            End If
            ' Dataset-level settings are copied one by one from the parsed DataSet, because it is
            ' a separate object whose properties Merge does not transfer to this instance.
            ' EnforceConstraints is among them, so constraint checking during the data load that
            ' follows matches the stored setting.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' PreserveChanges False lets incoming values win. MissingSchemaAction.Add creates the
            ' columns and constraints that the shell table added above does not have yet, which is
            ' what fills the typed table's schema.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            Me.InitExpressions
        End If
        ' Rows are loaded only after the schema exists on either path, so the data has columns to
        ' land in.
        Me.GetSerializationData(info, context)
        ' Handlers are attached only once the tables are in place. SchemaChanged reacts to
        ' removals only, so from here on a removed table or relation makes the typed field rebind.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Typed access to the table. It returns the cached field rather than looking the table up, so
    ''' it is Nothing if no RiskScenarios table existed when InitVars last ran.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RiskScenarios() As RiskScenariosDataTable
        Get
            Return Me.tableRiskScenarios
        End Get
    End Property
    
    ''' <summary>
    ''' Overridden so the mode is kept in this class's own field. The deserializing constructor and
    ''' ReadXmlSerializable branch on the mode they detect in the incoming data, not on this value.
    ''' The value here is what the instance itself carries, and the base class reads this property
    ''' when it serializes the dataset.
    ''' </summary>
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
    
    ''' <summary>
    ''' Shadows the base member only to hide it from designer serialization. It returns the same
    ''' MyBase.Tables object, so changes made through it still raise the CollectionChanged event
    ''' that SchemaChanged listens to.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Same pattern as Tables: it returns the base collection unchanged, and removals through it
    ''' still reach SchemaChanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' Override that the base DataSet calls to rebuild a typed instance's schema. It recreates the
    ''' table and its columns between BeginInit and EndInit. Unlike the public constructor, it
    ''' attaches no CollectionChanged handler and does not itself call InitExpressions.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Copies the schema without rows. InitVars rebinds the clone's table and column fields by name
    ''' to the tables the base clone created. InitExpressions then reapplies the RiskValue formula
    ''' on the clone. The serialization mode is copied because the base clone cannot see the private
    ''' field behind it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsRiskScenarios = CType(MyBase.Clone,dsRiskScenarios)
        cln.InitVars
        cln.InitExpressions
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False tells the component designer not to persist the Tables collection. The typed
    ''' table comes from InitClass each time an instance is built.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Same as ShouldSerializeTables, but for the Relations collection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Loads this dataset from XML through the IXmlSerializable path. If the XML carries its own
    ''' schema, this instance is reset and the XML is read into a plain DataSet. The typed table,
    ''' the settings, the columns and the rows are then taken from that DataSet, mirroring the
    ''' deserializing constructor. Otherwise ReadXml runs against the existing typed schema. Both
    ''' branches finish with InitVars so that the fields match the tables now present.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset clears the tables and relations, so the merge starts from an empty dataset and
            ' does not collide with the old RiskScenarios table. Removing that table fires
            ' SchemaChanged, which leaves tableRiskScenarios as Nothing until InitVars runs at the
            ' end of this branch.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("RiskScenarios")) Is Nothing) Then
                MyBase.Tables.Add(New RiskScenariosDataTable(ds.Tables("RiskScenarios")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Because this instance was just reset, the merge has nothing to preserve.
            ' MissingSchemaAction.Add supplies the columns and constraints that the shell table
            ' added above lacks, and the rows come across with them.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces the dataset schema as an XmlSchema object by writing it to a memory stream and
    ''' parsing it back. A Nothing encoding makes XmlTextWriter write UTF-8. A Nothing validation
    ''' handler makes XmlSchema.Read throw on a schema error instead of reporting it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The stream is rewound between writing and reading. Without this the reader would start
        ' at the end of the data and find no content.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Shorthand that rebinds both the dataset field and the table's column fields. Clone,
    ''' SchemaChanged and the XML paths use it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Looks the table up by its fixed name, RiskScenarios. If no table has that name, the field
    ''' becomes Nothing and column rebinding is skipped. Passing initTable False refreshes only the
    ''' dataset field, for the binary path where the table has already bound its own columns.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' CType returns Nothing for a missing table. It throws InvalidCastException if a table
        ' named RiskScenarios exists but is a plain DataTable rather than the typed class.
        Me.tableRiskScenarios = CType(MyBase.Tables("RiskScenarios"),RiskScenariosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRiskScenarios) Is Nothing) Then
                Me.tableRiskScenarios.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Defines the dataset schema from scratch: name, prefix, namespace, constraint enforcement,
    ''' IncludeSchema mode and one new table. The table is built with initExpressions False, so
    ''' RiskValue has no formula until the dataset's own InitExpressions runs. The public
    ''' constructor makes that call after EndInit.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsRiskScenarios"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsRiskScenarios.xsd"
        ' With constraints enforced, the table's unique key on RiskScenarioID is checked as rows
        ' are added or changed. A duplicate ID raises ConstraintException.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableRiskScenarios = New RiskScenariosDataTable(false)
        ' Adding the table raises CollectionChanged, but SchemaChanged ignores additions. The
        ' field is assigned directly on the line above instead.
        MyBase.Tables.Add(Me.tableRiskScenarios)
    End Sub
    
    ''' <summary>
    ''' Returning False keeps the designer from persisting the RiskScenarios property. Its table and
    ''' columns come from InitClass.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRiskScenarios() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Handles changes to both the Tables and Relations collections. Only removals matter: after
    ''' one, InitVars re-resolves the table field, which becomes Nothing if the RiskScenarios table
    ''' itself was removed. Additions and refreshes are ignored, so a table added later under that
    ''' name stays unbound until something else calls InitVars.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider named in the class's XmlSchemaProvider attribute. It returns a complex type
    ''' whose content is a single wildcard element in this dataset's namespace, so the typed dataset
    ''' appears as open content. It also registers the full dataset schema in xs. A new
    ''' dsRiskScenarios is created only to read its namespace and serialize its schema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsRiskScenarios = New dsRiskScenarios()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' If xs already holds schemas for that target namespace, each one is serialized and
        ' compared with this dataset's schema. A match returns without adding anything, so
        ' repeated calls with the same set do not add the schema twice.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' s1 is written once. s2 is emptied with SetLength(0) and refilled for every
                ' candidate schema, so one buffer serves the whole loop.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Length is compared first as a cheap filter, and candidates of a different
                    ' size are skipped without reading any bytes. For example, a 1200-byte
                    ' candidate against this 1180-byte schema moves straight on to the next one.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' The loop body is empty; all the work happens in the condition. Each pass
                        ' calls ReadByte on both streams, advancing each by one byte. The walk
                        ' stops at the end of s1 or at the first pair of bytes that differ.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 counts as a match. The wrapper type is returned
                        ' and xs is left unchanged. The Finally block still runs on this early
                        ' return.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Finally runs on the early return, on normal exit and on exceptions thrown by
                ' Write, so both memory streams are closed on every path out of the Try.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when xs held nothing for this namespace or no candidate matched. The schema is
        ' added, and the same wrapper type is returned in both cases.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Sets the RiskValue formula to the product of ProbabilityValue and ConsequenceValue. It goes
    ''' through the RiskScenarios property, so tableRiskScenarios must already be bound. Example:
    ''' probability 3 and consequence 4 give RiskValue 12. If either factor is DBNull, the computed
    ''' value is DBNull as well.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitExpressions()
        Me.RiskScenarios.RiskValueColumn.Expression = "ProbabilityValue*ConsequenceValue"
    End Sub
    
    ''' <summary>
    ''' Signature shared by the table's four typed row events. The second argument carries the row,
    ''' already cast to RiskScenariosRow, together with the DataRowAction from the base event.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub RiskScenariosRowChangeEventHandler(ByVal sender As Object, ByVal e As RiskScenariosRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class RiskScenariosDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The table keeps one DataColumn field per column, 22 in all, so the typed properties
        ''' avoid name lookups. InitClass creates the columns in a fixed order, and that order is
        ''' the ItemArray order the AddRiskScenariosRow overloads depend on. InitVars rebinds the
        ''' fields by name after cloning or deserialization. RiskScenarioID is the auto-numbered
        ''' primary key.
        ''' </summary>
        Private columnRiskScenarioID As Global.System.Data.DataColumn
        
        Private columnRiskAssessmentID As Global.System.Data.DataColumn
        
        Private columnScenarioDescription As Global.System.Data.DataColumn
        
        Private columnScenarioLine As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Stored as a 16-bit Short. Together with ConsequenceValue it feeds the RiskValue
        ''' expression.
        ''' </summary>
        Private columnProbabilityValue As Global.System.Data.DataColumn
        
        Private columnConsequenceValue As Global.System.Data.DataColumn
        
        Private columnConsequenceDescription As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Computed column: read-only, and filled from ProbabilityValue*ConsequenceValue once a
        ''' formula has been set. It is declared as Integer. Example: factors 2 and 5 give 10.
        ''' </summary>
        Private columnRiskValue As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' UseInStep1 to UseInStep6 are six Integer columns with the same shape. Each has a typed
        ''' row property, an Is...Null test and a Set...Null method.
        ''' </summary>
        Private columnUseInStep1 As Global.System.Data.DataColumn
        
        Private columnUseInStep2 As Global.System.Data.DataColumn
        
        Private columnUseInStep3 As Global.System.Data.DataColumn
        
        Private columnUseInStep4 As Global.System.Data.DataColumn
        
        Private columnUseInStep5 As Global.System.Data.DataColumn
        
        Private columnUseInStep6 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column limited to 20 characters; the companion MergeSourceRiskDesc allows 50.
        ''' </summary>
        Private columnMergeSourceRiskCode As Global.System.Data.DataColumn
        
        Private columnMergeSourceRiskDesc As Global.System.Data.DataColumn
        
        Private columnSentToActPlan As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' APCost and APDamageCost are Integer columns; APCostComment holds text alongside them.
        ''' </summary>
        Private columnAPCost As Global.System.Data.DataColumn
        
        Private columnAPCostComment As Global.System.Data.DataColumn
        
        Private columnAPDamageCost As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Date column. No method in this file fills it when a row changes, so it holds whatever
        ''' the caller or the loader wrote.
        ''' </summary>
        Private columnModifiedDateTime As Global.System.Data.DataColumn
        
        Private columnModifiedBy As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Parameterless form, used by CreateInstance. It passes False, so the table starts without
        ''' the RiskValue formula.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        ''' <summary>
        ''' Names the table RiskScenarios and builds its columns and key constraint between
        ''' BeginInit and EndInit. The RiskValue formula is set only when initExpressions is True.
        ''' The dataset passes False and sets the formula itself after its own EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "RiskScenarios"
            Me.BeginInit
            Me.InitClass
            If (initExpressions = true) Then
                Me.InitExpressions
            End If
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Creates an empty typed shell that matches a table read from a schema. It copies the
        ''' name, the prefix and the minimum capacity. Case sensitivity, locale and namespace are
        ''' copied only where the source table differs from its DataSet; otherwise this table
        ''' inherits them from the dataset it joins. No columns are created here, because the
        ''' callers' Merge supplies them. The source table must belong to a DataSet, since
        ''' table.DataSet is read without a check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their names rather than as objects. Example: a table with
            ' locale en-US inside a dataset using fr-FR keeps en-US. A table whose locale matches
            ' its dataset's is left to inherit the locale.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base class restores the columns and rows from the serialized data. InitClass does
        ''' not run on this path, so InitVars binds the column fields to the restored columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Every ...Column property returns its cached field. The field is Nothing until InitClass
        ''' or InitVars has bound it. Row properties use these accessors on every read and write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RiskScenarioIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiskScenarioID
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
        Public ReadOnly Property ScenarioDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScenarioDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ScenarioLineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScenarioLine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProbabilityValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProbabilityValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ConsequenceValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsequenceValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ConsequenceDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsequenceDescription
            End Get
        End Property
        
        ''' <summary>
        ''' Both the dataset's and the table's InitExpressions set the RiskValue formula through
        ''' this accessor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RiskValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiskValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UseInStep1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseInStep1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UseInStep2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseInStep2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UseInStep3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseInStep3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UseInStep4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseInStep4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UseInStep5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseInStep5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UseInStep6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseInStep6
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SentToActPlanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSentToActPlan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property APCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property APCostCommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPCostComment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property APDamageCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPDamageCost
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
        
        ''' <summary>
        ''' Same as Rows.Count. It includes rows marked Deleted, which stay in Rows until their
        ''' deletion is accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the base row at the given index. The cast always holds, because NewRowFromBuilder
        ''' makes every row of this table a RiskScenariosRow. An index outside 0 to Count-1 throws
        ''' from the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As RiskScenariosRow
            Get
                Return CType(Me.Rows(index),RiskScenariosRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events mirror the base row events. The On... overrides below raise them
        ''' after the base handling, and only when a handler is attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RiskScenariosRowChanging As RiskScenariosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RiskScenariosRowChanged As RiskScenariosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RiskScenariosRowDeleting As RiskScenariosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RiskScenariosRowDeleted As RiskScenariosRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row, normally one made by NewRiskScenariosRow on this table. A row that belongs
        ''' to another table is refused by Rows.Add. A duplicate RiskScenarioID breaks the primary
        ''' key and throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddRiskScenariosRow(ByVal row As RiskScenariosRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a row from every value except the ID. Slot 0 of the array is Nothing, so
        ''' the auto-increment column keeps the number that NewRow assigned. With the default seed 0
        ''' and step 1, after rows 0 and 1 the next call yields RiskScenarioID 2. This overload puts
        ''' its RiskValue argument into slot 7, the computed column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddRiskScenariosRow( _
                    ByVal RiskAssessmentID As Integer,  _
                    ByVal ScenarioDescription As String,  _
                    ByVal ScenarioLine As String,  _
                    ByVal ProbabilityValue As Short,  _
                    ByVal ConsequenceValue As Short,  _
                    ByVal ConsequenceDescription As String,  _
                    ByVal RiskValue As Integer,  _
                    ByVal UseInStep1 As Integer,  _
                    ByVal UseInStep2 As Integer,  _
                    ByVal UseInStep3 As Integer,  _
                    ByVal UseInStep4 As Integer,  _
                    ByVal UseInStep5 As Integer,  _
                    ByVal UseInStep6 As Integer,  _
                    ByVal MergeSourceRiskCode As String,  _
                    ByVal MergeSourceRiskDesc As String,  _
                    ByVal SentToActPlan As Integer,  _
                    ByVal APCost As Integer,  _
                    ByVal APCostComment As String,  _
                    ByVal APDamageCost As Integer,  _
                    ByVal ModifiedDateTime As Date,  _
                    ByVal ModifiedBy As String) As RiskScenariosRow
            Dim rowRiskScenariosRow As RiskScenariosRow = CType(Me.NewRow,RiskScenariosRow)
            ' The array has 22 entries, one per column, in InitClass order. Adding or reordering a
            ' column there means updating this array in step. Otherwise values land in the wrong
            ' columns, and an array longer than the column count makes the ItemArray assignment
            ' throw.
            Dim columnValuesArray() As Object = New Object() {Nothing, RiskAssessmentID, ScenarioDescription, ScenarioLine, ProbabilityValue, ConsequenceValue, ConsequenceDescription, RiskValue, UseInStep1, UseInStep2, UseInStep3, UseInStep4, UseInStep5, UseInStep6, MergeSourceRiskCode, MergeSourceRiskDesc, SentToActPlan, APCost, APCostComment, APDamageCost, ModifiedDateTime, ModifiedBy}
            rowRiskScenariosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRiskScenariosRow)
            Return rowRiskScenariosRow
        End Function
        
        ''' <summary>
        ''' Same as the previous overload except that slot 7 is Nothing, so RiskValue is left for
        ''' the expression to compute. Example: ProbabilityValue 2 and ConsequenceValue 5 give an
        ''' added row whose RiskValue reads 10.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddRiskScenariosRow( _
                    ByVal RiskAssessmentID As Integer,  _
                    ByVal ScenarioDescription As String,  _
                    ByVal ScenarioLine As String,  _
                    ByVal ProbabilityValue As Short,  _
                    ByVal ConsequenceValue As Short,  _
                    ByVal ConsequenceDescription As String,  _
                    ByVal UseInStep1 As Integer,  _
                    ByVal UseInStep2 As Integer,  _
                    ByVal UseInStep3 As Integer,  _
                    ByVal UseInStep4 As Integer,  _
                    ByVal UseInStep5 As Integer,  _
                    ByVal UseInStep6 As Integer,  _
                    ByVal MergeSourceRiskCode As String,  _
                    ByVal MergeSourceRiskDesc As String,  _
                    ByVal SentToActPlan As Integer,  _
                    ByVal APCost As Integer,  _
                    ByVal APCostComment As String,  _
                    ByVal APDamageCost As Integer,  _
                    ByVal ModifiedDateTime As Date,  _
                    ByVal ModifiedBy As String) As RiskScenariosRow
            Dim rowRiskScenariosRow As RiskScenariosRow = CType(Me.NewRow,RiskScenariosRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, RiskAssessmentID, ScenarioDescription, ScenarioLine, ProbabilityValue, ConsequenceValue, ConsequenceDescription, Nothing, UseInStep1, UseInStep2, UseInStep3, UseInStep4, UseInStep5, UseInStep6, MergeSourceRiskCode, MergeSourceRiskDesc, SentToActPlan, APCost, APCostComment, APDamageCost, ModifiedDateTime, ModifiedBy}
            rowRiskScenariosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRiskScenariosRow)
            Return rowRiskScenariosRow
        End Function
        
        ''' <summary>
        ''' Searches through the primary key that the unique constraint in InitClass declares, and
        ''' returns Nothing when no row has the given ID. Rows.Find throws
        ''' MissingPrimaryKeyException on a table without a primary key, so this lookup relies on
        ''' that constraint staying marked as primary.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByRiskScenarioID(ByVal RiskScenarioID As Integer) As RiskScenariosRow
            Return CType(Me.Rows.Find(New Object() {RiskScenarioID}),RiskScenariosRow)
        End Function
        
        ''' <summary>
        ''' Lets For Each run over the table directly. Items come from Rows and are typed as Object,
        ''' so loops need a cast to RiskScenariosRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base clone copies the schema without rows. InitVars then rebinds the clone's column
        ''' fields by name to the columns the cloned table ends up with.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RiskScenariosDataTable = CType(MyBase.Clone,RiskScenariosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Called by the base class whenever it needs a fresh table of the same type, for example
        ''' when cloning. It goes through New(), so the instance starts without the RiskValue
        ''' formula.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RiskScenariosDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds every column field by name. A name missing from Columns leaves its field
        ''' Nothing, and the row properties that index by that field then throw.
        ''' </summary>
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
            Me.columnRiskValue = MyBase.Columns("RiskValue")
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
            Me.columnAPDamageCost = MyBase.Columns("APDamageCost")
            Me.columnModifiedDateTime = MyBase.Columns("ModifiedDateTime")
            Me.columnModifiedBy = MyBase.Columns("ModifiedBy")
        End Sub
        
        ''' <summary>
        ''' Adds the columns in the order that fixes ItemArray positions, then declares the key and
        ''' the column rules. Every column uses MappingType.Element, so in XML each value is written
        ''' as a child element of its row.
        ''' </summary>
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
            Me.columnRiskValue = New Global.System.Data.DataColumn("RiskValue", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiskValue)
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
            Me.columnAPCost = New Global.System.Data.DataColumn("APCost", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPCost)
            Me.columnAPCostComment = New Global.System.Data.DataColumn("APCostComment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPCostComment)
            Me.columnAPDamageCost = New Global.System.Data.DataColumn("APDamageCost", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPDamageCost)
            Me.columnModifiedDateTime = New Global.System.Data.DataColumn("ModifiedDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifiedDateTime)
            Me.columnModifiedBy = New Global.System.Data.DataColumn("ModifiedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifiedBy)
            ' The third argument, True, makes this unique constraint the table's primary key,
            ' which FindByRiskScenarioID relies on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRiskScenarioID}, true))
            ' AutoIncrement numbers new rows from the default seed 0 in steps of 1. The first
            ' three new rows get 0, 1 and 2.
            Me.columnRiskScenarioID.AutoIncrement = true
            ' Together with AutoIncrement, this means every row carries an ID. This is why the
            ' row's RiskScenarioID getter has no DBNull handling.
            Me.columnRiskScenarioID.AllowDBNull = false
            Me.columnRiskScenarioID.Unique = true
            ' Length limits are checked when a value is assigned. For example, a five-character
            ' ScenarioLine such as ABCDE is refused because that column allows 4 characters.
            Me.columnScenarioDescription.MaxLength = 50
            Me.columnScenarioLine.MaxLength = 4
            Me.columnConsequenceDescription.MaxLength = 536870910
            ' Marked read-only because its value comes from the ProbabilityValue*ConsequenceValue
            ' expression rather than from ordinary writes.
            Me.columnRiskValue.ReadOnly = true
            Me.columnMergeSourceRiskCode.MaxLength = 20
            Me.columnMergeSourceRiskDesc.MaxLength = 50
            Me.columnAPCostComment.MaxLength = 536870910
            Me.columnModifiedBy.MaxLength = 10
        End Sub
        
        ''' <summary>
        ''' Creates a detached row with this table's schema and the next auto-increment ID. The row
        ''' is not in Rows until it is passed to AddRiskScenariosRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewRiskScenariosRow() As RiskScenariosRow
            Return CType(Me.NewRow,RiskScenariosRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow calls this. That is how every row of the table becomes a
        ''' RiskScenariosRow, and why the casts in Item and NewRiskScenariosRow hold.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RiskScenariosRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row type this table produces, matching what NewRowFromBuilder
        ''' creates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RiskScenariosRow)
        End Function
        
        ''' <summary>
        ''' Same formula as the dataset's InitExpressions. Within this class it runs only from
        ''' New(True).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitExpressions()
            Me.RiskValueColumn.Expression = "ProbabilityValue*ConsequenceValue"
        End Sub
        
        ''' <summary>
        ''' Base processing runs first. The typed event is then raised with the row cast to
        ''' RiskScenariosRow and the same action, for example Add or Change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' RiskScenariosRowChangedEvent is the hidden backing field that Visual Basic creates
            ' for the event. Checking it for Nothing avoids building an argument object when no
            ' handler is attached.
            If (Not (Me.RiskScenariosRowChangedEvent) Is Nothing) Then
                RaiseEvent RiskScenariosRowChanged(Me, New RiskScenariosRowChangeEvent(CType(e.Row,RiskScenariosRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before a proposed change is applied, following the same pattern as OnRowChanged:
        ''' base first, then the typed event only when there are subscribers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.RiskScenariosRowChangingEvent) Is Nothing) Then
                RaiseEvent RiskScenariosRowChanging(Me, New RiskScenariosRowChangeEvent(CType(e.Row,RiskScenariosRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after a row has been marked Deleted. Reading its current values through the typed
        ''' properties then throws, because a deleted row has no current version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.RiskScenariosRowDeletedEvent) Is Nothing) Then
                RaiseEvent RiskScenariosRowDeleted(Me, New RiskScenariosRowChangeEvent(CType(e.Row,RiskScenariosRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the deletion takes effect, while the row's values can still be read
        ''' through its typed properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.RiskScenariosRowDeletingEvent) Is Nothing) Then
                RaiseEvent RiskScenariosRowDeleting(Me, New RiskScenariosRowChangeEvent(CType(e.Row,RiskScenariosRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once, like calling Delete and then
        ''' accepting that one change. No Deleted row remains for a later save to act on. The row's
        ''' own Delete method is the way to keep a pending deletion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRiskScenariosRow(ByVal row As RiskScenariosRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for the table's XmlSchemaProvider attribute. The returned type has two
        ''' wildcard particles. The first accepts zero or more elements from the XML Schema
        ''' namespace; the second requires one element from the diffgram namespace. Both are
        ''' validated laxly. Two fixed attributes record the dataset namespace and the table type
        ''' name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset is built only to read its namespace and to serialize its schema
            ' further down.
            Dim ds As dsRiskScenarios = New dsRiskScenarios()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how the schema object model expresses an unbounded maxOccurs, so
            ' any number of schema elements may appear.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 makes the diffgram element required. MaxOccurs keeps its default of 1.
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
            ' Same duplicate check as GetTypedDataSetSchema. Each existing schema for the
            ' namespace is serialized and compared byte by byte with this one, and a match returns
            ' before anything is added.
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
                        ' Example: if a stored schema serializes to 2048 bytes and this one to
                        ' 2050, the lengths differ and no bytes are read for that candidate.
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
                    ' Runs on the early return, on normal exit and on exceptions, so both streams
                    ' are closed on every path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no matching schema was found or xs had none for the namespace. The
            ' dataset schema is added and the wrapper type returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class RiskScenariosRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Each row caches its owning table once, in the constructor. Every typed property reaches
        ''' its column object through this field rather than by a name lookup.
        ''' </summary>
        Private tableRiskScenarios As RiskScenariosDataTable
        
        ''' <summary>
        ''' Only the table creates rows, through NewRowFromBuilder. The builder links the row to its
        ''' table in the base constructor, so Me.Table is already set when it is cast and cached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRiskScenarios = CType(Me.Table,RiskScenariosDataTable)
        End Sub
        
        ''' <summary>
        ''' Unlike the other getters, this one has no DBNull guard, because the column forbids
        ''' DBNull and auto-increments. For a row already in the table, setting an ID that another
        ''' row uses breaks the primary key and throws.
        ''' </summary>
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
        
        ''' <summary>
        ''' This is the pattern for every nullable getter below. The raw value is cast to the
        ''' property type. DBNull cannot be cast, so the InvalidCastException is caught and rethrown
        ''' as StrongTypingException naming the column and the table. Call IsRiskAssessmentIDNull
        ''' first when the value may be absent. Setters write straight into the column.
        ''' </summary>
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
        
        ''' <summary>
        ''' A string longer than 50 characters is refused on assignment by the column's MaxLength.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ScenarioDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableRiskScenarios.ScenarioDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ScenarioDescription' in table 'RiskScenarios' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableRiskScenarios.ScenarioDescriptionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Limited to 4 characters: a value like A1 is accepted, and A1234 is refused.
        ''' </summary>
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
        
        ''' <summary>
        ''' Changing this value makes the expression recompute RiskValue. Example: with
        ''' ConsequenceValue 5, moving ProbabilityValue from 2 to 3 moves RiskValue from 10 to 15.
        ''' </summary>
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
        
        ''' <summary>
        ''' Second factor of RiskValue. Clearing it with SetConsequenceValueNull makes RiskValue
        ''' DBNull too, and the RiskValue getter then throws.
        ''' </summary>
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
        
        ''' <summary>
        ''' Allows up to 536870910 characters, the limit set in InitClass, and throws
        ''' StrongTypingException when DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsequenceDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableRiskScenarios.ConsequenceDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsequenceDescription' in table 'RiskScenarios' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiskScenarios.ConsequenceDescriptionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads the computed product. It throws StrongTypingException when either factor is
        ''' DBNull, since the product is then DBNull. Check IsRiskValueNull before reading rows
        ''' whose factors may be missing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RiskValue() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRiskScenarios.RiskValueColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RiskValue' in table 'RiskScenarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiskScenarios.RiskValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The six UseInStep properties share the Integer pattern. Each throws
        ''' StrongTypingException on DBNull and has matching Is...Null and Set...Null methods
        ''' further down.
        ''' </summary>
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
        
        ''' <summary>
        ''' Limited to 20 characters on assignment. It throws StrongTypingException when the column
        ''' holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MergeSourceRiskCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableRiskScenarios.MergeSourceRiskCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MergeSourceRiskCode' in table 'RiskScenarios' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableRiskScenarios.MergeSourceRiskCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Limited to 50 characters on assignment, the same limit as ScenarioDescription.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MergeSourceRiskDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableRiskScenarios.MergeSourceRiskDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MergeSourceRiskDesc' in table 'RiskScenarios' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableRiskScenarios.MergeSourceRiskDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer column with no length or range rule. Only DBNull makes the getter throw.
        ''' </summary>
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
        
        ''' <summary>
        ''' Integer column. Like APDamageCost it has no range rule, so negative amounts are stored
        ''' as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property APCost() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRiskScenarios.APCostColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'APCost' in table 'RiskScenarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiskScenarios.APCostColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text column with the 536870910-character limit set in InitClass. It throws
        ''' StrongTypingException when DBNull.
        ''' </summary>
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
        Public Property APDamageCost() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRiskScenarios.APDamageCostColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'APDamageCost' in table 'RiskScenarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiskScenarios.APDamageCostColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date column. The getter throws StrongTypingException when no date has been stored, so
        ''' check IsModifiedDateTimeNull first.
        ''' </summary>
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
        
        ''' <summary>
        ''' Limited to 10 characters on assignment. A longer value is refused by the column.
        ''' </summary>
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
        
        ''' <summary>
        ''' Each Is...Null function reports DBNull through the base IsNull for its column. Callers
        ''' use it to avoid the StrongTypingException that the matching getter throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRiskAssessmentIDNull() As Boolean
            Return Me.IsNull(Me.tableRiskScenarios.RiskAssessmentIDColumn)
        End Function
        
        ''' <summary>
        ''' Each Set...Null method stores Convert.DBNull. Since the typed setters take non-nullable
        ''' types, this is how the typed API clears a value.
        ''' </summary>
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
        
        ''' <summary>
        ''' When this returns True, IsRiskValueNull returns True as well, because the expression
        ''' yields DBNull for a missing factor.
        ''' </summary>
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
        
        ''' <summary>
        ''' True whenever either ProbabilityValue or ConsequenceValue is DBNull, and also while no
        ''' formula has been set on the column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRiskValueNull() As Boolean
            Return Me.IsNull(Me.tableRiskScenarios.RiskValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRiskValueNull()
            Me(Me.tableRiskScenarios.RiskValueColumn) = Global.System.Convert.DBNull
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
        Public Function IsAPDamageCostNull() As Boolean
            Return Me.IsNull(Me.tableRiskScenarios.APDamageCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAPDamageCostNull()
            Me(Me.tableRiskScenarios.APDamageCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True for rows added without a ModifiedDateTime value. The getter throws on such
        ''' rows, so check this first.
        ''' </summary>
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
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class RiskScenariosRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row and action are set once in the constructor and exposed read-only. Handlers therefore
        ''' receive the row already typed as RiskScenariosRow.
        ''' </summary>
        Private eventRow As RiskScenariosRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The table's On... overrides create one instance per raised event, passing the base
        ''' event's row, cast to the typed row, and its action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As RiskScenariosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As RiskScenariosRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The DataRowAction from the base event, such as Add, Change or Delete, tells handlers
        ''' what happened to the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class

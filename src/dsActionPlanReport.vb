Option Strict Off
Option Explicit On

''' <summary>
''' A typed DataSet holding one table, ActionPlanLines, and no relations. Construction,
''' deserialization, XML reading and cloning all end with the typed table in the collection and its
''' cached fields bound to that table's columns. If any of these paths leaves a plain DataTable
''' under that name, the typed properties stop working.
''' </summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsActionPlanReport"),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema")>  _
Public Class dsActionPlanReport
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the one table. InitClass and InitVars bind it, and SchemaChanged clears
    ''' it when the table is removed.
    ''' </summary>
    Private tableActionPlanLines As ActionPlanLinesDataTable
    
    ''' <summary>
    ''' The default is IncludeSchema, so serialized data carries its schema and the deserialization
    ''' constructor can rebuild the typed table from it.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds a new empty set with the fixed schema. After this constructor, ActionPlanLines refers
    ''' to a table that holds all 33 columns from the table's InitClass and no rows.
    ''' GetTypedDataSetSchema and GetTypedTableSchema also create instances this way, only to read
    ''' the namespace and schema. Any change to InitClass therefore changes what those two methods
    ''' publish as well as what new sets contain.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket the schema setup, so the table is added as one
        ' initialization step.
        Me.BeginInit
        ' InitClass runs while the set is still between BeginInit and EndInit, and before any
        ' handler is attached, so adding the table cannot reach SchemaChanged. The cached table
        ' field is assigned directly inside InitClass rather than through InitVars.
        Me.InitClass
        ' Attached after InitClass. SchemaChanged reacts only to removals, where it rebinds the
        ' cached table field.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        ' Relations gets the same handler. The set defines no relations, so this matters only if
        ' calling code adds a relation and later removes it. That removal then rebinds the table
        ' field and its column fields exactly as a table removal would, because SchemaChanged does
        ' not check which collection raised the event.
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Rebuilds a set from a SerializationInfo by one of three routes. A binary payload is already
    ''' restored by the base constructor and only needs its fields bound. A payload with an included
    ''' schema is rebuilt by wrapping the schema's table in the typed class and merging in its
    ''' columns. Any other payload has its schema text read straight into this instance. The two
    ''' non-binary routes load the rows afterwards through GetSerializationData, and handlers are
    ''' attached on every route.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passing False keeps the base constructor from building the schema itself. This
        ' constructor rebuilds it from the serialized data in one of the two ways below.
        MyBase.New(info, context, false)
        ' In binary form the base constructor has already restored the tables, columns and rows.
        ' Only the cached table field still needs binding.
        If (Me.IsBinarySerialized(info, context) = true) Then
            ' False skips the table's own InitVars, because the table's deserialization
            ' constructor has already bound its column fields.
            Me.InitVars(false)
            ' The handlers are attached inside the binary branch because the Return below skips
            ' the attachment at the end of the constructor. Without this, removing the table from
            ' a binary-deserialized set would leave ActionPlanLines pointing at a table that no
            ' longer belongs to the set.
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            ' Returning here keeps the binary path from reading the "XmlSchema" entry and loading
            ' the data a second time.
            Return
        End If
        ' The schema travels as XML text under the "XmlSchema" key. Both branches below need it
        ' before any rows can be loaded.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' When the schema is included, it is first read into a plain DataSet. Its table can then
        ' be wrapped in the typed table class instead of arriving as a plain DataTable.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' A separate plain DataSet receives the parsed schema, so this instance is not changed
            ' until the typed table can be put in place ahead of the Merge.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' The schema string is parsed in memory through a StringReader. If the text is not a
            ' readable XML schema, ReadXmlSchema throws and the constructor fails before anything
            ' is added to this set.
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' If the schema has no "ActionPlanLines" table, nothing is added, and the
            ' ActionPlanLines property stays Nothing after InitVars.
            If (Not (ds.Tables("ActionPlanLines")) Is Nothing) Then
                ' The typed table must be in the collection before Merge runs. Otherwise Merge
                ' adds a plain DataTable of that name, and the cast in InitVars throws
                ' InvalidCastException.
                MyBase.Tables.Add(New ActionPlanLinesDataTable(ds.Tables("ActionPlanLines")))
            End If
            ' These settings come from the schema that was read, not from InitClass, so a payload
            ' written with other values keeps them.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            ' EnforceConstraints comes from the payload before GetSerializationData loads the rows
            ' further down. Those rows are therefore loaded under the incoming setting, not under
            ' the True that InitClass would have set.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add copies the columns of the schema table into the
            ' typed table. The constructor used above gave that table its settings but no columns.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Binds the table field and its column fields to the columns Merge just created. Until
            ' this runs, every typed row property would use Nothing columns.
            Me.InitVars
        Else
            ' Without an included schema, the schema text is read straight into this instance.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Rows are loaded only after the schema exists, so every value has a column to land in.
        Me.GetSerializationData(info, context)
        ' Handlers are attached last, so building the schema above cannot trigger SchemaChanged
        ' part-way through.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        ' Me.Relations resolves to the shadowing property, which returns the same base collection,
        ' so the handlers watch the same two collections as in the other constructors.
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Typed entry point to the one table. It returns the cached field rather than looking the
    ''' table up by name, so it reflects the state left by the last InitClass or InitVars call.
    ''' Content visibility tells the designer to serialize the table's contents rather than the
    ''' reference, and Browsable(false) keeps the property out of the property grid.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ActionPlanLines() As ActionPlanLinesDataTable
        Get
            Return Me.tableActionPlanLines
        End Get
    End Property
    
    ''' <summary>
    ''' Overridden so that the mode lives in this class's private field. InitClass writes
    ''' IncludeSchema through this setter, and Clone copies the value to its result through the same
    ''' setter. The Browsable and Visible attributes let the designer show the mode and persist it.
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
    ''' Shadows the base Tables property rather than overriding it, so code that holds the set as a
    ''' plain DataSet calls the base property directly. Both give the same collection; the attribute
    ''' only controls what the designer writes out.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            ' Hidden from designer serialization; returns the same collection as the base
            ' property.
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Same pattern as Tables: the property is hidden from designer serialization and returns the
    ''' base collection, which stays empty unless calling code adds a relation.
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
    ''' Schema setup for an instance created without it, reached from the DataSet base class. Unlike
    ''' the default constructor, it attaches no SchemaChanged handlers, so on such an instance a
    ''' later table removal does not rebind the cached field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' Lets the base class rebuild the fixed schema on an instance that was created without it.
        Me.BeginInit
        ' InitClass adds a new table named ActionPlanLines, so this must run on an instance whose
        ' Tables collection does not already hold one. The collection rejects a second table with
        ' the same name and namespace by throwing DuplicateNameException.
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Returns a copy that has the same schema and no rows; Copy is the method that also carries
    ''' data. The result is typed as DataSet, so callers must cast it to dsActionPlanReport to reach
    ''' ActionPlanLines.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base Clone copies the schema into a new dsActionPlanReport. InitVars then binds the
        ' copy's own table instead of leaving the field from construction.
        Dim cln As dsActionPlanReport = CType(MyBase.Clone,dsActionPlanReport)
        cln.InitVars
        ' The mode lives in a private field of this class, so it is copied explicitly. Otherwise
        ' the copy keeps whatever its own construction set.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False keeps the designer from writing out the Tables collection, because InitClass
    ''' rebuilds the schema on every construction.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Same for Relations; this set defines none.
        Return false
    End Function
    
    ''' <summary>
    ''' Called when the set is read through its IXmlSerializable implementation. It follows the same
    ''' order of steps as the deserialization constructor but reads from an XmlReader. Here the rows
    ''' travel with the schema through the plain DataSet and Merge, not through
    ''' GetSerializationData.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' The path is chosen by whether the incoming XML carries its own inline schema.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset drops the current tables, so the typed table added below is the only
            ' "ActionPlanLines" in the set. The removal also fires SchemaChanged, which clears the
            ' cached field until InitVars runs again.
            Me.Reset
            ' The plain DataSet starts with no tables, so ReadXml builds its tables from the
            ' inline schema in the reader and then loads the rows into them.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' The plain DataSet takes both the inline schema and the rows from the reader.
            ds.ReadXml(reader)
            ' If the inline schema has no ActionPlanLines table, no typed table is added. Merge
            ' below then copies whatever tables were read as plain DataTables, and ActionPlanLines
            ' is Nothing after InitVars.
            If (Not (ds.Tables("ActionPlanLines")) Is Nothing) Then
                ' Same order as in the deserialization constructor: the typed table goes in first,
                ' then Merge fills in its columns.
                MyBase.Tables.Add(New ActionPlanLinesDataTable(ds.Tables("ActionPlanLines")))
            End If
            ' These six settings come from the plain DataSet, so the name, prefix, namespace,
            ' locale, case rule and constraint flag all follow the incoming XML rather than
            ' InitClass.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Unlike the deserialization path, this Merge also brings across the rows that ReadXml
            ' loaded into the plain DataSet.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Rebinds the cached table field, which Reset cleared, and the table's column fields,
            ' which are still Nothing because the wrapping constructor creates no columns. Merge
            ' has created the columns by this point, so the lookups by name find them.
            Me.InitVars
        Else
            ' Without an inline schema, the XML is read against the schema this instance already
            ' has, and InitVars then rebinds the fields.
            Me.ReadXml(reader)
            ' The typed table is not replaced on this path, because ReadXml loads into the
            ' existing schema. InitVars still runs so that the fields match whatever table ReadXml
            ' leaves under the name.
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Serializes this instance's current schema into an XmlSchema object. Both schema provider
    ''' methods call it on a fresh instance, so they publish the fixed schema from InitClass, never
    ''' a change made to a live set.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' The schema is written out and read back to turn the DataSet's schema into an XmlSchema
        ' object.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        ' A Nothing encoding makes the writer use UTF-8 and omit the encoding declaration.
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The stream must be rewound; reading from its end position would find no document.
        stream.Position = 0
        ' With Nothing as the validation handler, XmlSchema.Read throws on a schema error instead
        ' of reporting it through a callback.
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Convenience overload that always passes True. Clone, ReadXmlSerializable, SchemaChanged and
    ''' the schema-included branch of the deserialization constructor use this overload.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' The default overload also rebinds the table's column fields, which is needed after
        ' Clone, Merge or ReadXml.
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Rebinds the set's cached table field by name. When initTable is True, it also has the table
    ''' rebind its own column fields. InitClass sets the field directly; every other path shown that
    ''' may change the table in the collection refreshes the field through this method.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' CType throws InvalidCastException if a plain DataTable named "ActionPlanLines" sits in
        ' the collection. If there is no such table, the field becomes Nothing.
        Me.tableActionPlanLines = CType(MyBase.Tables("ActionPlanLines"),ActionPlanLinesDataTable)
        ' initTable is False only right after binary deserialization, where the table has already
        ' bound its own column fields.
        If (initTable = true) Then
            If (Not (Me.tableActionPlanLines) Is Nothing) Then
                ' The table's InitVars looks up each of its 33 columns by name, so a table that
                ' arrived with different column names ends up with those fields set to Nothing.
                Me.tableActionPlanLines.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Fixed schema setup for a newly constructed set. It sets the set-level names, the constraint
    ''' flag and the serialization mode, then adds one ActionPlanLinesDataTable whose default
    ''' constructor creates all 33 columns. It is called from the default constructor and from
    ''' InitializeDerivedDataSet, both times between BeginInit and EndInit.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        ' The name and namespace become the XML root and the schema target namespace. XML written
        ' with other values does not map onto this table.
        Me.DataSetName = "dsActionPlanReport"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsActionPlanReport.xsd"
        ' Constraint checks stay on for every instance built through InitClass. Deserialized or
        ' read instances take the value from the incoming schema instead.
        Me.EnforceConstraints = true
        ' Goes through the overriding property into the private field that Clone later copies to
        ' its result.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The cached field and the collection must refer to the same instance. InitVars restores
        ' that link after anything replaces the table.
        Me.tableActionPlanLines = New ActionPlanLinesDataTable()
        MyBase.Tables.Add(Me.tableActionPlanLines)
    End Sub
    
    ''' <summary>
    ''' Although it is Private, the designer still finds this method, because it looks up a
    ''' ShouldSerialize method matching the property name through reflection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeActionPlanLines() As Boolean
        ' Same reason for the typed table property.
        Return false
    End Function
    
    ''' <summary>
    ''' Handler shared by Tables.CollectionChanged and Relations.CollectionChanged. It ignores the
    ''' sender and the element that changed, so a removal in either collection triggers the same
    ''' full rebind. The Add and Refresh actions do nothing here.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals cause a rebind. After a table is removed, InitVars looks it up by name
        ' again, so ActionPlanLines returns Nothing instead of a table that no longer belongs to
        ' this set. A table added later is not picked up until InitVars runs.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            ' The default overload rebinds the remaining table's column fields too, provided a
            ' table named ActionPlanLines is still in the collection.
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Named in the XmlSchemaProvider attribute on the class, so XML serialization and schema
    ''' export call it to describe this type. It adds the set's full schema to xs unless a
    ''' byte-identical copy is already registered. It returns a small wrapper type that refers to
    ''' that schema only through its namespace.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A fresh instance supplies the namespace and schema, so the result never depends on the
        ' contents of an existing instance.
        Dim ds As dsActionPlanReport = New dsActionPlanReport()
        ' The wrapper type and its sequence are built first and returned on every route, whether
        ' or not the schema is added to xs.
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' The returned type is just a sequence holding one xs:any in this set's namespace. The
        ' concrete element definitions live in the schema added to xs.
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        ' The xs:any is limited to the set's namespace, so the wrapper accepts the root element
        ' that the registered schema defines.
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        ' Taken from the fresh instance, so this schema always has the fixed names and the 33
        ' columns from InitClass.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' A duplicate is possible only when xs already holds a schema for the same target
        ' namespace. Otherwise the schema is added directly.
        If xs.Contains(dsSchema.TargetNamespace) Then
            ' Two memory streams hold serialized bytes. s1 holds this set's schema, and s2 is
            ' reused for each candidate already in xs.
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' s1 is written once with this set's schema bytes; each candidate schema in the
                ' same namespace is written into s2 for comparison.
                dsSchema.Write(s1)
                ' Only schemas registered under the same target namespace are candidates; schemas
                ' in other namespaces are never compared.
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    ' Each item from XmlSchemaSet.Schemas is an XmlSchema, so the cast holds.
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' s2 is truncated before each write so bytes from a longer earlier candidate
                    ' cannot leak into the length test.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Schemas of different byte length cannot be identical, so the byte-by-byte
                    ' loop runs only when the lengths are equal.
                    If (s1.Length = s2.Length) Then
                        ' Both streams are rewound before the byte loop, because writing left each
                        ' one positioned at its end.
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Each pass reads one byte from each stream, and the loop stops at the
                        ' first mismatch or at the end of s1. Example: two 1,200-byte schemas that
                        ' first differ at byte 500 stop with s1.Position at 500, not 1,200, so the
                        ' next candidate is tried.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 means every byte matched. The schema is already
                        ' registered, and returning here keeps it from being added to xs twice.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The streams are closed whether the loop returns early on a match or runs to the
                ' end.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when xs holds no schema for the namespace, or none of them matches byte for
        ' byte.
        xs.Add(dsSchema)
        ' Returns the same wrapper object built above, so the caller's result does not depend on
        ' whether the schema was new to xs.
        Return type
    End Function
    
    ''' <summary>
    ''' Handler type for the four typed row events. The argument carries the row and the
    ''' DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ActionPlanLinesRowChangeEventHandler(ByVal sender As Object, ByVal e As ActionPlanLinesRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class ActionPlanLinesDataTable
        Inherits Global.System.Data.TypedTableBase(Of ActionPlanLinesRow)
        
        ''' <summary>
        ''' Each column has a cached field. InitClass sets these fields on construction, and
        ''' InitVars sets them again by name after cloning or deserialization. The field order here
        ''' matches the column order.
        ''' </summary>
        Private columnActionPlanID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column at index 1 in the order that InitClass creates. Like every column here,
        ''' it allows DBNull, because InitClass changes no AllowDBNull setting.
        ''' </summary>
        Private columnActionPlanLineID As Global.System.Data.DataColumn
        
        Private columnRiskAssessmentID As Global.System.Data.DataColumn
        
        Private columnMeasureListID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' CostInitial, together with CostAdjustable and CostSummary, is a Decimal column, so
        ''' amounts keep exact decimal digits rather than binary fractions.
        ''' </summary>
        Private columnCostInitial As Global.System.Data.DataColumn
        
        Private columnCostAdjustable As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Implementation and InterestedParts have the largest MaxLength set in InitClass,
        ''' 536870910 characters.
        ''' </summary>
        Private columnImplementation As Global.System.Data.DataColumn
        
        Private columnInterestedParts As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' EstimatedProjectTime is stored as text limited to 50 characters, not as a number or a
        ''' Date.
        ''' </summary>
        Private columnEstimatedProjectTime As Global.System.Data.DataColumn
        
        Private columnResponsibility As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' UseInActPlan is an Integer column, so its typed property returns a number rather than a
        ''' Boolean.
        ''' </summary>
        Private columnUseInActPlan As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' AddedDateTime and ModifiedDateTime are Date columns without default values, so a row
        ''' from NewActionPlanLinesRow leaves them DBNull until they are assigned.
        ''' </summary>
        Private columnAddedDateTime As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' AddedBy and ModifiedBy are the two columns limited to 10 characters.
        ''' </summary>
        Private columnAddedBy As Global.System.Data.DataColumn
        
        Private columnModifiedDateTime As Global.System.Data.DataColumn
        
        Private columnModifiedBy As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' MeasureDescription, ScenarioDescription and DeficiencyDescription are String columns
        ''' with no MaxLength set, so the table places no limit on their length.
        ''' </summary>
        Private columnMeasureDescription As Global.System.Data.DataColumn
        
        Private columnScenarioDescription As Global.System.Data.DataColumn
        
        Private columnDeficiencyDescription As Global.System.Data.DataColumn
        
        Private columnCostSummary As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' BenefitValue is an Integer column, unlike the three Decimal cost columns.
        ''' </summary>
        Private columnBenefitValue As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' BEY1 through BEY5 are five String columns at indexes 20 to 24, none of them with a
        ''' MaxLength.
        ''' </summary>
        Private columnBEY1 As Global.System.Data.DataColumn
        
        Private columnBEY2 As Global.System.Data.DataColumn
        
        Private columnBEY3 As Global.System.Data.DataColumn
        
        Private columnBEY4 As Global.System.Data.DataColumn
        
        Private columnBEY5 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' EstimatedProjectStart and EstimatedProjectEnd are separate Date columns. The table sets
        ''' no rule relating one to the other.
        ''' </summary>
        Private columnEstimatedProjectStart As Global.System.Data.DataColumn
        
        Private columnEstimatedProjectEnd As Global.System.Data.DataColumn
        
        Private columnPriority As Global.System.Data.DataColumn
        
        Private columnFollowUp As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' IsImplemented is a String column, not a Boolean, so its typed property returns text.
        ''' </summary>
        Private columnIsImplemented As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' ImplementedDate is the Date column that IsImplementedDateNull tests.
        ''' </summary>
        Private columnImplementedDate As Global.System.Data.DataColumn
        
        Private columnImplementedBy As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' ImplementedComment is the last column, at index 32, and receives the last value in the
        ''' long AddActionPlanLinesRow overload.
        ''' </summary>
        Private columnImplementedComment As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates an empty table with all 33 columns and no rows. The set's InitClass and this
        ''' table's CreateInstance both use this constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The name is set before InitClass. The set's InitVars and every XML and merge path
            ' find this table by "ActionPlanLines".
            Me.TableName = "ActionPlanLines"
            ' BeginInit and EndInit bracket the column setup, matching the set's own constructor.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Wraps a table parsed by a plain DataSet. The set's deserialization constructor and
        ''' ReadXmlSerializable call it with that table, then add the result to the set and merge.
        ''' It does not run InitClass, so the new table starts with no columns and every column
        ''' field set to Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Only settings are copied here. The columns arrive later from Merge, which is why
            ' callers must merge right after adding this table.
            MyBase.New
            ' The name comes from the source table, which both callers fetched as ActionPlanLines,
            ' so the set's InitVars finds this table by that name afterwards.
            Me.TableName = table.TableName
            ' A setting is copied only where it differs from the source table's DataSet, so values
            ' that match stay inherited from the set this table joins. The source table must
            ' belong to a DataSet; otherwise table.DataSet is Nothing and this line throws
            ' NullReferenceException.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name through ToString, not by reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Same rule for the namespace: a value equal to the set's is left to be inherited from
            ' the set this table joins.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without comparison.
            Me.Prefix = table.Prefix
            ' MinimumCapacity is only an initial row capacity hint; it does not limit how many
            ' rows the table can hold.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Protected constructor reached by the serialization runtime when a table of this class is
        ''' deserialized, including when it is inside a binary-serialized set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns and rows. InitVars then binds the column
            ' fields by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActionPlanIDColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the cached field, which is Nothing until InitClass or InitVars has run.
                Return Me.columnActionPlanID
            End Get
        End Property
        
        ''' <summary>
        ''' Integer column at index 1. The row's ActionPlanLineID property and
        ''' IsActionPlanLineIDNull both go through this accessor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActionPlanLineIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActionPlanLineID
            End Get
        End Property
        
        ''' <summary>
        ''' Integer column at index 2, used by the RiskAssessmentID row property and by
        ''' IsRiskAssessmentIDNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RiskAssessmentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiskAssessmentID
            End Get
        End Property
        
        ''' <summary>
        ''' Integer column at index 3. Like every column accessor here, it returns Nothing if the
        ''' last InitVars call found no column by this name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MeasureListIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMeasureListID
            End Get
        End Property
        
        ''' <summary>
        ''' Decimal column at index 4. The fifth argument of the long AddActionPlanLinesRow overload
        ''' lands here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CostInitialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostInitial
            End Get
        End Property
        
        ''' <summary>
        ''' Decimal column at index 5, the second of the three Decimal columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CostAdjustableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostAdjustable
            End Get
        End Property
        
        ''' <summary>
        ''' String column at index 6, with a MaxLength of 536870910.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImplementationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImplementation
            End Get
        End Property
        
        ''' <summary>
        ''' String column at index 7, with the same large MaxLength as Implementation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InterestedPartsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInterestedParts
            End Get
        End Property
        
        ''' <summary>
        ''' String column at index 8, limited to 50 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EstimatedProjectTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstimatedProjectTime
            End Get
        End Property
        
        ''' <summary>
        ''' String column at index 9, limited to 150 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ResponsibilityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResponsibility
            End Get
        End Property
        
        ''' <summary>
        ''' Integer column at index 10, which receives the eleventh argument of the long
        ''' AddActionPlanLinesRow overload.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UseInActPlanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseInActPlan
            End Get
        End Property
        
        ''' <summary>
        ''' Date column at index 11, the first of the five Date columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AddedDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddedDateTime
            End Get
        End Property
        
        ''' <summary>
        ''' String column at index 12, limited to 10 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AddedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddedBy
            End Get
        End Property
        
        ''' <summary>
        ''' Date column at index 13.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ModifiedDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModifiedDateTime
            End Get
        End Property
        
        ''' <summary>
        ''' String column at index 14, limited to 10 characters like AddedBy.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ModifiedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModifiedBy
            End Get
        End Property
        
        ''' <summary>
        ''' String column at index 15, with no MaxLength.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MeasureDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMeasureDescription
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
        
        ''' <summary>
        ''' Decimal column at index 18, the third Decimal column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CostSummaryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostSummary
            End Get
        End Property
        
        ''' <summary>
        ''' Integer column at index 19.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BenefitValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBenefitValue
            End Get
        End Property
        
        ''' <summary>
        ''' String column at index 20, the first of the five BEY columns.
        ''' </summary>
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
        
        ''' <summary>
        ''' String column at index 24, the last of the five BEY columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BEY5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBEY5
            End Get
        End Property
        
        ''' <summary>
        ''' Date column at index 25.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EstimatedProjectStartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstimatedProjectStart
            End Get
        End Property
        
        ''' <summary>
        ''' Date column at index 26.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EstimatedProjectEndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstimatedProjectEnd
            End Get
        End Property
        
        ''' <summary>
        ''' String column at index 27. Its values are text, so a sort on it compares strings: "10"
        ''' sorts before "9".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PriorityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriority
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FollowUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFollowUp
            End Get
        End Property
        
        ''' <summary>
        ''' String column at index 29.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsImplementedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsImplemented
            End Get
        End Property
        
        ''' <summary>
        ''' Date column at index 30.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImplementedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImplementedDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImplementedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImplementedBy
            End Get
        End Property
        
        ''' <summary>
        ''' String column at index 32, the last column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImplementedCommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImplementedComment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Same as Rows.Count, so rows marked Deleted but not yet accepted are still
                ' counted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As ActionPlanLinesRow
            Get
                ' Follows the index rules of Rows: an index outside 0 to Count - 1 throws
                ' IndexOutOfRangeException.
                Return CType(Me.Rows(index),ActionPlanLinesRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterpart of the base RowChanging event. VB keeps its handlers in the hidden
        ''' field ActionPlanLinesRowChangingEvent, which OnRowChanging tests before raising the
        ''' event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ActionPlanLinesRowChanging As ActionPlanLinesRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged after a change is committed. It carries the base event's
        ''' action, such as Add, Change or Commit.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ActionPlanLinesRowChanged As ActionPlanLinesRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting while the row still holds its current values; the action is
        ''' Delete.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ActionPlanLinesRowDeleting As ActionPlanLinesRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted once the deletion has taken effect; the action is Delete.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ActionPlanLinesRowDeleted As ActionPlanLinesRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row built by NewActionPlanLinesRow and filled through its typed properties or its
        ''' Set...Null methods. This is the way to add a row that leaves some columns DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddActionPlanLinesRow(ByVal row As ActionPlanLinesRow)
            ' The row must come from NewActionPlanLinesRow of this table. Rows.Add throws
            ' ArgumentException for a row that already belongs to this or another table.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and adds a row in one call and returns the added row. A string longer
        ''' than its column's MaxLength, such as an 11-character AddedBy, makes the ItemArray
        ''' assignment throw, so nothing is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddActionPlanLinesRow(ByVal ActionPlanID As Integer, ByVal ActionPlanLineID As Integer, ByVal RiskAssessmentID As Integer, ByVal MeasureListID As Integer, ByVal CostInitial As Decimal, ByVal CostAdjustable As Decimal, ByVal Implementation As String, ByVal InterestedParts As String, ByVal EstimatedProjectTime As String, ByVal Responsibility As String, ByVal UseInActPlan As Integer, ByVal AddedDateTime As Date, ByVal AddedBy As String, ByVal ModifiedDateTime As Date, ByVal ModifiedBy As String, ByVal MeasureDescription As String, ByVal ScenarioDescription As String, ByVal DeficiencyDescription As String, ByVal CostSummary As Decimal, ByVal BenefitValue As Integer, ByVal BEY1 As String, ByVal BEY2 As String, ByVal BEY3 As String, ByVal BEY4 As String, ByVal BEY5 As String, ByVal EstimatedProjectStart As Date, ByVal EstimatedProjectEnd As Date, ByVal Priority As String, ByVal FollowUp As String, ByVal IsImplemented As String, ByVal ImplementedDate As Date, ByVal ImplementedBy As String, ByVal ImplementedComment As String) As ActionPlanLinesRow
            ' NewRow creates the row through NewRowFromBuilder, so the cast to ActionPlanLinesRow
            ' holds. The row stays Detached until Rows.Add below.
            Dim rowActionPlanLinesRow As ActionPlanLinesRow = CType(Me.NewRow,ActionPlanLinesRow)
            ' The positions in this array must follow the column order in InitClass, because
            ' ItemArray assigns by index. ActionPlanID goes to column 0 and ImplementedComment to
            ' column 32, 33 values in all. Value-type parameters cannot carry DBNull, so a row
            ' with an empty date, cost or ID needs NewActionPlanLinesRow and the Set...Null
            ' methods instead.
            Dim columnValuesArray() As Object = New Object() {ActionPlanID, ActionPlanLineID, RiskAssessmentID, MeasureListID, CostInitial, CostAdjustable, Implementation, InterestedParts, EstimatedProjectTime, Responsibility, UseInActPlan, AddedDateTime, AddedBy, ModifiedDateTime, ModifiedBy, MeasureDescription, ScenarioDescription, DeficiencyDescription, CostSummary, BenefitValue, BEY1, BEY2, BEY3, BEY4, BEY5, EstimatedProjectStart, EstimatedProjectEnd, Priority, FollowUp, IsImplemented, ImplementedDate, ImplementedBy, ImplementedComment}
            ' A value whose type does not fit its column fails here, before Rows.Add, so no row is
            ' added.
            rowActionPlanLinesRow.ItemArray = columnValuesArray
            ' The row joins the table only after all values are set, so RowChanging and RowChanged
            ' handlers see the complete row with action Add.
            Me.Rows.Add(rowActionPlanLinesRow)
            Return rowActionPlanLinesRow
        End Function
        
        ''' <summary>
        ''' Returns a copy of the table's structure with no rows. The result is typed as DataTable,
        ''' so callers cast it to ActionPlanLinesDataTable to use the typed members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone builds the copy through CreateInstance and copies the schema without
            ' rows. InitVars then binds the copy's column fields by name.
            Dim cln As ActionPlanLinesDataTable = CType(MyBase.Clone,ActionPlanLinesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Returning the typed class here is what makes Clone and Copy produce
            ' ActionPlanLinesDataTable instances instead of plain tables.
            Return New ActionPlanLinesDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds all 33 column fields by name. It is called from the set's InitVars, from Clone
        ''' and from the serialization constructor; InitClass assigns the same fields as it creates
        ''' the columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns are looked up by name. A name missing from the current schema leaves its
            ' field Nothing, and the typed row property for that column then fails.
            Me.columnActionPlanID = MyBase.Columns("ActionPlanID")
            Me.columnActionPlanLineID = MyBase.Columns("ActionPlanLineID")
            Me.columnRiskAssessmentID = MyBase.Columns("RiskAssessmentID")
            Me.columnMeasureListID = MyBase.Columns("MeasureListID")
            Me.columnCostInitial = MyBase.Columns("CostInitial")
            Me.columnCostAdjustable = MyBase.Columns("CostAdjustable")
            Me.columnImplementation = MyBase.Columns("Implementation")
            Me.columnInterestedParts = MyBase.Columns("InterestedParts")
            Me.columnEstimatedProjectTime = MyBase.Columns("EstimatedProjectTime")
            Me.columnResponsibility = MyBase.Columns("Responsibility")
            Me.columnUseInActPlan = MyBase.Columns("UseInActPlan")
            Me.columnAddedDateTime = MyBase.Columns("AddedDateTime")
            Me.columnAddedBy = MyBase.Columns("AddedBy")
            Me.columnModifiedDateTime = MyBase.Columns("ModifiedDateTime")
            Me.columnModifiedBy = MyBase.Columns("ModifiedBy")
            Me.columnMeasureDescription = MyBase.Columns("MeasureDescription")
            Me.columnScenarioDescription = MyBase.Columns("ScenarioDescription")
            Me.columnDeficiencyDescription = MyBase.Columns("DeficiencyDescription")
            ' DataColumnCollection looks for an exact name first and then falls back to a
            ' case-insensitive match. A column named costsummary in an incoming schema would
            ' therefore still bind here.
            Me.columnCostSummary = MyBase.Columns("CostSummary")
            Me.columnBenefitValue = MyBase.Columns("BenefitValue")
            Me.columnBEY1 = MyBase.Columns("BEY1")
            Me.columnBEY2 = MyBase.Columns("BEY2")
            Me.columnBEY3 = MyBase.Columns("BEY3")
            Me.columnBEY4 = MyBase.Columns("BEY4")
            Me.columnBEY5 = MyBase.Columns("BEY5")
            Me.columnEstimatedProjectStart = MyBase.Columns("EstimatedProjectStart")
            Me.columnEstimatedProjectEnd = MyBase.Columns("EstimatedProjectEnd")
            Me.columnPriority = MyBase.Columns("Priority")
            Me.columnFollowUp = MyBase.Columns("FollowUp")
            Me.columnIsImplemented = MyBase.Columns("IsImplemented")
            Me.columnImplementedDate = MyBase.Columns("ImplementedDate")
            Me.columnImplementedBy = MyBase.Columns("ImplementedBy")
            Me.columnImplementedComment = MyBase.Columns("ImplementedComment")
        End Sub
        
        ''' <summary>
        ''' Runs from the default constructor, which CreateInstance also uses. The wrapping and
        ''' deserialization constructors skip it and bind the column fields through InitVars once
        ''' the columns exist.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' The order of these Add calls fixes the column indexes that AddActionPlanLinesRow
            ' relies on. Inserting or moving a column shifts every later value.
            ' MappingType.Element writes each value as a child element in XML.
            Me.columnActionPlanID = New Global.System.Data.DataColumn("ActionPlanID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActionPlanID)
            Me.columnActionPlanLineID = New Global.System.Data.DataColumn("ActionPlanLineID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActionPlanLineID)
            Me.columnRiskAssessmentID = New Global.System.Data.DataColumn("RiskAssessmentID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiskAssessmentID)
            Me.columnMeasureListID = New Global.System.Data.DataColumn("MeasureListID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeasureListID)
            Me.columnCostInitial = New Global.System.Data.DataColumn("CostInitial", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostInitial)
            Me.columnCostAdjustable = New Global.System.Data.DataColumn("CostAdjustable", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostAdjustable)
            Me.columnImplementation = New Global.System.Data.DataColumn("Implementation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImplementation)
            Me.columnInterestedParts = New Global.System.Data.DataColumn("InterestedParts", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInterestedParts)
            Me.columnEstimatedProjectTime = New Global.System.Data.DataColumn("EstimatedProjectTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstimatedProjectTime)
            Me.columnResponsibility = New Global.System.Data.DataColumn("Responsibility", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResponsibility)
            Me.columnUseInActPlan = New Global.System.Data.DataColumn("UseInActPlan", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseInActPlan)
            ' AddedDateTime is the first of the five Date columns: AddedDateTime,
            ' ModifiedDateTime, EstimatedProjectStart, EstimatedProjectEnd and ImplementedDate.
            Me.columnAddedDateTime = New Global.System.Data.DataColumn("AddedDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddedDateTime)
            Me.columnAddedBy = New Global.System.Data.DataColumn("AddedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddedBy)
            Me.columnModifiedDateTime = New Global.System.Data.DataColumn("ModifiedDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifiedDateTime)
            Me.columnModifiedBy = New Global.System.Data.DataColumn("ModifiedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifiedBy)
            Me.columnMeasureDescription = New Global.System.Data.DataColumn("MeasureDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeasureDescription)
            Me.columnScenarioDescription = New Global.System.Data.DataColumn("ScenarioDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScenarioDescription)
            Me.columnDeficiencyDescription = New Global.System.Data.DataColumn("DeficiencyDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeficiencyDescription)
            Me.columnCostSummary = New Global.System.Data.DataColumn("CostSummary", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostSummary)
            Me.columnBenefitValue = New Global.System.Data.DataColumn("BenefitValue", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBenefitValue)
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
            Me.columnEstimatedProjectStart = New Global.System.Data.DataColumn("EstimatedProjectStart", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstimatedProjectStart)
            Me.columnEstimatedProjectEnd = New Global.System.Data.DataColumn("EstimatedProjectEnd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstimatedProjectEnd)
            Me.columnPriority = New Global.System.Data.DataColumn("Priority", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriority)
            Me.columnFollowUp = New Global.System.Data.DataColumn("FollowUp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFollowUp)
            Me.columnIsImplemented = New Global.System.Data.DataColumn("IsImplemented", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsImplemented)
            Me.columnImplementedDate = New Global.System.Data.DataColumn("ImplementedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImplementedDate)
            Me.columnImplementedBy = New Global.System.Data.DataColumn("ImplementedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImplementedBy)
            Me.columnImplementedComment = New Global.System.Data.DataColumn("ImplementedComment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImplementedComment)
            ' Text limits are set once all columns exist. Columns not listed here keep the default
            ' MaxLength of -1, which means no limit.
            Me.columnImplementation.MaxLength = 536870910
            Me.columnInterestedParts.MaxLength = 536870910
            ' EstimatedProjectTime allows 50 characters, so a 50-character value is accepted and a
            ' 51-character value throws.
            Me.columnEstimatedProjectTime.MaxLength = 50
            ' Responsibility allows up to 150 characters.
            Me.columnResponsibility.MaxLength = 150
            ' AddedBy and ModifiedBy accept at most 10 characters. Assigning a string of 11 or
            ' more characters through the row raises an exception.
            Me.columnAddedBy.MaxLength = 10
            Me.columnModifiedBy.MaxLength = 10
        End Sub
        
        ''' <summary>
        ''' New rows hold DBNull in every column, because InitClass sets no default values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewActionPlanLinesRow() As ActionPlanLinesRow
            ' NewRow builds the row against the table's schema but does not add it. The row stays
            ' Detached until AddActionPlanLinesRow or Rows.Add.
            Return CType(Me.NewRow,ActionPlanLinesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base class calls this for every new row, so each row of this table is an
            ' ActionPlanLinesRow and the casts in Item and NewActionPlanLinesRow hold.
            Return New ActionPlanLinesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports the row type to the base class so row arrays and TypedTableBase enumeration
            ' use ActionPlanLinesRow.
            Return GetType(ActionPlanLinesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so plain RowChanged subscribers are notified before
            ' subscribers to the typed event.
            MyBase.OnRowChanged(e)
            ' The typed event and its argument object are created only when a handler is attached.
            If (Not (Me.ActionPlanLinesRowChangedEvent) Is Nothing) Then
                ' The typed argument reuses the base event's row and action, so typed and plain
                ' handlers see the same row instance.
                RaiseEvent ActionPlanLinesRowChanged(Me, New ActionPlanLinesRowChangeEvent(CType(e.Row,ActionPlanLinesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs before the change is committed. An exception thrown by a handler of the typed
            ' event cancels the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.ActionPlanLinesRowChangingEvent) Is Nothing) Then
                RaiseEvent ActionPlanLinesRowChanging(Me, New ActionPlanLinesRowChangeEvent(CType(e.Row,ActionPlanLinesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By now the row is Deleted, so reading its current values through the typed
            ' properties throws DeletedRowInaccessibleException.
            MyBase.OnRowDeleted(e)
            If (Not (Me.ActionPlanLinesRowDeletedEvent) Is Nothing) Then
                RaiseEvent ActionPlanLinesRowDeleted(Me, New ActionPlanLinesRowChangeEvent(CType(e.Row,ActionPlanLinesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the row is marked Deleted, so its values can still be read here.
            MyBase.OnRowDeleting(e)
            If (Not (Me.ActionPlanLinesRowDeletingEvent) Is Nothing) Then
                RaiseEvent ActionPlanLinesRowDeleting(Me, New ActionPlanLinesRowChangeEvent(CType(e.Row,ActionPlanLinesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveActionPlanLinesRow(ByVal row As ActionPlanLinesRow)
            ' Rows.Remove deletes and detaches the row at once, unlike DataRow.Delete. No deleted
            ' row is left for AcceptChanges or a data adapter to act on.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Named in the XmlSchemaProvider attribute on the table class, so it describes a table
        ''' serialized on its own: an optional inline schema followed by one diffgram element. It
        ''' registers the set's schema in xs with the same duplicate check as GetTypedDataSetSchema
        ''' and returns the wrapper type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' The table schema is the whole set's schema, so a new dsActionPlanReport supplies
            ' both the namespace and the schema document.
            Dim ds As dsActionPlanReport = New dsActionPlanReport()
            ' The first particle accepts zero or more elements from the XML Schema namespace, so
            ' an inline schema may come before the data.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' A MinOccurs of zero lets the table's XML arrive without an inline schema.
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaParticle expresses an unbounded maxOccurs.
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates these elements only where a matching schema is known, and
            ' passes the rest through.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second particle requires exactly one element from the diffgram namespace. That
            ' element carries the rows and their change state.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            ' Lax again, so the diffgram content is checked only against schemas the reader knows.
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            ' Two fixed attributes record the owning set's namespace and the table class name in
            ' the type.
            attribute1.Name = "namespace"
            ' FixedValue means these attributes, wherever they appear, must carry exactly these
            ' values: the set's namespace and the table class name.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ActionPlanLinesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' As in GetTypedDataSetSchema, the schema comes from the fresh instance, so it
            ' reflects InitClass rather than any live table.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Same duplicate check as in GetTypedDataSetSchema. The set's schema is added only if
            ' xs has no byte-identical schema for its namespace.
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
                                ' A byte-identical schema is already registered, so the wrapper
                                ' with its two particles and two attributes is returned without
                                ' changing xs.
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
    Public Class ActionPlanLinesRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning table is cached once when the row is built. Every typed property reads and
        ''' writes through its column fields.
        ''' </summary>
        Private tableActionPlanLines As ActionPlanLinesDataTable
        
        ''' <summary>
        ''' Reached through the table's NewRowFromBuilder, which the base DataTable calls for every
        ''' new row; the builder ties the row to that table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is the table that created this row through NewRowFromBuilder, so the cast
            ' holds.
            Me.tableActionPlanLines = CType(Me.Table,ActionPlanLinesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ActionPlanID() As Integer
            Get
                Try 
                    ' A DBNull value fails the cast, and the resulting InvalidCastException is
                    ' rethrown as StrongTypingException. Check IsActionPlanIDNull first. Every
                    ' typed property below follows this rule.
                    Return CType(Me(Me.tableActionPlanLines.ActionPlanIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' The message names the column and the table, so a log shows which value was
                    ' DBNull. The original InvalidCastException is kept as the inner exception.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActionPlanID' in table 'ActionPlanLines' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter takes only a non-null Integer. SetActionPlanIDNull is how DBNull is
                ' stored.
                Me(Me.tableActionPlanLines.ActionPlanIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed access to the Integer column at index 1. The setter accepts any Integer, because
        ''' the table sets no primary key, range or uniqueness rule on this column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ActionPlanLineID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableActionPlanLines.ActionPlanLineIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActionPlanLineID' in table 'ActionPlanLines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableActionPlanLines.ActionPlanLineIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RiskAssessmentID reads and writes an Integer through the cached column. The set defines
        ''' no relation on it, so changing it checks no other table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RiskAssessmentID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableActionPlanLines.RiskAssessmentIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RiskAssessmentID' in table 'ActionPlanLines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableActionPlanLines.RiskAssessmentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MeasureListID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableActionPlanLines.MeasureListIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MeasureListID' in table 'ActionPlanLines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableActionPlanLines.MeasureListIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CostInitial() As Decimal
            Get
                Try 
                    ' A DBNull cost throws StrongTypingException instead of reading as zero.
                    Return CType(Me(Me.tableActionPlanLines.CostInitialColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostInitial' in table 'ActionPlanLines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableActionPlanLines.CostInitialColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CostAdjustable follows the CostInitial pattern: a Decimal read that throws on DBNull,
        ''' and a setter that stores the given value unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CostAdjustable() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableActionPlanLines.CostAdjustableColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostAdjustable' in table 'ActionPlanLines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableActionPlanLines.CostAdjustableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Implementation() As String
            Get
                Try 
                    ' DBNull does not convert to an empty string. The getter throws
                    ' StrongTypingException, so IsImplementationNull must be checked before
                    ' reading.
                    Return CType(Me(Me.tableActionPlanLines.ImplementationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Implementation' in table 'ActionPlanLines' is DBNull.", e)
                End Try
            End Get
            Set
                ' Implementation is limited only by its very large MaxLength of 536870910
                ' characters.
                Me(Me.tableActionPlanLines.ImplementationColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' InterestedParts follows the Implementation pattern: a DBNull value throws rather than
        ''' reading as an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InterestedParts() As String
            Get
                Try 
                    Return CType(Me(Me.tableActionPlanLines.InterestedPartsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InterestedParts' in table 'ActionPlanLines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableActionPlanLines.InterestedPartsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EstimatedProjectTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableActionPlanLines.EstimatedProjectTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EstimatedProjectTime' in table 'ActionPlanLines' is DBNull.", e)
                End Try
            End Get
            Set
                ' Strings longer than 50 characters raise an exception on assignment, because of
                ' the column's MaxLength.
                Me(Me.tableActionPlanLines.EstimatedProjectTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Responsibility() As String
            Get
                Try 
                    Return CType(Me(Me.tableActionPlanLines.ResponsibilityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Responsibility' in table 'ActionPlanLines' is DBNull.", e)
                End Try
            End Get
            Set
                ' Strings longer than 150 characters raise an exception on assignment, because of
                ' the column's MaxLength.
                Me(Me.tableActionPlanLines.ResponsibilityColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UseInActPlan returns the stored Integer. The table does not restrict which numbers may
        ''' be stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UseInActPlan() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableActionPlanLines.UseInActPlanColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseInActPlan' in table 'ActionPlanLines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableActionPlanLines.UseInActPlanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AddedDateTime() As Date
            Get
                Try 
                    ' A DBNull date throws StrongTypingException instead of returning a default
                    ' Date.
                    Return CType(Me(Me.tableActionPlanLines.AddedDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddedDateTime' in table 'ActionPlanLines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableActionPlanLines.AddedDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AddedBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableActionPlanLines.AddedByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddedBy' in table 'ActionPlanLines' is DBNull.", e)
                End Try
            End Get
            Set
                ' Strings longer than 10 characters raise an exception here, because of the
                ' column's MaxLength.
                Me(Me.tableActionPlanLines.AddedByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ModifiedDateTime is read and written only as callers assign it; nothing in this class
        ''' updates it when other columns change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ModifiedDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableActionPlanLines.ModifiedDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModifiedDateTime' in table 'ActionPlanLines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableActionPlanLines.ModifiedDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ModifiedBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableActionPlanLines.ModifiedByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModifiedBy' in table 'ActionPlanLines' is DBNull.", e)
                End Try
            End Get
            Set
                ' ModifiedBy has the same 10-character limit as AddedBy, so an 11-character name
                ' throws here.
                Me(Me.tableActionPlanLines.ModifiedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MeasureDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableActionPlanLines.MeasureDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MeasureDescription' in table 'ActionPlanLines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableActionPlanLines.MeasureDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ScenarioDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableActionPlanLines.ScenarioDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ScenarioDescription' in table 'ActionPlanLines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableActionPlanLines.ScenarioDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DeficiencyDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableActionPlanLines.DeficiencyDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeficiencyDescription' in table 'ActionPlanLines' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableActionPlanLines.DeficiencyDescriptionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CostSummary is a stored Decimal column created without an expression. Nothing in this
        ''' class computes it from CostInitial or CostAdjustable, so callers set it themselves.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CostSummary() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableActionPlanLines.CostSummaryColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostSummary' in table 'ActionPlanLines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableActionPlanLines.CostSummaryColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BenefitValue reads as Integer, and a DBNull value throws like every other typed getter
        ''' in this row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BenefitValue() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableActionPlanLines.BenefitValueColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BenefitValue' in table 'ActionPlanLines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableActionPlanLines.BenefitValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BEY1 to BEY5 are five String properties of identical form, each over its own column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BEY1() As String
            Get
                Try 
                    Return CType(Me(Me.tableActionPlanLines.BEY1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BEY1' in table 'ActionPlanLines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableActionPlanLines.BEY1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BEY2() As String
            Get
                Try 
                    Return CType(Me(Me.tableActionPlanLines.BEY2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BEY2' in table 'ActionPlanLines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableActionPlanLines.BEY2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BEY3() As String
            Get
                Try 
                    Return CType(Me(Me.tableActionPlanLines.BEY3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BEY3' in table 'ActionPlanLines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableActionPlanLines.BEY3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BEY4() As String
            Get
                Try 
                    Return CType(Me(Me.tableActionPlanLines.BEY4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BEY4' in table 'ActionPlanLines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableActionPlanLines.BEY4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BEY5() As String
            Get
                Try 
                    Return CType(Me(Me.tableActionPlanLines.BEY5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BEY5' in table 'ActionPlanLines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableActionPlanLines.BEY5Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' EstimatedProjectStart and EstimatedProjectEnd are read and written independently, so an
        ''' end earlier than the start is accepted; the table holds no rule between them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EstimatedProjectStart() As Date
            Get
                Try 
                    Return CType(Me(Me.tableActionPlanLines.EstimatedProjectStartColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EstimatedProjectStart' in table 'ActionPlanLines' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableActionPlanLines.EstimatedProjectStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EstimatedProjectEnd() As Date
            Get
                Try 
                    Return CType(Me(Me.tableActionPlanLines.EstimatedProjectEndColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EstimatedProjectEnd' in table 'ActionPlanLines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableActionPlanLines.EstimatedProjectEndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Priority() As String
            Get
                Try 
                    Return CType(Me(Me.tableActionPlanLines.PriorityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Priority' in table 'ActionPlanLines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableActionPlanLines.PriorityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FollowUp() As String
            Get
                Try 
                    Return CType(Me(Me.tableActionPlanLines.FollowUpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FollowUp' in table 'ActionPlanLines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableActionPlanLines.FollowUpColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsImplemented returns whatever text is stored; the value is not converted to a Boolean.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsImplemented() As String
            Get
                Try 
                    Return CType(Me(Me.tableActionPlanLines.IsImplementedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsImplemented' in table 'ActionPlanLines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableActionPlanLines.IsImplementedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ImplementedDate is a Date column whose null check is IsImplementedDateNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImplementedDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableActionPlanLines.ImplementedDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImplementedDate' in table 'ActionPlanLines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableActionPlanLines.ImplementedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImplementedBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableActionPlanLines.ImplementedByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImplementedBy' in table 'ActionPlanLines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableActionPlanLines.ImplementedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImplementedComment() As String
            Get
                Try 
                    Return CType(Me(Me.tableActionPlanLines.ImplementedCommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImplementedComment' in table 'ActionPlanLines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableActionPlanLines.ImplementedCommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsActionPlanIDNull() As Boolean
            ' Check this before reading ActionPlanID, since the typed getter throws on DBNull.
            Return Me.IsNull(Me.tableActionPlanLines.ActionPlanIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetActionPlanIDNull()
            ' Convert.DBNull is the same value as DBNull.Value. Clearing a value this way fires
            ' the table's change events like any other assignment.
            Me(Me.tableActionPlanLines.ActionPlanIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each Is...Null method calls DataRow.IsNull with the cached column, which reads the row's
        ''' current version. On a row marked Deleted, that read throws
        ''' DeletedRowInaccessibleException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsActionPlanLineIDNull() As Boolean
            Return Me.IsNull(Me.tableActionPlanLines.ActionPlanLineIDColumn)
        End Function
        
        ''' <summary>
        ''' Each Set...Null method stores DBNull in one column. Every column allows DBNull, so none
        ''' of these calls fails on that rule.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetActionPlanLineIDNull()
            Me(Me.tableActionPlanLines.ActionPlanLineIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRiskAssessmentIDNull() As Boolean
            Return Me.IsNull(Me.tableActionPlanLines.RiskAssessmentIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRiskAssessmentIDNull()
            Me(Me.tableActionPlanLines.RiskAssessmentIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMeasureListIDNull() As Boolean
            Return Me.IsNull(Me.tableActionPlanLines.MeasureListIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMeasureListIDNull()
            Me(Me.tableActionPlanLines.MeasureListIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This is the way to test whether CostInitial is empty. A zero cost and a DBNull cost are
        ''' different values, and only DBNull makes this return True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCostInitialNull() As Boolean
            Return Me.IsNull(Me.tableActionPlanLines.CostInitialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCostInitialNull()
            Me(Me.tableActionPlanLines.CostInitialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCostAdjustableNull() As Boolean
            Return Me.IsNull(Me.tableActionPlanLines.CostAdjustableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCostAdjustableNull()
            Me(Me.tableActionPlanLines.CostAdjustableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsImplementationNull() As Boolean
            Return Me.IsNull(Me.tableActionPlanLines.ImplementationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetImplementationNull()
            Me(Me.tableActionPlanLines.ImplementationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInterestedPartsNull() As Boolean
            Return Me.IsNull(Me.tableActionPlanLines.InterestedPartsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInterestedPartsNull()
            Me(Me.tableActionPlanLines.InterestedPartsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEstimatedProjectTimeNull() As Boolean
            Return Me.IsNull(Me.tableActionPlanLines.EstimatedProjectTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEstimatedProjectTimeNull()
            Me(Me.tableActionPlanLines.EstimatedProjectTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsResponsibilityNull() As Boolean
            Return Me.IsNull(Me.tableActionPlanLines.ResponsibilityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetResponsibilityNull()
            Me(Me.tableActionPlanLines.ResponsibilityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUseInActPlanNull() As Boolean
            Return Me.IsNull(Me.tableActionPlanLines.UseInActPlanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUseInActPlanNull()
            Me(Me.tableActionPlanLines.UseInActPlanColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' For Date columns, DBNull is the only empty state, because the Date setter cannot store
        ''' one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAddedDateTimeNull() As Boolean
            Return Me.IsNull(Me.tableActionPlanLines.AddedDateTimeColumn)
        End Function
        
        ''' <summary>
        ''' After this call, IsAddedDateTimeNull returns True and the AddedDateTime getter throws
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAddedDateTimeNull()
            Me(Me.tableActionPlanLines.AddedDateTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAddedByNull() As Boolean
            Return Me.IsNull(Me.tableActionPlanLines.AddedByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAddedByNull()
            Me(Me.tableActionPlanLines.AddedByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsModifiedDateTimeNull() As Boolean
            Return Me.IsNull(Me.tableActionPlanLines.ModifiedDateTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetModifiedDateTimeNull()
            Me(Me.tableActionPlanLines.ModifiedDateTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsModifiedByNull() As Boolean
            Return Me.IsNull(Me.tableActionPlanLines.ModifiedByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetModifiedByNull()
            Me(Me.tableActionPlanLines.ModifiedByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMeasureDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableActionPlanLines.MeasureDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMeasureDescriptionNull()
            Me(Me.tableActionPlanLines.MeasureDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsScenarioDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableActionPlanLines.ScenarioDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetScenarioDescriptionNull()
            Me(Me.tableActionPlanLines.ScenarioDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDeficiencyDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableActionPlanLines.DeficiencyDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDeficiencyDescriptionNull()
            Me(Me.tableActionPlanLines.DeficiencyDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' CostSummary is independent of the other cost columns, so this can return True while
        ''' CostInitial and CostAdjustable still hold values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCostSummaryNull() As Boolean
            Return Me.IsNull(Me.tableActionPlanLines.CostSummaryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCostSummaryNull()
            Me(Me.tableActionPlanLines.CostSummaryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBenefitValueNull() As Boolean
            Return Me.IsNull(Me.tableActionPlanLines.BenefitValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBenefitValueNull()
            Me(Me.tableActionPlanLines.BenefitValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBEY1Null() As Boolean
            Return Me.IsNull(Me.tableActionPlanLines.BEY1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBEY1Null()
            Me(Me.tableActionPlanLines.BEY1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBEY2Null() As Boolean
            Return Me.IsNull(Me.tableActionPlanLines.BEY2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBEY2Null()
            Me(Me.tableActionPlanLines.BEY2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBEY3Null() As Boolean
            Return Me.IsNull(Me.tableActionPlanLines.BEY3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBEY3Null()
            Me(Me.tableActionPlanLines.BEY3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBEY4Null() As Boolean
            Return Me.IsNull(Me.tableActionPlanLines.BEY4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBEY4Null()
            Me(Me.tableActionPlanLines.BEY4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBEY5Null() As Boolean
            Return Me.IsNull(Me.tableActionPlanLines.BEY5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBEY5Null()
            Me(Me.tableActionPlanLines.BEY5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEstimatedProjectStartNull() As Boolean
            Return Me.IsNull(Me.tableActionPlanLines.EstimatedProjectStartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEstimatedProjectStartNull()
            Me(Me.tableActionPlanLines.EstimatedProjectStartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEstimatedProjectEndNull() As Boolean
            Return Me.IsNull(Me.tableActionPlanLines.EstimatedProjectEndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEstimatedProjectEndNull()
            Me(Me.tableActionPlanLines.EstimatedProjectEndColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPriorityNull() As Boolean
            Return Me.IsNull(Me.tableActionPlanLines.PriorityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPriorityNull()
            Me(Me.tableActionPlanLines.PriorityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFollowUpNull() As Boolean
            Return Me.IsNull(Me.tableActionPlanLines.FollowUpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFollowUpNull()
            Me(Me.tableActionPlanLines.FollowUpColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the IsImplemented column. The null check for ImplementedDate is the separate
        ''' IsImplementedDateNull method below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIsImplementedNull() As Boolean
            Return Me.IsNull(Me.tableActionPlanLines.IsImplementedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIsImplementedNull()
            Me(Me.tableActionPlanLines.IsImplementedColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the ImplementedDate column, not the IsImplemented column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsImplementedDateNull() As Boolean
            Return Me.IsNull(Me.tableActionPlanLines.ImplementedDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetImplementedDateNull()
            Me(Me.tableActionPlanLines.ImplementedDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsImplementedByNull() As Boolean
            Return Me.IsNull(Me.tableActionPlanLines.ImplementedByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetImplementedByNull()
            Me(Me.tableActionPlanLines.ImplementedByColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the last column, ImplementedComment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsImplementedCommentNull() As Boolean
            Return Me.IsNull(Me.tableActionPlanLines.ImplementedCommentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetImplementedCommentNull()
            Me(Me.tableActionPlanLines.ImplementedCommentColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class ActionPlanLinesRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row passed to typed handlers is the live row in the table, since the constructor
        ''' stores the reference it is given.
        ''' </summary>
        Private eventRow As ActionPlanLinesRow
        
        ''' <summary>
        ''' The DataRowAction copied from the base event, for example Add for a new row, Change for
        ''' an edit or Delete for a removal.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Built by the table's four On... overrides, once for each typed event they raise.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As ActionPlanLinesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Gives typed handlers the row without a cast. For a Deleted row, reading its current
        ''' values through this reference still throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As ActionPlanLinesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class

Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("Отчеты_DataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class Отчеты_DataSet
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' This field is bound by InitVars. It is Nothing when the data set holds no table named
    ''' Отчет_Техническое_задание_qry.
    ''' </summary>
    Private tableОтчет_Техническое_задание_qry As Отчет_Техническое_задание_qryDataTable
    
    ''' <summary>
    ''' The default is IncludeSchema, and InitClass sets it again, so any other mode has to be set
    ''' after construction.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds an empty data set that holds one typed table with its 18 columns. InitClass runs
    ''' between BeginInit and EndInit, so the data set handles the whole schema setup as a single
    ''' initialization step. When this constructor returns, the table property and every column
    ''' property of that table are already bound and ready for rows.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        ' InitClass creates the table and sets the table field directly, and the table's own
        ' constructor sets its column fields, so this path needs no InitVars call.
        Me.InitClass
        ' The handlers are attached after InitClass has added the table, so building the schema
        ' does not run SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' One delegate serves both collections. SchemaChanged acts only on removals, so removing a
        ' relation also makes it rebind the table field. If the table itself is still present,
        ' that rebinding leaves the field pointing at the same table.
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Restores the data set from a SerializationInfo. Two stored forms are handled. In binary form
    ''' the tables already exist when this body runs, and only the fields and handlers are set up.
    ''' In XML form this constructor rebuilds the schema from the stored XmlSchema string and then
    ''' loads the rows. On both paths the SchemaChanged handlers are attached only after the
    ''' restore.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passing False keeps the base constructor from building the schema itself; this
        ' constructor restores it below from the stored form.
        MyBase.New(info, context, false)
        ' For binary form, InitVars(False) rebinds only the table field. The column fields are
        ' bound by the table's serialization constructor, which calls InitVars itself.
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(false)
            ' The handlers are attached here as well because the Return below skips the attachment
            ' at the end of this constructor.
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            ' Returning here means a binary stream never reaches the XmlSchema string read or the
            ' GetSerializationData call below.
            Return
        End If
        ' The stored schema string is used in both modes. In IncludeSchema mode it rebuilds the
        ' typed table; otherwise it is loaded straight into this instance.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' The stored mode decides how the schema string is applied. IncludeSchema rebuilds a typed
        ' table from the schema the sender wrote. Any other mode reads the schema text into this
        ' instance directly.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' The stored schema is read into a plain DataSet first, and the typed table is then
            ' built from that table. The wrapping constructor creates no columns. The Merge below,
            ' with MissingSchemaAction.Add, supplies them, and only after that can InitVars bind
            ' the column fields. If InitVars ran before the Merge, every column field would be
            ' Nothing.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' Only the schema is read into ds, so ds ends up with tables and columns but no rows.
            ' The rows arrive later through GetSerializationData.
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' If the stored schema has no table of this name, no typed table is added, and after
            ' InitVars the table property returns Nothing.
            If (Not (ds.Tables("Отчет_Техническое_задание_qry")) Is Nothing) Then
                ' Wrapping the plain table gives this instance a typed table with the stored name,
                ' prefix and capacity, plus any case, locale or namespace setting that differs
                ' from the stored data set. The wrapper is added while it is still empty, so the
                ' Merge below can supply its columns.
                MyBase.Tables.Add(New Отчет_Техническое_задание_qryDataTable(ds.Tables("Отчет_Техническое_задание_qry")))
            End If
            ' These six settings come from the stored schema and not from InitClass, so the
            ' restored object keeps the sender's name, prefix, namespace, locale, case rule and
            ' constraint setting.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With MissingSchemaAction.Add, the Merge adds to this instance every table and column
            ' that ds has and this instance lacks. Because ds holds no rows, only schema moves
            ' here. The False argument is preserveChanges, which matters only when rows are
            ' merged.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' The parameterless InitVars passes True, so the table field and all 18 column fields
            ' are bound by name to the objects the Merge left in place.
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after the schema exists, so that there are columns to fill.
        Me.GetSerializationData(info, context)
        ' The handlers are attached last, so the tables added during the restore do not trigger
        ' SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Returns the field that InitClass or InitVars last set, with no lookup at call time.
    ''' Browsable False keeps it off property grids. Content visibility lets the designer persist
    ''' what the table holds rather than the table reference.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Отчет_Техническое_задание_qry() As Отчет_Техническое_задание_qryDataTable
        Get
            Return Me.tableОтчет_Техническое_задание_qry
        End Get
    End Property
    
    ''' <summary>
    ''' The value lives in a field of this class, and serialization of the data set reads it through
    ''' this override. That field therefore decides whether the schema travels with the data.
    ''' Browsable True and Visible let the designer show and persist the setting.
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
            ' No check is made on the value, so any SchemaSerializationMode member is stored as
            ' given.
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shadows returns the same collection as the base. The Hidden setting stops the designer from
    ''' writing the tables out, which matches ShouldSerializeTables returning False.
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
    ''' Like Tables, this returns the base collection unchanged and is hidden from designer
    ''' serialization.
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
    ''' The base DataSet calls this override when it has to build the typed schema itself, without
    ''' going through the public constructor.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' This repeats the schema build of the public constructor but attaches no SchemaChanged
        ' handlers.
        Me.BeginInit
        ' InitClass adds a new typed table, so this succeeds only on an instance that has no table
        ' of that name yet. The base Tables.Add rejects a duplicate name.
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Returns a copy with the same schema and settings but, as with DataSet.Clone, no rows.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The cast holds because the base Clone creates the copy as an instance of this same
        ' class.
        Dim cln As Отчеты_DataSet = CType(MyBase.Clone,Отчеты_DataSet)
        ' The clone holds its own table and column objects, and InitVars points the clone's fields
        ' at them. SchemaSerializationMode is copied because every new instance starts at
        ' IncludeSchema, which would otherwise drop an ExcludeSchema setting.
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps the designer from writing the tables and relations out as code;
        ' InitClass creates them instead.
        Return false
    End Function
    
    ''' <summary>
    ''' As with tables, the designer writes no relation code, and InitClass defines no relations for
    ''' this data set.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reads this data set from XML when it is deserialized through IXmlSerializable, for example
    ''' by XmlSerializer. The IncludeSchema path discards the current contents and rebuilds the
    ''' typed table from the schema inside the XML. The other path keeps the current schema and
    ''' loads only data into it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' DetermineSchemaSerializationMode looks at the XML the reader is positioned on to tell
        ' whether that XML carries its own schema.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset clears the existing tables first, so the typed table added next does not clash
            ' with one of the same name. The field is rebound by InitVars at the end.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' ReadXml takes in both the inline schema and the rows. Unlike in the serialization
            ' constructor, ds here carries data as well as structure.
            ds.ReadXml(reader)
            If (Not (ds.Tables("Отчет_Техническое_задание_qry")) Is Nothing) Then
                ' As in the serialization constructor, the wrapper starts without columns. The
                ' Merge below supplies them together with the rows.
                MyBase.Tables.Add(New Отчет_Техническое_задание_qryDataTable(ds.Tables("Отчет_Техническое_задание_qry")))
            End If
            ' The data-set settings are taken from ds, so after the Reset the instance takes on
            ' what the XML described.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With MissingSchemaAction.Add, the columns of ds are added to the empty typed table
            ' and its rows are copied in. preserveChanges is False because nothing in this
            ' instance needs to be kept after the Reset.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' InitVars runs after the Merge so that the column fields can find the merged columns
            ' by name. If it ran earlier, they would still be Nothing.
            Me.InitVars
        Else
            ' In ExcludeSchema mode the XML is read into the schema this instance already has, and
            ' InitVars then rebinds the fields.
            Me.ReadXml(reader)
            ' Rebinding here keeps the fields pointing at the table and columns that are present
            ' after the read.
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces the data set's current schema as an XmlSchema object by writing it to memory and
    ''' parsing it back. Both schema provider functions in this file call it to get the schema they
    ''' add to an XmlSchemaSet.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        ' WriteXmlSchema describes the tables and columns as they stand on this instance now, so
        ' any schema changes made to it at run time appear in the result.
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The stream is rewound after writing. Reading from where the writer stopped would find no
        ' content.
        stream.Position = 0
        ' XmlSchema.Read gets no validation handler, so a schema it cannot read raises an
        ' exception instead of being reported to a callback.
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Callers that need both the table and its columns bound use this form. It runs after Merge,
    ''' after Clone, at the end of ReadXmlSerializable and when a table or relation is removed.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Binds the table field by name. When initTable is True and the table is present, it then lets
    ''' the table bind its own column fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The table is found by name. A missing table gives Nothing. A table of that name that is
        ' a plain DataTable fails the cast with InvalidCastException.
        Me.tableОтчет_Техническое_задание_qry = CType(MyBase.Tables("Отчет_Техническое_задание_qry"),Отчет_Техническое_задание_qryDataTable)
        ' Passing False skips rebinding the table's column fields, for callers whose columns are
        ' already bound.
        If (initTable = true) Then
            ' The Nothing check makes a missing table a quiet case: the field becomes Nothing and
            ' no column binding is attempted.
            If (Not (Me.tableОтчет_Техническое_задание_qry) Is Nothing) Then
                Me.tableОтчет_Техническое_задание_qry.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Defines the schema of a new instance: first the data-set settings, then the typed table,
    ''' whose own constructor creates its columns. Both the public constructor and
    ''' InitializeDerivedDataSet call this.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        ' DataSetName is also the root element name the data set uses in its XML, and it matches
        ' the XmlRoot attribute on this class.
        Me.DataSetName = "Отчеты_DataSet"
        ' An empty prefix writes the data set's elements without a namespace prefix.
        Me.Prefix = ""
        ' This namespace is written with the XML schema and data, and GetTypedDataSetSchema and
        ' GetTypedTableSchema publish it. Changing it changes the namespace of everything written
        ' from this data set.
        Me.Namespace = "http://tempuri.org/Управление_холдингом_Пример_01DataSet.xsd"
        ' With EnforceConstraints True, constraints are checked as rows are added or changed.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The new table already has its 18 columns when its constructor returns, so the field is
        ' usable as soon as it is set.
        Me.tableОтчет_Техническое_задание_qry = New Отчет_Техническое_задание_qryDataTable()
        MyBase.Tables.Add(Me.tableОтчет_Техническое_задание_qry)
    End Sub
    
    ''' <summary>
    ''' The designer looks for a ShouldSerialize function named after a property. Returning False
    ''' tells it not to persist the table property itself.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeОтчет_Техническое_задание_qry() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Handles CollectionChanged from both the Tables and the Relations collections, as wired up by
    ''' the constructors.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removal needs handling. InitVars then finds no table of that name and sets the
        ' field to Nothing, so the Отчет_Техническое_задание_qry property returns Nothing rather
        ' than a table no longer in the set.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Supplies the XML schema type for this data set when XmlSerializer or a service description
    ''' asks for it, through the XmlSchemaProvider attribute on this class. It returns a complex
    ''' type whose content is one element in the data set's namespace. It also makes sure the data
    ''' set's full schema is in xs, so that element can be resolved.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A new instance is built only to read its namespace and its serialized schema; its rows
        ' are never used.
        Dim ds As Отчеты_DataSet = New Отчеты_DataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' ProcessContents is left unset, so the wildcard uses the XML Schema default of strict
        ' processing. The element must then match a definition in the schema added to xs.
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        ' The type accepts any element in this data set's namespace, so the tables are described
        ' by the schema added to the set, not by this type.
        any.Namespace = ds.Namespace
        ' The sequence holds only this wildcard, with its default occurrence of exactly one.
        sequence.Items.Add(any)
        type.Particle = sequence
        ' The schema comes from a fresh instance built by the public constructor. It therefore
        ' always reflects the schema InitClass builds and never run-time changes made to some
        ' other instance.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' If an identical schema is already in the set, the function returns without adding, so
        ' repeated calls against one set add this schema at most once. A different schema under
        ' the same target namespace does not stop the Add below.
        If xs.Contains(dsSchema.TargetNamespace) Then
            ' Each schema is written to its own stream so the two can be compared as written bytes
            ' rather than as object graphs. s1 holds this data set's schema, and s2 holds each
            ' candidate in turn.
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' This data set's schema is written once, before the loop, and the same bytes are
                ' reused against every candidate.
                dsSchema.Write(s1)
                ' Only schemas registered under the same target namespace are candidates. Schemas
                ' in other namespaces are never compared.
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' This clears the previous candidate's bytes before the next one is written.
                    ' Without it, a shorter schema written over a longer one would keep the old
                    ' tail, and the length test would compare the wrong length.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Schemas of different lengths cannot be equal, so the byte loop runs only for
                    ' candidates of the same length.
                    If (s1.Length = s2.Length) Then
                        ' Both streams are rewound so the comparison starts at the first byte of
                        ' each. s1 also has to be rewound again for each new candidate, because
                        ' the previous comparison moved it.
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' This compares the two written schemas byte by byte and stops at the
                        ' first difference. Take two 500-byte streams that differ at their 120th
                        ' byte: the loop ends with s1.Position at 120, short of 500, so that
                        ' schema is not taken as equal.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 means every byte matched. Since the lengths are
                        ' equal, the two written schemas are identical.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Both streams are closed whether a match returns early or a write throws.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Execution reaches this line when xs has no schema under this target namespace, or when
        ' none of those schemas matched byte for byte. The returned type is the same object on
        ' either path; only whether xs gains the schema differs.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Handler type for the four typed row events of the table. The argument carries the row,
    ''' already cast to the typed class, and the DataRowAction of the change.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Отчет_Техническое_задание_qryRowChangeEventHandler(ByVal sender As Object, ByVal e As Отчет_Техническое_задание_qryRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Отчет_Техническое_задание_qryDataTable
        Inherits Global.System.Data.TypedTableBase(Of Отчет_Техническое_задание_qryRow)
        
        ''' <summary>
        ''' The column fields are set by InitClass at construction and bound again by name in
        ''' InitVars after a clone or a restore.
        ''' </summary>
        Private columnSupportID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' ProjectID is the second column InitClass adds, so it sits at index 1 of the values array
        ''' in AddОтчет_Техническое_задание_qryRow.
        ''' </summary>
        Private columnProjectID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The IsOn column holds Boolean values; its typed property raises StrongTypingException on
        ''' null rather than returning False.
        ''' </summary>
        Private columnIsOn As Global.System.Data.DataColumn
        
        Private columnb_TicketID As Global.System.Data.DataColumn
        
        Private columnRatingID As Global.System.Data.DataColumn
        
        Private columnUserID As Global.System.Data.DataColumn
        
        Private columnStatusID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The Category column is a String column limited to 150 characters by InitClass.
        ''' </summary>
        Private columnCategory As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' DateCreated, DateClosed and DateModified are Date columns. Each of them can be null only
        ''' through its SetXxxNull method or through loaded data.
        ''' </summary>
        Private columnDateCreated As Global.System.Data.DataColumn
        
        Private columnDateClosed As Global.System.Data.DataColumn
        
        Private columnDateModified As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The Исправлено column is a String column with the same very large length limit as Notes.
        ''' </summary>
        Private columnИсправлено As Global.System.Data.DataColumn
        
        Private columnProject As Global.System.Data.DataColumn
        
        Private columnLocalName As Global.System.Data.DataColumn
        
        Private columnUserName As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnRating As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates an empty typed table named Отчет_Техническое_задание_qry with all 18 columns.
        ''' The name must match the one that the data set's InitVars and its XML read paths look up,
        ''' or those lookups find no table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Отчет_Техническое_задание_qry"
            Me.BeginInit
            ' Here InitClass creates the columns and sets the column fields directly, so no
            ' InitVars call follows.
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Takes over the definition of an existing plain table without copying its columns or
        ''' rows. The Merge that the data set runs afterwards fills it. The argument must not be
        ''' Nothing, because its TableName is read first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only where the source table
            ' differs from its data set, so values it inherited keep following the data set this
            ' table joins. Locales are compared by their names. The source table must belong to a
            ' DataSet, because its DataSet properties are read here. No columns are created in
            ' this constructor.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without any comparison against the data set.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            ' The base restores the columns, and InitVars binds the fields to them by name.
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns the field that InitClass or InitVars bound, with no lookup
        ''' at call time. It is Nothing if the last InitVars found no column under that name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SupportIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSupportID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProjectIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsOnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsOn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property b_TicketIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb_TicketID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RatingIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRatingID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StatusIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatusID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCategory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DateCreatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateCreated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DateClosedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateClosed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DateModifiedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateModified
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ИсправленоColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnИсправлено
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProject
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LocalNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RatingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRating
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable False keeps this count off property grids. The value is read from Rows.Count
        ''' on each call and is not stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' The count includes rows marked Deleted that have not yet been accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Default makes this the indexer, so table(i) returns the typed row at position i without
        ''' a cast by the caller. The cast cannot fail, because NewRowFromBuilder makes every row of
        ''' this table the typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Отчет_Техническое_задание_qryRow
            Get
                ' The index runs from 0 to Count - 1; with 3 rows, index 3 raises
                ' IndexOutOfRangeException. Reading a typed property of a Deleted row raises an
                ' exception.
                Return CType(Me.Rows(index),Отчет_Техническое_задание_qryRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowChanging before a change is committed, after the base DataTable
        ''' handlers have run.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Отчет_Техническое_задание_qryRowChanging As Отчет_Техническое_задание_qryRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged after a row has been added, changed, committed or rolled back.
        ''' The Action in the argument tells which of these happened.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Отчет_Техническое_задание_qryRowChanged As Отчет_Техническое_задание_qryRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting while the row still holds its current values, so handlers can
        ''' still read its typed properties here.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Отчет_Техническое_задание_qryRowDeleting As Отчет_Техническое_задание_qryRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted once the row has been marked Deleted.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Отчет_Техническое_задание_qryRowDeleted As Отчет_Техническое_задание_qryRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that the caller filled through its typed properties. Columns left unset keep
        ''' their defaults, and SupportID keeps the value the auto-increment gave the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddОтчет_Техническое_задание_qryRow(ByVal row As Отчет_Техническое_задание_qryRow)
            ' The row must come from this table's NewRow and must not already be in a table, or
            ' Rows.Add throws.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and adds a row in one call from 17 values, one for each column except
        ''' SupportID. The row is returned so the caller can read the SupportID it received.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddОтчет_Техническое_задание_qryRow( _
                    ByVal ProjectID As Integer,  _
                    ByVal IsOn As Boolean,  _
                    ByVal b_TicketID As Integer,  _
                    ByVal RatingID As Integer,  _
                    ByVal UserID As Integer,  _
                    ByVal StatusID As Integer,  _
                    ByVal Category As String,  _
                    ByVal Notes As String,  _
                    ByVal DateCreated As Date,  _
                    ByVal DateClosed As Date,  _
                    ByVal DateModified As Date,  _
                    ByVal Исправлено As String,  _
                    ByVal Project As String,  _
                    ByVal LocalName As String,  _
                    ByVal UserName As String,  _
                    ByVal Status As String,  _
                    ByVal Rating As String) As Отчет_Техническое_задание_qryRow
            ' NewRow yields a typed row because NewRowFromBuilder is overridden below, so this
            ' cast holds.
            Dim rowОтчет_Техническое_задание_qryRow As Отчет_Техническое_задание_qryRow = CType(Me.NewRow,Отчет_Техническое_задание_qryRow)
            ' Values go into the row by position, so this array must keep the column order that
            ' InitClass builds. SupportID is at index 0, ProjectID at 1, and so on up to Rating at
            ' 17, for 18 values in all. Index 0 is Nothing so that SupportID takes its next
            ' auto-increment value rather than one from the caller. A String argument passed as
            ' Nothing leaves that column null, which the matching IsXxxNull function then reports.
            ' The Integer, Boolean and Date arguments cannot carry null, so a Date left at its
            ' default is stored as that date, not as null.
            Dim columnValuesArray() As Object = New Object() {Nothing, ProjectID, IsOn, b_TicketID, RatingID, UserID, StatusID, Category, Notes, DateCreated, DateClosed, DateModified, Исправлено, Project, LocalName, UserName, Status, Rating}
            ' Assigning ItemArray checks each value against its column. A string over its column's
            ' MaxLength, such as a Project of 51 characters, makes this line throw before the row
            ' is added.
            rowОтчет_Техническое_задание_qryRow.ItemArray = columnValuesArray
            ' Rows.Add gives the row the Added state and raises the row-changing and row-changed
            ' events with the action Add.
            Me.Rows.Add(rowОтчет_Техническое_задание_qryRow)
            Return rowОтчет_Техническое_задание_qryRow
        End Function
        
        ''' <summary>
        ''' Returns a copy of the table's schema without its rows. InitVars then rebinds the copy's
        ''' column fields by name to whatever columns the copy holds after the base Clone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Отчет_Техническое_задание_qryDataTable = CType(MyBase.Clone,Отчет_Техническое_задание_qryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Clone goes through this, so the copy is the typed table class and not a plain
            ' DataTable.
            Return New Отчет_Техническое_задание_qryDataTable()
        End Function
        
        ''' <summary>
        ''' Binds each column field by name. The data set's InitVars, this table's Clone and its
        ''' serialization constructor call it after the column objects may have changed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Each column is looked up by name. A column missing under its name leaves its field
            ' Nothing, and every typed row member that reads that column then fails.
            Me.columnSupportID = MyBase.Columns("SupportID")
            Me.columnProjectID = MyBase.Columns("ProjectID")
            Me.columnIsOn = MyBase.Columns("IsOn")
            Me.columnb_TicketID = MyBase.Columns("b_TicketID")
            Me.columnRatingID = MyBase.Columns("RatingID")
            Me.columnUserID = MyBase.Columns("UserID")
            Me.columnStatusID = MyBase.Columns("StatusID")
            Me.columnCategory = MyBase.Columns("Category")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnDateCreated = MyBase.Columns("DateCreated")
            Me.columnDateClosed = MyBase.Columns("DateClosed")
            Me.columnDateModified = MyBase.Columns("DateModified")
            Me.columnИсправлено = MyBase.Columns("Исправлено")
            Me.columnProject = MyBase.Columns("Project")
            Me.columnLocalName = MyBase.Columns("LocalName")
            Me.columnUserName = MyBase.Columns("UserName")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnRating = MyBase.Columns("Rating")
        End Sub
        
        ''' <summary>
        ''' Creates the 18 columns, each mapped as an XML element, and then sets the auto-increment
        ''' on SupportID and the length limits on the string columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Passing Nothing as the expression makes each column a plain stored column rather
            ' than a computed one.
            Me.columnSupportID = New Global.System.Data.DataColumn("SupportID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupportID)
            Me.columnProjectID = New Global.System.Data.DataColumn("ProjectID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectID)
            Me.columnIsOn = New Global.System.Data.DataColumn("IsOn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsOn)
            Me.columnb_TicketID = New Global.System.Data.DataColumn("b_TicketID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnb_TicketID)
            Me.columnRatingID = New Global.System.Data.DataColumn("RatingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRatingID)
            Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            Me.columnStatusID = New Global.System.Data.DataColumn("StatusID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusID)
            Me.columnCategory = New Global.System.Data.DataColumn("Category", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategory)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnDateCreated = New Global.System.Data.DataColumn("DateCreated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateCreated)
            Me.columnDateClosed = New Global.System.Data.DataColumn("DateClosed", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateClosed)
            Me.columnDateModified = New Global.System.Data.DataColumn("DateModified", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateModified)
            Me.columnИсправлено = New Global.System.Data.DataColumn("Исправлено", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnИсправлено)
            Me.columnProject = New Global.System.Data.DataColumn("Project", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProject)
            Me.columnLocalName = New Global.System.Data.DataColumn("LocalName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalName)
            Me.columnUserName = New Global.System.Data.DataColumn("UserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserName)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnRating = New Global.System.Data.DataColumn("Rating", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRating)
            ' Only SupportID is auto-incremented. Every other column takes what the caller or the
            ' loaded data supplies.
            Me.columnSupportID.AutoIncrement = true
            ' Seed -1 and step -1 give rows added here SupportID values of -1, -2, -3 and so on.
            ' These keys stay negative, so they cannot equal a zero or positive key loaded into
            ' the same column.
            Me.columnSupportID.AutoIncrementSeed = -1
            Me.columnSupportID.AutoIncrementStep = -1
            Me.columnCategory.MaxLength = 150
            ' A string longer than its column's MaxLength is rejected when it is assigned. For
            ' example, a Category of 151 characters fails and one of 150 passes. Notes and
            ' Исправлено accept up to 536870910 characters.
            Me.columnNotes.MaxLength = 536870910
            Me.columnИсправлено.MaxLength = 536870910
            ' Project, Status and Rating share a limit of 50 characters, LocalName allows 150 and
            ' UserName 100. The integer, Boolean and Date columns have no length limit.
            Me.columnProject.MaxLength = 50
            Me.columnLocalName.MaxLength = 150
            Me.columnUserName.MaxLength = 100
            Me.columnStatus.MaxLength = 50
            Me.columnRating.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' Creates a typed row that has this table's schema but is not yet part of it. The row
        ''' stays detached until it is passed to AddОтчет_Техническое_задание_qryRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewОтчет_Техническое_задание_qryRow() As Отчет_Техническое_задание_qryRow
            Return CType(Me.NewRow,Отчет_Техническое_задание_qryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' NewRow goes through this, so every row of this table is the typed row class, and the
            ' casts to it in this file rely on that.
            Return New Отчет_Техническое_задание_qryRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row type this table holds, matching what NewRowFromBuilder
        ''' creates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Отчет_Техническое_задание_qryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The base handlers run first, then the typed event. The check on the event's backing
            ' field avoids building an event argument when no handler is attached.
            If (Not (Me.Отчет_Техническое_задание_qryRowChangedEvent) Is Nothing) Then
                ' The cast to the typed row cannot fail, because every row of this table comes
                ' from NewRowFromBuilder.
                RaiseEvent Отчет_Техническое_задание_qryRowChanged(Me, New Отчет_Техническое_задание_qryRowChangeEvent(CType(e.Row,Отчет_Техническое_задание_qryRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Follows the same pattern as OnRowChanged. An exception thrown by a RowChanging handler
        ''' stops the change from being made.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Отчет_Техническое_задание_qryRowChangingEvent) Is Nothing) Then
                RaiseEvent Отчет_Техническое_задание_qryRowChanging(Me, New Отчет_Техническое_задание_qryRowChangeEvent(CType(e.Row,Отчет_Техническое_задание_qryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Отчет_Техническое_задание_qryRowDeletedEvent) Is Nothing) Then
                ' Here the row is already deleted, so its typed properties, which read the current
                ' version, raise an exception.
                RaiseEvent Отчет_Техническое_задание_qryRowDeleted(Me, New Отчет_Техническое_задание_qryRowChangeEvent(CType(e.Row,Отчет_Техническое_задание_qryRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Handlers of the typed Deleting event still see the row's current values, unlike handlers
        ''' of the Deleted event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Отчет_Техническое_задание_qryRowDeletingEvent) Is Nothing) Then
                RaiseEvent Отчет_Техническое_задание_qryRowDeleting(Me, New Отчет_Техническое_задание_qryRowChangeEvent(CType(e.Row,Отчет_Техническое_задание_qryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveОтчет_Техническое_задание_qryRow(ByVal row As Отчет_Техническое_задание_qryRow)
            ' Rows.Remove takes the row out of the table entirely instead of leaving it marked
            ' Deleted, so no deletion remains among the table's changes.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies the XML schema type for this table on its own, through the XmlSchemaProvider
        ''' attribute on the table class. The type describes the table's XML form as an optional
        ''' inline XML Schema followed by a diffgram. It also carries fixed attributes that name the
        ''' data set namespace and the table class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh data set is built to supply both the namespace for the fixed attribute and
            ' the schema added to xs. Its table is not otherwise used.
            Dim ds As Отчеты_DataSet = New Отчеты_DataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' This allows an inline XML Schema ahead of the data, zero to any number of elements.
            ' Lax processing validates an element only where a definition for it is found.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for an unbounded maxOccurs, so any number of schema elements
            ' may appear.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' At least one element in the diffgram namespace is required, so the table's XML form
            ' is a diffgram that carries row states.
            any2.MinOccurs = New Decimal(1)
            ' MaxOccurs is left at its default of one, so exactly one diffgram element is allowed
            ' after the optional schema.
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' These fixed attributes tie the published type to this data set's namespace and to
            ' the typed table class name. Changing either one changes the published type.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' The class name is fixed text. Renaming the table class without changing this string
            ' leaves the published type naming the old class.
            attribute2.FixedValue = "Отчет_Техническое_задание_qryDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The whole data set schema is used here, so the set receives the same schema
            ' whichever of the two schema functions runs first.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' From here on the code matches GetTypedDataSetSchema: the schema is added to xs
            ' unless a byte-identical one is already registered under its target namespace.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' As in GetTypedDataSetSchema, the candidate stream is emptied before each
                        ' write so that a shorter candidate leaves no old bytes behind.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' A match means every byte agreed, so xs is left unchanged and only
                            ' the type is returned.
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
            ' Reached when xs has no identical schema, so this data set's schema is registered and
            ' the type refers to it.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Отчет_Техническое_задание_qryRow
        Inherits Global.System.Data.DataRow
        
        Private tableОтчет_Техническое_задание_qry As Отчет_Техническое_задание_qryDataTable
        
        ''' <summary>
        ''' Friend keeps code outside the assembly from creating rows directly. In this file, rows
        ''' are created through the table's NewRowFromBuilder, which passes the builder on here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The owning table is cached once, and every typed member reads its column through it.
            Me.tableОтчет_Техническое_задание_qry = CType(Me.Table,Отчет_Техническое_задание_qryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SupportID() As Integer
            Get
                ' A null value fails the cast with InvalidCastException. That exception is
                ' rethrown as StrongTypingException with the original as the inner exception. Call
                ' IsSupportIDNull first when the column may be null. The same holds for every
                ' typed property below.
                Try 
                    Return CType(Me(Me.tableОтчет_Техническое_задание_qry.SupportIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'SupportID' в таблице 'Отчет_Техническое_задание_qry' рав"& _ 
                            "но DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning a value here replaces the negative number the auto-increment gave the
                ' row.
                Me(Me.tableОтчет_Техническое_задание_qry.SupportIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProjectID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableОтчет_Техническое_задание_qry.ProjectIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ProjectID' в таблице 'Отчет_Техническое_задание_qry' рав"& _ 
                            "но DBNull.", e)
                End Try
            End Get
            Set
                ' The setter does no range check of its own. The base DataRow enforces the
                ' column's type and, for strings, its MaxLength. Outside an edit, each assignment
                ' raises the table's row-changing and row-changed events with the action Change.
                Me(Me.tableОтчет_Техническое_задание_qry.ProjectIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsOn() As Boolean
            Get
                Try 
                    ' A null IsOn raises StrongTypingException instead of returning False, so
                    ' False is only ever a stored value.
                    Return CType(Me(Me.tableОтчет_Техническое_задание_qry.IsOnColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'IsOn' в таблице 'Отчет_Техническое_задание_qry' равно D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableОтчет_Техническое_задание_qry.IsOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property b_TicketID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableОтчет_Техническое_задание_qry.b_TicketIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'b_TicketID' в таблице 'Отчет_Техническое_задание_qry' "& _ 
                            "равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableОтчет_Техническое_задание_qry.b_TicketIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RatingID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableОтчет_Техническое_задание_qry.RatingIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RatingID' в таблице 'Отчет_Техническое_задание_qry' рав"& _ 
                            "но DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableОтчет_Техническое_задание_qry.RatingIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableОтчет_Техническое_задание_qry.UserIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'UserID' в таблице 'Отчет_Техническое_задание_qry' равно"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableОтчет_Техническое_задание_qry.UserIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StatusID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableОтчет_Техническое_задание_qry.StatusIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'StatusID' в таблице 'Отчет_Техническое_задание_qry' рав"& _ 
                            "но DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableОтчет_Техническое_задание_qry.StatusIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Category() As String
            Get
                Try 
                    ' A null String column does not come back as Nothing or as an empty string;
                    ' this getter throws, so IsCategoryNull has to be checked first.
                    Return CType(Me(Me.tableОтчет_Техническое_задание_qry.CategoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'Category' в таблице 'Отчет_Техническое_задание_qry' ра"& _ 
                            "вно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableОтчет_Техническое_задание_qry.CategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableОтчет_Техническое_задание_qry.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'Notes' в таблице 'Отчет_Техническое_задание_qry' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableОтчет_Техническое_задание_qry.NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DateCreated() As Date
            Get
                Try 
                    Return CType(Me(Me.tableОтчет_Техническое_задание_qry.DateCreatedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'DateCreated' в таблице 'Отчет_Техническое_задание_qry' "& _ 
                            "равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableОтчет_Техническое_задание_qry.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DateClosed() As Date
            Get
                Try 
                    ' This getter cannot return an empty value, so IsDateClosedNull is the only
                    ' way to tell that no closing date is stored.
                    Return CType(Me(Me.tableОтчет_Техническое_задание_qry.DateClosedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'DateClosed' в таблице 'Отчет_Техническое_задание_qry' р"& _ 
                            "авно DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning a date makes IsDateClosedNull return False. Use SetDateClosedNull to
                ' clear it again.
                Me(Me.tableОтчет_Техническое_задание_qry.DateClosedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DateModified() As Date
            Get
                Try 
                    Return CType(Me(Me.tableОтчет_Техническое_задание_qry.DateModifiedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'DateModified' в таблице 'Отчет_Техническое_задание_qry'"& _ 
                            " равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableОтчет_Техническое_задание_qry.DateModifiedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Исправлено() As String
            Get
                Try 
                    ' String getters return the stored text unchanged, including an empty string,
                    ' which IsИсправленоNull reports as not null.
                    Return CType(Me(Me.tableОтчет_Техническое_задание_qry.ИсправленоColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'Исправлено' в таблице 'Отчет_Техническое_задание_qry' р"& _ 
                            "авно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableОтчет_Техническое_задание_qry.ИсправленоColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Project() As String
            Get
                Try 
                    Return CType(Me(Me.tableОтчет_Техническое_задание_qry.ProjectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'Project' в таблице 'Отчет_Техническое_задание_qry' рав"& _ 
                            "но DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableОтчет_Техническое_задание_qry.ProjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LocalName() As String
            Get
                Try 
                    Return CType(Me(Me.tableОтчет_Техническое_задание_qry.LocalNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'LocalName' в таблице 'Отчет_Техническое_задание_qry' р"& _ 
                            "авно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableОтчет_Техническое_задание_qry.LocalNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserName() As String
            Get
                Try 
                    Return CType(Me(Me.tableОтчет_Техническое_задание_qry.UserNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'UserName' в таблице 'Отчет_Техническое_задание_qry' рав"& _ 
                            "но DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableОтчет_Техническое_задание_qry.UserNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableОтчет_Техническое_задание_qry.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'Status' в таблице 'Отчет_Техническое_задание_qry' равн"& _ 
                            "о DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableОтчет_Техническое_задание_qry.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rating() As String
            Get
                Try 
                    Return CType(Me(Me.tableОтчет_Техническое_задание_qry.RatingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'Rating' в таблице 'Отчет_Техническое_задание_qry' равно"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableОтчет_Техническое_задание_qry.RatingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSupportIDNull() As Boolean
            ' Checks the stored value for DBNull without going through the typed getter, so it
            ' never raises StrongTypingException.
            Return Me.IsNull(Me.tableОтчет_Техническое_задание_qry.SupportIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSupportIDNull()
            ' After this, the SupportID getter throws until a value is assigned again. The same
            ' holds for every SetXxxNull below.
            Me(Me.tableОтчет_Техническое_задание_qry.SupportIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProjectIDNull() As Boolean
            Return Me.IsNull(Me.tableОтчет_Техническое_задание_qry.ProjectIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProjectIDNull()
            ' Storing DBNull goes through the same indexer as the typed setter, so it raises the
            ' same row events and counts as a change to the row.
            Me(Me.tableОтчет_Техническое_задание_qry.ProjectIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIsOnNull() As Boolean
            Return Me.IsNull(Me.tableОтчет_Техническое_задание_qry.IsOnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIsOnNull()
            Me(Me.tableОтчет_Техническое_задание_qry.IsOnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isb_TicketIDNull() As Boolean
            Return Me.IsNull(Me.tableОтчет_Техническое_задание_qry.b_TicketIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setb_TicketIDNull()
            Me(Me.tableОтчет_Техническое_задание_qry.b_TicketIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRatingIDNull() As Boolean
            Return Me.IsNull(Me.tableОтчет_Техническое_задание_qry.RatingIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRatingIDNull()
            Me(Me.tableОтчет_Техническое_задание_qry.RatingIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUserIDNull() As Boolean
            Return Me.IsNull(Me.tableОтчет_Техническое_задание_qry.UserIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUserIDNull()
            Me(Me.tableОтчет_Техническое_задание_qry.UserIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStatusIDNull() As Boolean
            Return Me.IsNull(Me.tableОтчет_Техническое_задание_qry.StatusIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStatusIDNull()
            Me(Me.tableОтчет_Техническое_задание_qry.StatusIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCategoryNull() As Boolean
            Return Me.IsNull(Me.tableОтчет_Техническое_задание_qry.CategoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCategoryNull()
            Me(Me.tableОтчет_Техническое_задание_qry.CategoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNotesNull() As Boolean
            Return Me.IsNull(Me.tableОтчет_Техническое_задание_qry.NotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNotesNull()
            Me(Me.tableОтчет_Техническое_задание_qry.NotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDateCreatedNull() As Boolean
            Return Me.IsNull(Me.tableОтчет_Техническое_задание_qry.DateCreatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDateCreatedNull()
            Me(Me.tableОтчет_Техническое_задание_qry.DateCreatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDateClosedNull() As Boolean
            Return Me.IsNull(Me.tableОтчет_Техническое_задание_qry.DateClosedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDateClosedNull()
            Me(Me.tableОтчет_Техническое_задание_qry.DateClosedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDateModifiedNull() As Boolean
            Return Me.IsNull(Me.tableОтчет_Техническое_задание_qry.DateModifiedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDateModifiedNull()
            Me(Me.tableОтчет_Техническое_задание_qry.DateModifiedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsИсправленоNull() As Boolean
            Return Me.IsNull(Me.tableОтчет_Техническое_задание_qry.ИсправленоColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetИсправленоNull()
            Me(Me.tableОтчет_Техническое_задание_qry.ИсправленоColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProjectNull() As Boolean
            Return Me.IsNull(Me.tableОтчет_Техническое_задание_qry.ProjectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProjectNull()
            Me(Me.tableОтчет_Техническое_задание_qry.ProjectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLocalNameNull() As Boolean
            Return Me.IsNull(Me.tableОтчет_Техническое_задание_qry.LocalNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLocalNameNull()
            Me(Me.tableОтчет_Техническое_задание_qry.LocalNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUserNameNull() As Boolean
            Return Me.IsNull(Me.tableОтчет_Техническое_задание_qry.UserNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUserNameNull()
            Me(Me.tableОтчет_Техническое_задание_qry.UserNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableОтчет_Техническое_задание_qry.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStatusNull()
            Me(Me.tableОтчет_Техническое_задание_qry.StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRatingNull() As Boolean
            Return Me.IsNull(Me.tableОтчет_Техническое_задание_qry.RatingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRatingNull()
            Me(Me.tableОтчет_Техническое_задание_qry.RatingColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class Отчет_Техническое_задание_qryRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Set once in the constructor and exposed read-only, so handlers cannot swap the row or
        ''' the action they receive.
        ''' </summary>
        Private eventRow As Отчет_Техническое_задание_qryRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The table's OnRow overrides build one of these for each typed event they raise, passing
        ''' the row cast to the typed class and the action from the base event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As Отчет_Техническое_задание_qryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As Отчет_Техническое_задание_qryRow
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

' Holds one in-memory table, M_HtsB07x01Meisai, inside a DataSet subclass. The classes are a table
' with 21 columns keyed on JimushoID, NaibuID and MeisaiID, a row class with raw and typed
' accessors for every column, and an event-argument class for typed row events. The dataset either
' builds its table through InitClass or rebuilds it from serialized XML or binary data. After any
' rebuild it must call InitVars so its cached table field, and the table's cached column fields,
' point at the objects actually held in the collections. Rows find each column by name through
' those cached fields. The two shared schema providers publish the dataset's XML schema into a
' schema set, skipping it when a byte-identical copy is already registered.
Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("HtsB07x01MeisaiData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class HtsB07x01MeisaiData
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Holds the same text that InitClass assigns to DataSetName and that the XmlRoot attribute on
    ''' this class uses as the root element name, so the three must be kept in step when renaming.
    ''' </summary>
    Public Const TypeDataSetId As String = "HtsB07x01MeisaiData"
    
    ''' <summary>
    ''' Cached typed handle on the single table. InitClass sets it when the dataset is built from
    ''' scratch, and InitVars re-reads it from Tables by name on every other path. It is therefore
    ''' only as current as the last InitVars call, and it becomes Nothing when no table of that name
    ''' is present.
    ''' </summary>
    Private tableM_HtsB07x01Meisai As M_HtsB07x01MeisaiDataTable
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode property. It starts at
    ''' IncludeSchema, and InitClass sets that value again. Clone copies it explicitly, because a
    ''' clone's own constructor would otherwise leave it at IncludeSchema.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket InitClass so the table, its columns and its key constraint
        ' are set up as one initialization step rather than as a series of separate schema
        ' changes.
        Me.BeginInit
        Me.InitClass
        ' The handlers are attached only after InitClass has added the table, so building the
        ' initial schema never reaches SchemaChanged. From here on, removing a table or relation
        ' makes SchemaChanged re-bind the typed field.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passes False for the base constructor's schema-construction flag. On the XML path the
        ' branches below then build the schema themselves, creating the table as the typed class
        ' rather than as a plain DataTable.
        MyBase.New(info, context, false)
        ' On the binary path the tables already exist once the base constructor returns.
        ' InitVars(False) therefore only re-binds the dataset's typed field and leaves column
        ' binding to the table's own deserialization constructor. The handlers are attached and
        ' the method returns early, skipping every XML step below.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' On the XML path the schema arrives as a string stored under the key XmlSchema. It is
        ' read before the mode test because both branches parse this same text.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema is parsed into a scratch DataSet, its table is re-created
        ' as the typed class, and the rest is merged in. With any other mode, the schema text is
        ' read straight into this instance.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' A plain DataSet parses the schema without running this class's InitClass. Its table
            ' therefore arrives as an ordinary DataTable, which the typed copy constructor below
            ' wraps.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' If the parsed schema has no table of that name, no typed table is added and InitVars
            ' later leaves the typed field Nothing. The copy constructor brings over table-level
            ' settings only and adds no columns; the columns arrive through the Merge further
            ' down.
            If (Not (ds.Tables("M_HtsB07x01Meisai")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB07x01MeisaiDataTable(ds.Tables("M_HtsB07x01Meisai")))
            End If
            ' Dataset-level settings are taken from the parsed schema so this instance carries the
            ' sender's name, prefix, namespace, locale, case sensitivity and constraint setting,
            ' rather than the values InitClass would have applied.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' A Merge with preserveChanges False and MissingSchemaAction.Add copies the scratch
            ' dataset's columns, constraints and relations into the typed table added above.
            ' InitVars with no argument then binds the typed field and all 21 column fields to the
            ' merged columns by name.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data travels separately from the schema. This loads it into whichever tables the
        ' branch above produced, so it has to run after either schema branch and before anything
        ' reads rows.
        Me.GetSerializationData(info, context)
        ' Attached last so that adding tables during the rebuild above never triggered
        ' SchemaChanged. Removals after construction re-bind the typed field exactly as they do
        ' for an instance built by the public constructor.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property M_HtsB07x01Meisai() As M_HtsB07x01MeisaiDataTable
        Get
            ' Returns the cached field rather than looking the table up. If code outside InitVars
            ' replaces the table in Tables, this keeps returning the old object until InitVars
            ' runs again.
            Return Me.tableM_HtsB07x01Meisai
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
            ' Only stores the value. The serialization constructor and ReadXmlSerializable decide
            ' their branch from the mode recorded in the incoming data, not from this field.
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            ' Shadows the base property only to change its designer-serialization attribute to
            ' Hidden. It returns the very same collection object as the base.
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            ' Same as Tables: the base collection itself, hidden from designer serialization and
            ' otherwise unchanged.
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' The base class calls this override when it needs the typed schema rebuilt in place, for
        ' example while deserializing with ExcludeSchema. It repeats the constructor's InitClass
        ' inside BeginInit and EndInit but attaches no SchemaChanged handlers.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base clone copies the schema into a fresh instance of this class. InitVars then
        ' re-reads the typed field and column fields from the clone's own Tables, so they refer to
        ' the table the clone really holds and not to one made during its construction.
        Dim cln As HtsB07x01MeisaiData = CType(MyBase.Clone,HtsB07x01MeisaiData)
        cln.InitVars
        ' Copied by hand because the clone's constructor runs InitClass, which resets the mode to
        ' IncludeSchema. A source set to ExcludeSchema would otherwise produce an IncludeSchema
        ' clone.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' False keeps designer code serialization from writing the Tables collection out. The
        ' typed table is recreated by InitClass instead, so serializing it as well would duplicate
        ' it.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' False for Relations for the same reason as Tables. This dataset defines no relations of
        ' its own in InitClass.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' Reached through XML serialization of the dataset. With IncludeSchema, Reset first
        ' empties this instance so the table InitClass created cannot collide with the one rebuilt
        ' from the stream. The stream is then read into a scratch DataSet and reshaped exactly as
        ' the serialization constructor does.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' ReadXml takes schema and data together from the reader. After the Merge below the
            ' rows are already present, so unlike the serialization constructor no separate
            ' data-loading step follows.
            ds.ReadXml(reader)
            If (Not (ds.Tables("M_HtsB07x01Meisai")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB07x01MeisaiDataTable(ds.Tables("M_HtsB07x01Meisai")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The Merge brings both the scratch dataset's columns and its rows into the empty
            ' typed table. InitVars then binds all fields, so typed row accessors work straight
            ' after reading.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Other modes read into the existing typed table built by the constructor. InitVars
            ' then re-binds the fields in case reading replaced or added tables.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' Round-trips the schema through memory. WriteXmlSchema writes this instance's current
        ' schema as XML to the stream, then XmlSchema.Read parses it back into an object model.
        ' Passing Nothing as the writer encoding gives UTF-8.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinds after writing. The writer leaves Position at the end, so without this the reader
        ' would start at the end and find no content.
        stream.Position = 0
        ' Passing Nothing as the validation handler means a schema error is thrown as an exception
        ' rather than reported to a callback.
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' The parameterless form re-binds both the dataset's table field and the table's 21 column
        ' fields. The Merge-based rebuilds and Clone need that, since their columns were not
        ' created by the table's InitClass.
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The cast requires the table named M_HtsB07x01Meisai, when present, to be the typed
        ' class; a plain DataTable of that name fails the conversion. If no table has that name,
        ' the lookup yields Nothing and so does the field.
        Me.tableM_HtsB07x01Meisai = CType(MyBase.Tables("M_HtsB07x01Meisai"),M_HtsB07x01MeisaiDataTable)
        ' A False argument skips the column re-binding. It is meant for the binary deserialization
        ' path, where the table's own constructor has already bound its columns.
        If (initTable = true) Then
            If (Not (Me.tableM_HtsB07x01Meisai) Is Nothing) Then
                Me.tableM_HtsB07x01Meisai.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        ' Fixes the dataset's identity and creates its only table. The public constructor and
        ' InitializeDerivedDataSet both depend on it. EnforceConstraints True makes the key
        ' uniqueness and non-null rules apply on every add and edit, not only when constraints are
        ' later switched on.
        Me.DataSetName = "HtsB07x01MeisaiData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_HtsB07x01Meisai = New M_HtsB07x01MeisaiDataTable()
        ' The table is added to the collection before CaseSensitive is set on the dataset. The
        ' table's own InitClass has already set its CaseSensitive to True, so JimushoID keys
        ' compare case-sensitively either way.
        MyBase.Tables.Add(Me.tableM_HtsB07x01Meisai)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_HtsB07x01Meisai() As Boolean
        ' False keeps designer serialization from writing this table property's content. The table
        ' comes from InitClass, and writing it out as well would duplicate it.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals matter here. Removing the table would leave the typed field pointing at a
        ' detached table, so InitVars re-reads it and finds Nothing. Additions and refreshes are
        ' ignored, so code that adds a replacement table must call InitVars itself.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' Used through the XmlSchemaProvider attribute when this type takes part in XML-serialized
        ' contracts. It returns a complex type that accepts an element from the dataset's
        ' namespace, and it ensures the dataset's full schema is present in xs once.
        Dim ds As HtsB07x01MeisaiData = New HtsB07x01MeisaiData()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        ' The wildcard is limited to the dataset's namespace. The real element definitions come
        ' from dsSchema, which is added to xs below unless an identical copy is already there.
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' When xs already holds schemas for the same target namespace, each one is written to
        ' bytes and compared with this schema's bytes. A byte-identical copy means the schema is
        ' already registered, and the type is returned without adding a duplicate.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                ' Several schemas can share one target namespace in a schema set, so every schema
                ' registered under it is tried in turn before adding.
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' SetLength(0) empties s2 before each candidate is written, so bytes left from
                    ' a longer earlier candidate cannot trail behind a shorter one.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Lengths must match before any byte comparison runs. For example, a
                    ' 2,040-byte dsSchema against a 2,051-byte candidate skips straight to the
                    ' next candidate, while 2,040 against 2,040 rewinds both streams and compares.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Reads one byte from each stream per step and stops at the first unequal
                        ' pair or when s1 is exhausted. The test after the loop treats reaching
                        ' the end of s1 as a match.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            ' An early Return from inside the Try still runs the Finally block
                            ' below, so both streams are closed on this path as well.
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Both memory streams are closed however the loop ends, whether by a match, by
                ' running out of candidates, or by an exception from Write.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when xs had no schema for this namespace or none of them matched byte for byte.
        ' Adding it here is what makes the dataset's definitions visible to the caller's schema
        ' set.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' The signature shared by the four typed row events on the table. The args carry the typed row
    ''' and the DataRowAction, so handlers need no cast.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub M_HtsB07x01MeisaiRowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsB07x01MeisaiRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class M_HtsB07x01MeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB07x01MeisaiRow)
        
        ''' <summary>
        ''' The 21 column fields below are filled by InitClass when the table is built from scratch,
        ''' and by InitVars by name when it was built any other way: the copy constructor plus
        ''' Merge, deserialization, or Clone. Every typed row accessor reaches its column through
        ''' one of these fields.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnMeisaiID As Global.System.Data.DataColumn
        
        Private columnJigyoNendoDateFrom As Global.System.Data.DataColumn
        
        Private columnJigyoNendoDateTo As Global.System.Data.DataColumn
        
        Private columnAoiroSaigaiKessonAoiro As Global.System.Data.DataColumn
        
        Private columnAoiroSaigaiKessonSaigai As Global.System.Data.DataColumn
        
        Private columnAoiroSaigaiKojoMisaiAoiro As Global.System.Data.DataColumn
        
        Private columnAoiroSaigaiKojoMisaiAoiroKbn As Global.System.Data.DataColumn
        
        Private columnAoiroSaigaiKojoMisaiSaigai As Global.System.Data.DataColumn
        
        Private columnAoiroSaigaiKojoMisaiSaigaiKbn As Global.System.Data.DataColumn
        
        Private columnAoiroSaigaiKojoMisaiTotal As Global.System.Data.DataColumn
        
        Private columnAoiroSaigaiTokiKojoGaku As Global.System.Data.DataColumn
        
        Private columnAoiroSaigaiTokiKojoGakuKbn As Global.System.Data.DataColumn
        
        Private columnAoiroSaigaiYokukiKojoGaku As Global.System.Data.DataColumn
        
        Private columnAoiroSaigaiYokukiKojoGakuKbn As Global.System.Data.DataColumn
        
        Private columnAoiroSaigaiYokukiKojoGakuAoiro As Global.System.Data.DataColumn
        
        Private columnAoiroSaigaiYokukiKojoGakuSaigai As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The name is set before InitClass so it is already in place when the columns and the
            ' Constraint1 key are added. BeginInit and EndInit bracket the whole setup.
            Me.TableName = "M_HtsB07x01Meisai"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when the source table
            ' overrode its dataset's setting. Otherwise the new table follows whatever dataset it
            ' joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form. ja-JP against ja-JP counts as equal and
            ' nothing is copied, while ja-JP against en-US copies the table's locale.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            ' MinimumCapacity is copied so the rebuilt table keeps the source's initial row
            ' allocation.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base restores columns and rows from info. InitVars then binds the column fields
            ' by name, because InitClass does not run on this path.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JimushoIDColumn() As Global.System.Data.DataColumn
            Get
                ' Each *Column property returns its cached field. Row accessors use the field's
                ' ColumnName, so a field left Nothing by InitVars, when its column is absent,
                ' makes those accessors throw NullReferenceException.
                Return Me.columnJimushoID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NaibuIDColumn() As Global.System.Data.DataColumn
            Get
                ' One of the three Constraint1 key columns, with AllowDBNull False. An Integer
                ' column whose raw value is read through NNaibuID.
                Return Me.columnNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MeisaiIDColumn() As Global.System.Data.DataColumn
            Get
                ' Last part of the composite key. FindByJimushoIDNaibuIDMeisaiID expects its value
                ' third.
                Return Me.columnMeisaiID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoNendoDateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoNendoDateFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoNendoDateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoNendoDateTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AoiroSaigaiKessonAoiroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAoiroSaigaiKessonAoiro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AoiroSaigaiKessonSaigaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAoiroSaigaiKessonSaigai
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AoiroSaigaiKojoMisaiAoiroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAoiroSaigaiKojoMisaiAoiro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AoiroSaigaiKojoMisaiAoiroKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAoiroSaigaiKojoMisaiAoiroKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AoiroSaigaiKojoMisaiSaigaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAoiroSaigaiKojoMisaiSaigai
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AoiroSaigaiKojoMisaiSaigaiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAoiroSaigaiKojoMisaiSaigaiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AoiroSaigaiKojoMisaiTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAoiroSaigaiKojoMisaiTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AoiroSaigaiTokiKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAoiroSaigaiTokiKojoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AoiroSaigaiTokiKojoGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAoiroSaigaiTokiKojoGakuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AoiroSaigaiYokukiKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAoiroSaigaiYokukiKojoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AoiroSaigaiYokukiKojoGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAoiroSaigaiYokukiKojoGakuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AoiroSaigaiYokukiKojoGakuAoiroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAoiroSaigaiYokukiKojoGakuAoiro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AoiroSaigaiYokukiKojoGakuSaigaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAoiroSaigaiYokukiKojoGakuSaigai
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
            Get
                ' Column of Byte arrays. Its typed row getter applies no null replacement and
                ' throws StrongTypingException when the value is DBNull.
                Return Me.columnRowVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Same as Rows.Count. Rows marked Deleted but not yet accepted are still counted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsB07x01MeisaiRow
            Get
                ' The index is zero-based into Rows. An index outside 0 to Count minus 1 makes
                ' Rows throw IndexOutOfRangeException. The cast relies on NewRowFromBuilder having
                ' created typed rows.
                Return CType(Me.Rows(index),M_HtsB07x01MeisaiRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB07x01MeisaiRowChanging As M_HtsB07x01MeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB07x01MeisaiRowChanged As M_HtsB07x01MeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB07x01MeisaiRowDeleting As M_HtsB07x01MeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB07x01MeisaiRowDeleted As M_HtsB07x01MeisaiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_HtsB07x01MeisaiRow(ByVal row As M_HtsB07x01MeisaiRow)
            ' Adds a row made by NewM_HtsB07x01MeisaiRow. The base checks Constraint1 and the
            ' non-null key columns on add, throwing ConstraintException for a duplicate key triple
            ' and NoNullAllowedException for a missing key part.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsB07x01MeisaiRow(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal MeisaiID As Integer, ByVal JigyoNendoDateFrom As Date, ByVal JigyoNendoDateTo As Date, ByVal AoiroSaigaiKessonAoiro As Boolean, ByVal AoiroSaigaiKessonSaigai As Boolean, ByVal AoiroSaigaiKojoMisaiAoiro As Decimal, ByVal AoiroSaigaiKojoMisaiAoiroKbn As Boolean, ByVal AoiroSaigaiKojoMisaiSaigai As Decimal, ByVal AoiroSaigaiKojoMisaiSaigaiKbn As Boolean, ByVal AoiroSaigaiKojoMisaiTotal As Decimal, ByVal AoiroSaigaiTokiKojoGaku As Decimal, ByVal AoiroSaigaiTokiKojoGakuKbn As Boolean, ByVal AoiroSaigaiYokukiKojoGaku As Decimal, ByVal AoiroSaigaiYokukiKojoGakuKbn As Boolean, ByVal AoiroSaigaiYokukiKojoGakuAoiro As Decimal, ByVal AoiroSaigaiYokukiKojoGakuSaigai As Decimal, ByVal RowVersion() As Byte, ByVal LastUpdateUserID As String, ByVal LastUpdateTime As Date) As M_HtsB07x01MeisaiRow
            ' Values are assigned by position through ItemArray, so the array order must match the
            ' column order in InitClass. Reordering columns there without reordering this array
            ' puts values in the wrong columns or fails conversion.
            Dim rowM_HtsB07x01MeisaiRow As M_HtsB07x01MeisaiRow = CType(Me.NewRow,M_HtsB07x01MeisaiRow)
            ' Every column receives an argument here, including Date, Boolean and Decimal values
            ' that cannot carry DBNull. To leave such a column empty, build the row with
            ' NewM_HtsB07x01MeisaiRow and use the matching Set...Null method instead.
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, MeisaiID, JigyoNendoDateFrom, JigyoNendoDateTo, AoiroSaigaiKessonAoiro, AoiroSaigaiKessonSaigai, AoiroSaigaiKojoMisaiAoiro, AoiroSaigaiKojoMisaiAoiroKbn, AoiroSaigaiKojoMisaiSaigai, AoiroSaigaiKojoMisaiSaigaiKbn, AoiroSaigaiKojoMisaiTotal, AoiroSaigaiTokiKojoGaku, AoiroSaigaiTokiKojoGakuKbn, AoiroSaigaiYokukiKojoGaku, AoiroSaigaiYokukiKojoGakuKbn, AoiroSaigaiYokukiKojoGakuAoiro, AoiroSaigaiYokukiKojoGakuSaigai, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsB07x01MeisaiRow.ItemArray = columnValuesArray
            ' Adding runs the key checks before the row is returned. If they fail, the exception
            ' propagates, nothing is returned, and the row stays detached.
            Me.Rows.Add(rowM_HtsB07x01MeisaiRow)
            Return rowM_HtsB07x01MeisaiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuIDMeisaiID(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal MeisaiID As Integer) As M_HtsB07x01MeisaiRow
            ' Looks up by the primary key that Constraint1 established, with values in key order,
            ' and returns Nothing when no row matches. Because CaseSensitive is True, Find with
            ' A01, 3, 1 does not return a row stored with JimushoID a01.
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, MeisaiID}),M_HtsB07x01MeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base builds the clone through CreateInstance and copies the columns into it.
            ' InitVars then binds the clone's column fields to those copied columns.
            Dim cln As M_HtsB07x01MeisaiDataTable = CType(MyBase.Clone,M_HtsB07x01MeisaiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets base operations such as Clone and Copy produce this typed class rather than a
            ' plain DataTable, so the typed accessors keep working on the result.
            Return New M_HtsB07x01MeisaiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Binds each field by column name; a name that is absent yields Nothing rather than an
            ' error. Renaming a column in InitClass requires the same name change here, or the
            ' field silently stays Nothing after deserialization or Clone.
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnMeisaiID = MyBase.Columns("MeisaiID")
            Me.columnJigyoNendoDateFrom = MyBase.Columns("JigyoNendoDateFrom")
            Me.columnJigyoNendoDateTo = MyBase.Columns("JigyoNendoDateTo")
            Me.columnAoiroSaigaiKessonAoiro = MyBase.Columns("AoiroSaigaiKessonAoiro")
            Me.columnAoiroSaigaiKessonSaigai = MyBase.Columns("AoiroSaigaiKessonSaigai")
            Me.columnAoiroSaigaiKojoMisaiAoiro = MyBase.Columns("AoiroSaigaiKojoMisaiAoiro")
            Me.columnAoiroSaigaiKojoMisaiAoiroKbn = MyBase.Columns("AoiroSaigaiKojoMisaiAoiroKbn")
            Me.columnAoiroSaigaiKojoMisaiSaigai = MyBase.Columns("AoiroSaigaiKojoMisaiSaigai")
            Me.columnAoiroSaigaiKojoMisaiSaigaiKbn = MyBase.Columns("AoiroSaigaiKojoMisaiSaigaiKbn")
            Me.columnAoiroSaigaiKojoMisaiTotal = MyBase.Columns("AoiroSaigaiKojoMisaiTotal")
            Me.columnAoiroSaigaiTokiKojoGaku = MyBase.Columns("AoiroSaigaiTokiKojoGaku")
            Me.columnAoiroSaigaiTokiKojoGakuKbn = MyBase.Columns("AoiroSaigaiTokiKojoGakuKbn")
            Me.columnAoiroSaigaiYokukiKojoGaku = MyBase.Columns("AoiroSaigaiYokukiKojoGaku")
            Me.columnAoiroSaigaiYokukiKojoGakuKbn = MyBase.Columns("AoiroSaigaiYokukiKojoGakuKbn")
            Me.columnAoiroSaigaiYokukiKojoGakuAoiro = MyBase.Columns("AoiroSaigaiYokukiKojoGakuAoiro")
            Me.columnAoiroSaigaiYokukiKojoGakuSaigai = MyBase.Columns("AoiroSaigaiYokukiKojoGakuSaigai")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Creates the 21 columns in the order that AddM_HtsB07x01MeisaiRow's value array
            ' relies on. Each column is element-mapped and has no expression or default value, so
            ' new rows start with DBNull in every column.
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnMeisaiID = New Global.System.Data.DataColumn("MeisaiID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeisaiID)
            Me.columnJigyoNendoDateFrom = New Global.System.Data.DataColumn("JigyoNendoDateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoNendoDateFrom)
            Me.columnJigyoNendoDateTo = New Global.System.Data.DataColumn("JigyoNendoDateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoNendoDateTo)
            Me.columnAoiroSaigaiKessonAoiro = New Global.System.Data.DataColumn("AoiroSaigaiKessonAoiro", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAoiroSaigaiKessonAoiro)
            Me.columnAoiroSaigaiKessonSaigai = New Global.System.Data.DataColumn("AoiroSaigaiKessonSaigai", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAoiroSaigaiKessonSaigai)
            Me.columnAoiroSaigaiKojoMisaiAoiro = New Global.System.Data.DataColumn("AoiroSaigaiKojoMisaiAoiro", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAoiroSaigaiKojoMisaiAoiro)
            Me.columnAoiroSaigaiKojoMisaiAoiroKbn = New Global.System.Data.DataColumn("AoiroSaigaiKojoMisaiAoiroKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAoiroSaigaiKojoMisaiAoiroKbn)
            Me.columnAoiroSaigaiKojoMisaiSaigai = New Global.System.Data.DataColumn("AoiroSaigaiKojoMisaiSaigai", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAoiroSaigaiKojoMisaiSaigai)
            Me.columnAoiroSaigaiKojoMisaiSaigaiKbn = New Global.System.Data.DataColumn("AoiroSaigaiKojoMisaiSaigaiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAoiroSaigaiKojoMisaiSaigaiKbn)
            Me.columnAoiroSaigaiKojoMisaiTotal = New Global.System.Data.DataColumn("AoiroSaigaiKojoMisaiTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAoiroSaigaiKojoMisaiTotal)
            Me.columnAoiroSaigaiTokiKojoGaku = New Global.System.Data.DataColumn("AoiroSaigaiTokiKojoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAoiroSaigaiTokiKojoGaku)
            Me.columnAoiroSaigaiTokiKojoGakuKbn = New Global.System.Data.DataColumn("AoiroSaigaiTokiKojoGakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAoiroSaigaiTokiKojoGakuKbn)
            Me.columnAoiroSaigaiYokukiKojoGaku = New Global.System.Data.DataColumn("AoiroSaigaiYokukiKojoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAoiroSaigaiYokukiKojoGaku)
            Me.columnAoiroSaigaiYokukiKojoGakuKbn = New Global.System.Data.DataColumn("AoiroSaigaiYokukiKojoGakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAoiroSaigaiYokukiKojoGakuKbn)
            Me.columnAoiroSaigaiYokukiKojoGakuAoiro = New Global.System.Data.DataColumn("AoiroSaigaiYokukiKojoGakuAoiro", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAoiroSaigaiYokukiKojoGakuAoiro)
            Me.columnAoiroSaigaiYokukiKojoGakuSaigai = New Global.System.Data.DataColumn("AoiroSaigaiYokukiKojoGakuSaigai", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAoiroSaigaiYokukiKojoGakuSaigai)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            ' The True flag makes Constraint1 the table's primary key on JimushoID, NaibuID and
            ' MeisaiID. FindByJimushoIDNaibuIDMeisaiID depends on it, and a second row with the
            ' same triple is rejected on add or edit.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnMeisaiID}, true))
            ' Only the key parts reject DBNull. All other columns accept it, which is why only
            ' those 18 columns have Is...Null and Set...Null pairs on the row class.
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.columnMeisaiID.AllowDBNull = false
            ' Sets string comparison for this table itself, so JimushoID values that differ only
            ' in case are distinct keys even if the containing dataset's setting differs.
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_HtsB07x01MeisaiRow() As M_HtsB07x01MeisaiRow
            ' Returns a detached typed row with every column DBNull. It joins the table only when
            ' passed to AddM_HtsB07x01MeisaiRow, and the key parts must be set before that call.
            Return CType(Me.NewRow,M_HtsB07x01MeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base calls this for every new row. That is what makes rows from NewRow, and rows
            ' loaded by Merge or ReadXml, castable to M_HtsB07x01MeisaiRow.
            Return New M_HtsB07x01MeisaiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base which element type to use for typed row arrays, for example those
            ' returned by Select.
            Return GetType(M_HtsB07x01MeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base runs first so ordinary RowChanged handlers see the change before typed
            ' ones. The typed event and its args object are skipped entirely when no handler is
            ' attached.
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsB07x01MeisaiRowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsB07x01MeisaiRowChanged(Me, New M_HtsB07x01MeisaiRowChangeEvent(CType(e.Row,M_HtsB07x01MeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same ordering for RowChanging, which fires before the value is stored. An exception
            ' thrown by a handler propagates out of the attempted change.
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsB07x01MeisaiRowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsB07x01MeisaiRowChanging(Me, New M_HtsB07x01MeisaiRowChangeEvent(CType(e.Row,M_HtsB07x01MeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' RowDeleted fires after the row is marked Deleted. A handler that reads the current
            ' version of a column on such a row gets DeletedRowInaccessibleException and must ask
            ' for the Original version instead.
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsB07x01MeisaiRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsB07x01MeisaiRowDeleted(Me, New M_HtsB07x01MeisaiRowChangeEvent(CType(e.Row,M_HtsB07x01MeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' RowDeleting fires while the row's current values are still readable, so handlers
            ' that need the old values belong here rather than on Deleted.
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsB07x01MeisaiRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsB07x01MeisaiRowDeleting(Me, New M_HtsB07x01MeisaiRowChangeEvent(CType(e.Row,M_HtsB07x01MeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsB07x01MeisaiRow(ByVal row As M_HtsB07x01MeisaiRow)
            ' Rows.Remove detaches the row outright instead of marking it Deleted, so no deletion
            ' is recorded for a later AcceptChanges or data adapter update. The row's Delete
            ' method is the one that leaves a Deleted state.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Schema provider for XML serialization of the table on its own. The type accepts any
            ' number of XML Schema elements, the inline schema, followed by one diffgram element,
            ' and declares fixed namespace and tableTypeName attributes. The dataset's schema is
            ' added to xs with the same duplicate test as in GetTypedDataSetSchema.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsB07x01MeisaiData = New HtsB07x01MeisaiData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue allows zero or unbounded schema
            ' elements. Lax processing validates each one only where a matching definition is
            ' known.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1, with MaxOccurs left at its default of 1, requires exactly one diffgram
            ' element carrying the table's rows.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed attribute values tell a reader which dataset namespace and which typed
            ' table class the payload belongs to.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "M_HtsB07x01MeisaiDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The same byte-for-byte comparison as in GetTypedDataSetSchema. An identical schema
            ' already registered under this namespace means the type returns without adding
            ' anything to xs.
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
            ' Reached only when no identical schema was found. The schema generated from a fresh
            ' dataset instance is added to the caller's set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class M_HtsB07x01MeisaiRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Each row caches its typed table when constructed, and every accessor fetches column
        ''' names through it. The row must therefore belong to this table class, as rows from
        ''' NewRowFromBuilder do.
        ''' </summary>
        Private tableM_HtsB07x01Meisai As M_HtsB07x01MeisaiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast uses the Table that the builder attached the row to. Rows are built here by
            ' the table's NewRowFromBuilder.
            Me.tableM_HtsB07x01Meisai = CType(Me.Table,M_HtsB07x01MeisaiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                ' The N-prefixed properties give the raw stored object, DBNull.Value included, and
                ' their setters store whatever object is passed. They are the way to read a column
                ' without conversion or to write DBNull directly.
                Return Me(Me.tableM_HtsB07x01Meisai.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01Meisai.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                ' The typed JimushoID getter passes the stored object to NullReplace.NStr and
                ' returns that helper's result without any Try block. AllowDBNull False keeps
                ' DBNull out of this column once the row is in the table.
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB07x01Meisai.JimushoIDColumn.ColumnName))
            End Get
            Set
                ' Writing a key part on an attached row re-checks Constraint1. A value that
                ' duplicates another row's triple throws ConstraintException, and the old value
                ' remains.
                Me(Me.tableM_HtsB07x01Meisai.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsB07x01Meisai.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01Meisai.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                ' Converted through NullReplace.NInt with no Try block, the same pattern as
                ' JimushoID. The setter's Integer value is boxed into the column unchanged.
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsB07x01Meisai.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB07x01Meisai.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMeisaiID() As Object
            Get
                Return Me(Me.tableM_HtsB07x01Meisai.MeisaiIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01Meisai.MeisaiIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MeisaiID() As Integer
            Get
                ' MeisaiID follows the NaibuID pattern. Changing it on an attached row re-checks
                ' the key triple just as JimushoID does.
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsB07x01Meisai.MeisaiIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB07x01Meisai.MeisaiIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoNendoDateFrom() As Object
            Get
                Return Me(Me.tableM_HtsB07x01Meisai.JigyoNendoDateFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01Meisai.JigyoNendoDateFromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoNendoDateFrom() As Date
            Get
                Try 
                    ' Dates get no null replacement. CType on DBNull throws InvalidCastException,
                    ' which is rethrown as StrongTypingException with a message naming the table
                    ' and column and stating the value is DBNull. Call IsJigyoNendoDateFromNull
                    ' first when the column may be empty.
                    Return CType(Me(Me.tableM_HtsB07x01Meisai.JigyoNendoDateFromColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01Meisai' にある列 'JigyoNendoDateFrom' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01Meisai.JigyoNendoDateFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoNendoDateTo() As Object
            Get
                Return Me(Me.tableM_HtsB07x01Meisai.JigyoNendoDateToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01Meisai.JigyoNendoDateToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoNendoDateTo() As Date
            Get
                Try 
                    ' The same strict conversion applies to the other period date. A row made by
                    ' NewM_HtsB07x01MeisaiRow and never assigned this column throws here.
                    Return CType(Me(Me.tableM_HtsB07x01Meisai.JigyoNendoDateToColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01Meisai' にある列 'JigyoNendoDateTo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01Meisai.JigyoNendoDateToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAoiroSaigaiKessonAoiro() As Object
            Get
                Return Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiKessonAoiroColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiKessonAoiroColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AoiroSaigaiKessonAoiro() As Boolean
            Get
                Try 
                    ' Booleans go through NullReplace.NBool inside a Try. StrongTypingException is
                    ' raised only if that helper lets an InvalidCastException escape, so whether
                    ' DBNull reads as an error or as some value is decided by the helper.
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiKessonAoiroColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01Meisai' にある列 'AoiroSaigaiKessonAoiro' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiKessonAoiroColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAoiroSaigaiKessonSaigai() As Object
            Get
                Return Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiKessonSaigaiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiKessonSaigaiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AoiroSaigaiKessonSaigai() As Boolean
            Get
                Try 
                    ' Same NBool pattern as AoiroSaigaiKessonAoiro. Each Boolean column is read
                    ' and written independently of the others.
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiKessonSaigaiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01Meisai' にある列 'AoiroSaigaiKessonSaigai' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiKessonSaigaiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAoiroSaigaiKojoMisaiAoiro() As Object
            Get
                Return Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiKojoMisaiAoiroColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiKojoMisaiAoiroColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AoiroSaigaiKojoMisaiAoiro() As Decimal
            Get
                Try 
                    ' Decimal amounts go through NullReplace.NDec inside a Try, so DBNull handling
                    ' again rests with the helper, and only an escaping InvalidCastException
                    ' becomes StrongTypingException.
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiKojoMisaiAoiroColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01Meisai' にある列 'AoiroSaigaiKojoMisaiAoiro' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiKojoMisaiAoiroColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAoiroSaigaiKojoMisaiAoiroKbn() As Object
            Get
                Return Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiKojoMisaiAoiroKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiKojoMisaiAoiroKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AoiroSaigaiKojoMisaiAoiroKbn() As Boolean
            Get
                Try 
                    ' This Kbn flag is a separate Boolean column next to its amount. Nothing in
                    ' this class ties the flag's value to the amount's value.
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiKojoMisaiAoiroKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01Meisai' にある列 'AoiroSaigaiKojoMisaiAoiroKbn' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiKojoMisaiAoiroKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAoiroSaigaiKojoMisaiSaigai() As Object
            Get
                Return Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiKojoMisaiSaigaiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiKojoMisaiSaigaiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AoiroSaigaiKojoMisaiSaigai() As Decimal
            Get
                Try 
                    ' Same NDec pattern as the Aoiro amount. The setter stores the Decimal exactly
                    ' as given, with no rounding or range check here.
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiKojoMisaiSaigaiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01Meisai' にある列 'AoiroSaigaiKojoMisaiSaigai' の値は DBNu" & _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiKojoMisaiSaigaiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAoiroSaigaiKojoMisaiSaigaiKbn() As Object
            Get
                Return Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiKojoMisaiSaigaiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiKojoMisaiSaigaiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AoiroSaigaiKojoMisaiSaigaiKbn() As Boolean
            Get
                Try 
                    ' Flag paired with the Saigai amount, read through NBool like the other
                    ' Boolean columns.
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiKojoMisaiSaigaiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01Meisai' にある列 'AoiroSaigaiKojoMisaiSaigaiKbn' の値は DBNu" & _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiKojoMisaiSaigaiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAoiroSaigaiKojoMisaiTotal() As Object
            Get
                Return Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiKojoMisaiTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiKojoMisaiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AoiroSaigaiKojoMisaiTotal() As Decimal
            Get
                Try 
                    ' The total is stored as given. No accessor in this class derives it from, or
                    ' checks it against, the Aoiro and Saigai amounts.
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiKojoMisaiTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01Meisai' にある列 'AoiroSaigaiKojoMisaiTotal' の値は DBNull" & _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiKojoMisaiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAoiroSaigaiTokiKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiTokiKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiTokiKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AoiroSaigaiTokiKojoGaku() As Decimal
            Get
                Try 
                    ' Another Decimal read through NDec. Its Kbn flag is the next column in the
                    ' column order.
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiTokiKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01Meisai' にある列 'AoiroSaigaiTokiKojoGaku' の値は DBNull です" & _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiTokiKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAoiroSaigaiTokiKojoGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiTokiKojoGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiTokiKojoGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AoiroSaigaiTokiKojoGakuKbn() As Boolean
            Get
                Try 
                    ' Boolean flag read through NBool. Its raw value, DBNull included, is
                    ' available through NAoiroSaigaiTokiKojoGakuKbn.
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiTokiKojoGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01Meisai' にある列 'AoiroSaigaiTokiKojoGakuKbn' の値は DBNul" & _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiTokiKojoGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAoiroSaigaiYokukiKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiYokukiKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiYokukiKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AoiroSaigaiYokukiKojoGaku() As Decimal
            Get
                Try 
                    ' Decimal read through NDec. The Aoiro and Saigai columns further below are
                    ' separate stored values that are not summed here.
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiYokukiKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01Meisai' にある列 'AoiroSaigaiYokukiKojoGaku' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiYokukiKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAoiroSaigaiYokukiKojoGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiYokukiKojoGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiYokukiKojoGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AoiroSaigaiYokukiKojoGakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiYokukiKojoGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01Meisai' にある列 'AoiroSaigaiYokukiKojoGakuKbn' の値は DBNu" & _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiYokukiKojoGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAoiroSaigaiYokukiKojoGakuAoiro() As Object
            Get
                Return Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiYokukiKojoGakuAoiroColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiYokukiKojoGakuAoiroColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AoiroSaigaiYokukiKojoGakuAoiro() As Decimal
            Get
                Try 
                    ' Separate stored Decimal, independent of AoiroSaigaiYokukiKojoGaku, and read
                    ' through NDec.
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiYokukiKojoGakuAoiroColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01Meisai' にある列 'AoiroSaigaiYokukiKojoGakuAoiro' の値は DBNu" & _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiYokukiKojoGakuAoiroColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAoiroSaigaiYokukiKojoGakuSaigai() As Object
            Get
                Return Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiYokukiKojoGakuSaigaiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiYokukiKojoGakuSaigaiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AoiroSaigaiYokukiKojoGakuSaigai() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiYokukiKojoGakuSaigaiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01Meisai' にある列 'AoiroSaigaiYokukiKojoGakuSaigai' の値は DB" & _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiYokukiKojoGakuSaigaiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsB07x01Meisai.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01Meisai.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    ' The Byte array gets no null replacement. CType of DBNull throws, which is
                    ' rethrown as StrongTypingException, and IsRowVersionNull tells beforehand
                    ' whether a value is stored.
                    Return CType(Me(Me.tableM_HtsB07x01Meisai.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01Meisai' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01Meisai.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsB07x01Meisai.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01Meisai.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    ' Unlike the JimushoID getter, the same NStr call here sits inside a Try, so
                    ' an InvalidCastException escaping the helper surfaces as
                    ' StrongTypingException.
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB07x01Meisai.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01Meisai' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01Meisai.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsB07x01Meisai.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01Meisai.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    ' Same strict Date conversion as the period dates. There is no replacement
                    ' value, and IsLastUpdateTimeNull guards the read.
                    Return CType(Me(Me.tableM_HtsB07x01Meisai.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01Meisai' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01Meisai.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoNendoDateFromNull() As Boolean
            ' Tests the current value of the column, found by name. The typed getters for Date and
            ' Byte-array columns throw when this returns True.
            Return Me.IsNull(Me.tableM_HtsB07x01Meisai.JigyoNendoDateFromColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoNendoDateFromNull()
            ' Convert.DBNull is DBNull.Value. The typed setters cannot store it, because they take
            ' Date, Boolean or Decimal, so clearing a column goes through this method or the
            ' N-prefixed setter; on an attached row either one raises the usual row change events.
            Me(Me.tableM_HtsB07x01Meisai.JigyoNendoDateFromColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoNendoDateToNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x01Meisai.JigyoNendoDateToColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoNendoDateToNull()
            Me(Me.tableM_HtsB07x01Meisai.JigyoNendoDateToColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAoiroSaigaiKessonAoiroNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x01Meisai.AoiroSaigaiKessonAoiroColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAoiroSaigaiKessonAoiroNull()
            ' Clearing a Boolean column leaves the typed getter's result up to NullReplace.NBool.
            Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiKessonAoiroColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAoiroSaigaiKessonSaigaiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x01Meisai.AoiroSaigaiKessonSaigaiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAoiroSaigaiKessonSaigaiNull()
            Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiKessonSaigaiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAoiroSaigaiKojoMisaiAoiroNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x01Meisai.AoiroSaigaiKojoMisaiAoiroColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAoiroSaigaiKojoMisaiAoiroNull()
            Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiKojoMisaiAoiroColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAoiroSaigaiKojoMisaiAoiroKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x01Meisai.AoiroSaigaiKojoMisaiAoiroKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAoiroSaigaiKojoMisaiAoiroKbnNull()
            Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiKojoMisaiAoiroKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAoiroSaigaiKojoMisaiSaigaiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x01Meisai.AoiroSaigaiKojoMisaiSaigaiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAoiroSaigaiKojoMisaiSaigaiNull()
            Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiKojoMisaiSaigaiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAoiroSaigaiKojoMisaiSaigaiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x01Meisai.AoiroSaigaiKojoMisaiSaigaiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAoiroSaigaiKojoMisaiSaigaiKbnNull()
            Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiKojoMisaiSaigaiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAoiroSaigaiKojoMisaiTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x01Meisai.AoiroSaigaiKojoMisaiTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAoiroSaigaiKojoMisaiTotalNull()
            Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiKojoMisaiTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAoiroSaigaiTokiKojoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x01Meisai.AoiroSaigaiTokiKojoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAoiroSaigaiTokiKojoGakuNull()
            Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiTokiKojoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAoiroSaigaiTokiKojoGakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x01Meisai.AoiroSaigaiTokiKojoGakuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAoiroSaigaiTokiKojoGakuKbnNull()
            Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiTokiKojoGakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAoiroSaigaiYokukiKojoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x01Meisai.AoiroSaigaiYokukiKojoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAoiroSaigaiYokukiKojoGakuNull()
            Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiYokukiKojoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAoiroSaigaiYokukiKojoGakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x01Meisai.AoiroSaigaiYokukiKojoGakuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAoiroSaigaiYokukiKojoGakuKbnNull()
            Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiYokukiKojoGakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAoiroSaigaiYokukiKojoGakuAoiroNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x01Meisai.AoiroSaigaiYokukiKojoGakuAoiroColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAoiroSaigaiYokukiKojoGakuAoiroNull()
            Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiYokukiKojoGakuAoiroColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAoiroSaigaiYokukiKojoGakuSaigaiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x01Meisai.AoiroSaigaiYokukiKojoGakuSaigaiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAoiroSaigaiYokukiKojoGakuSaigaiNull()
            Me(Me.tableM_HtsB07x01Meisai.AoiroSaigaiYokukiKojoGakuSaigaiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x01Meisai.RowVersionColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            ' After clearing RowVersion, its typed getter throws until a new array is stored.
            Me(Me.tableM_HtsB07x01Meisai.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x01Meisai.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsB07x01Meisai.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x01Meisai.LastUpdateTimeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsB07x01Meisai.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class M_HtsB07x01MeisaiRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the typed row and the DataRowAction taken from the base event args when a typed
        ''' row event is raised. Both are set once in the constructor and exposed read-only.
        ''' </summary>
        Private eventRow As M_HtsB07x01MeisaiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As M_HtsB07x01MeisaiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            ' The action passed along is the base event's value, for example Add, Change or
            ' Delete, so handlers can tell the kinds of change apart without inspecting the row
            ' state.
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As M_HtsB07x01MeisaiRow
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
End Namespace

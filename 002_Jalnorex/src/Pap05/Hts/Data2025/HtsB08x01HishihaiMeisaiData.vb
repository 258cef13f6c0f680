' Keeps the rows of a single table, M_HtsB08x01HishihaiMeisai, in a typed DataSet. The outer class
' owns the table. The nested table class defines thirteen columns and a primary key over
' JimushoID, NaibuID and MeisaiID. The nested row class exposes each column both as a typed
' property and as a raw Object property. The DataSet caches a reference to its table and the table
' caches references to its columns; InitVars rebinds these caches after deserialization, XML
' reading, cloning or removal from the Tables collection. Row events from the base DataTable are
' raised again as typed events, and two shared schema methods check an XmlSchemaSet for an
' identical schema before adding their own.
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
 Global.System.Xml.Serialization.XmlRootAttribute("HtsB08x01HishihaiMeisaiData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class HtsB08x01HishihaiMeisaiData
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Holds the same text that InitClass assigns to DataSetName and that the XmlRoot attribute
    ''' uses as the root element name.
    ''' </summary>
    Public Const TypeDataSetId As String = "HtsB08x01HishihaiMeisaiData"
    
    ''' <summary>
    ''' Cached reference to the one typed table in this DataSet. It is set by InitClass or InitVars
    ''' and is Nothing when no table of that name is present in Tables.
    ''' </summary>
    Private tableM_HtsB08x01HishihaiMeisai As M_HtsB08x01HishihaiMeisaiDataTable
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode. It starts as IncludeSchema, so
    ''' schema text travels with the data unless a caller changes it.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit wrap the schema build, so the base DataSet postpones its
        ' initialization-time processing until InitClass has added the table.
        Me.BeginInit
        Me.InitClass
        ' One handler serves both collections. SchemaChanged only reacts to removals, so removing
        ' the table sets the cached field back to Nothing instead of leaving it pointing at a
        ' detached table.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' False tells the base constructor not to build the schema itself, because this
        ' constructor rebuilds the schema from the serialized information below.
        MyBase.New(info, context, false)
        ' When the payload was written in binary form, the base constructor has already restored
        ' the tables. Only the cached table reference needs to be picked up, and False skips the
        ' table's own InitVars.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema is stored as an XML string under the key "XmlSchema". Both branches below
        ' parse it through a StringReader.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema is first loaded into a plain DataSet so that the typed
        ' table can be put in place before the columns and settings are merged in.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' If the schema has no table with this name, no typed table is added, and InitVars
            ' later leaves the cached field as Nothing.
            If (Not (ds.Tables("M_HtsB08x01HishihaiMeisai")) Is Nothing) Then
                ' The typed table created from the plain table copies only its name and a few
                ' settings, not its columns. The columns arrive through the Merge call below.
                MyBase.Tables.Add(New M_HtsB08x01HishihaiMeisaiDataTable(ds.Tables("M_HtsB08x01HishihaiMeisai")))
            End If
            ' The DataSet-level settings are copied from the parsed schema before merging, so the
            ' merged content is handled under the same case sensitivity, locale and constraint
            ' rules.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add adds to the typed table the columns and
            ' constraints it is still missing. False means incoming values are not kept as pending
            ' changes against existing rows.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Runs after Merge so that both the table reference and its column fields point at
            ' objects that now exist.
            Me.InitVars
        Else
            ' In the other mode, the schema string is read straight into this instance instead of
            ' going through a temporary DataSet.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' The row data is restored only after the schema is in place, because the values need the
        ' columns to land in.
        Me.GetSerializationData(info, context)
        ' The handlers are attached last. From here on, removing a table or relation rebinds the
        ' cached table field through SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property M_HtsB08x01HishihaiMeisai() As M_HtsB08x01HishihaiMeisaiDataTable
        Get
            ' Returns the cached field, so it can be Nothing after a schema load that had no table
            ' of this name.
            Return Me.tableM_HtsB08x01HishihaiMeisai
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            ' The base DataSet reads this property when serializing to decide whether the schema
            ' travels with the data. Clone copies it explicitly because the value lives in a field
            ' of this class.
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
            ' Redeclared only to hide the collection from designer serialization. It returns the
            ' same collection object as MyBase.Tables.
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            ' Same purpose as the shadowed Tables property: the same underlying collection, hidden
            ' from designer serialization.
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' Builds the same schema as the public constructor, but does not attach the SchemaChanged
        ' handlers.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base Clone creates an instance of this runtime class and copies the schema without
        ' data, so the cast succeeds.
        Dim cln As HtsB08x01HishihaiMeisaiData = CType(MyBase.Clone,HtsB08x01HishihaiMeisaiData)
        ' The copy's cached table field must be rebound to the table inside the copy's own Tables
        ' collection. The default InitVars also rebinds that table's column fields.
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps the Tables collection out of designer serialization. The schema is
        ' recreated by InitClass instead.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Returning False keeps the Relations collection out of designer serialization.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' The mode is read from the incoming XML itself, not from this instance's
        ' SchemaSerializationMode.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset clears the tables built by the constructor, so the schema in the XML replaces
            ' them rather than merging into them. The cached table field is stale until the
            ' closing InitVars.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ' Reads schema and data together into a plain DataSet. The typed table is then created
            ' from the plain table and filled by Merge, the same way the deserialization
            ' constructor does it.
            ds.ReadXml(reader)
            If (Not (ds.Tables("M_HtsB08x01HishihaiMeisai")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB08x01HishihaiMeisaiDataTable(ds.Tables("M_HtsB08x01HishihaiMeisai")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Adds the columns and constraints that the fresh typed table still lacks, together
            ' with the rows read from the XML.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an inline schema, the XML is read into the existing typed table, and
            ' InitVars then rebinds the table and column references.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' The schema is written into memory and parsed back to get an XmlSchema object rather than
        ' text.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Writing leaves the stream positioned at its end, so it must be rewound to 0 or the
        ' reader would find no content.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' The parameterless form passes True, so the table's column fields are rebound along with
        ' the table reference.
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Looks the table up by name. CType of a missing table gives Nothing, but a table of that
        ' name that is not of the typed class makes the cast throw InvalidCastException.
        Me.tableM_HtsB08x01HishihaiMeisai = CType(MyBase.Tables("M_HtsB08x01HishihaiMeisai"),M_HtsB08x01HishihaiMeisaiDataTable)
        ' Callers pass False when the table has already bound its own columns, as in the binary
        ' deserialization path.
        If (initTable = true) Then
            If (Not (Me.tableM_HtsB08x01HishihaiMeisai) Is Nothing) Then
                Me.tableM_HtsB08x01HishihaiMeisai.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        ' These values define the schema of a freshly built instance. The deserialization
        ' constructor and ReadXmlSerializable overwrite them from the incoming schema.
        Me.DataSetName = "HtsB08x01HishihaiMeisaiData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The field and Tables must refer to the same instance. Otherwise the typed property and
        ' DataSet-level operations such as Merge or WriteXml would see different tables.
        Me.tableM_HtsB08x01HishihaiMeisai = New M_HtsB08x01HishihaiMeisaiDataTable
        MyBase.Tables.Add(Me.tableM_HtsB08x01HishihaiMeisai)
        ' Both the DataSet and its table are case-sensitive, so "A1" and "a1" count as different
        ' JimushoID key values.
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_HtsB08x01HishihaiMeisai() As Boolean
        ' Returning False tells designer serialization to skip the typed table property.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals trigger rebinding. After a removal, InitVars leaves the field as Nothing
        ' unless a table with the same name is still in the collection.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A fresh instance is built only to obtain its namespace and serialized schema.
        Dim ds As HtsB08x01HishihaiMeisaiData = New HtsB08x01HishihaiMeisaiData
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        ' The returned complex type only admits any element from the DataSet's namespace. The
        ' actual element definitions come from the schema added to the set below.
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        ' Produces the same schema that WriteXmlSchema would write for a new instance.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' When the set already holds schemas for the same target namespace, each one is compared
        ' with this schema before adding, so an identical schema is not added twice.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' This schema is written once into s1. Each candidate is written into s2, which is
                ' emptied first with SetLength(0) so no bytes from an earlier candidate remain.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Serializations of different lengths cannot match, so they skip the byte
                    ' walk. For example, 812 bytes against 815 bytes moves straight on to the next
                    ' candidate.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Reads one byte from each stream per pass. The loop stops when s1 runs
                        ' out or a pair differs; a difference at byte 10 of 500 leaves s1.Position
                        ' at 11.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 is treated as a match, so the existing schema is
                        ' reused and nothing is added to the set.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally closes both memory streams on every exit path, including the early
                ' Return on a match.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when no schema exists for the namespace or no candidate matched. Adding dsSchema
        ' lets later calls against the same set find it.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the four typed row events of the table. The event argument carries the
    ''' typed row and the DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub M_HtsB08x01HishihaiMeisaiRowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsB08x01HishihaiMeisaiRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class M_HtsB08x01HishihaiMeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB08x01HishihaiMeisaiRow)
        
        ''' <summary>
        ''' Each of the thirteen column fields is set by InitClass for a new table or by InitVars
        ''' for a table whose columns were built elsewhere. The row accessors read column names
        ''' through these fields.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnMeisaiID As Global.System.Data.DataColumn
        
        Private columnHishihaiName As Global.System.Data.DataColumn
        
        Private columnHishihaiAddress As Global.System.Data.DataColumn
        
        Private columnHishihaiKijunbi As Global.System.Data.DataColumn
        
        Private columnHishihaiHoyuRate As Global.System.Data.DataColumn
        
        Private columnHishihaiHaitoGaku As Global.System.Data.DataColumn
        
        Private columnHishihaiEkiSannyuGaku As Global.System.Data.DataColumn
        
        Private columnHishihaiEkiFusannyuGaku As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The name must be exactly the one the DataSet looks up in InitVars, in the
            ' deserialization constructor and in ReadXmlSerializable.
            Me.TableName = "M_HtsB08x01HishihaiMeisai"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when they differ from the
            ' source table's DataSet, so values inherited from the DataSet stay inherited. The
            ' source table must belong to a DataSet for these comparisons.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Columns are not copied here. The resulting table starts empty and gets its columns
            ' when the DataSet merges the source in.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns and rows from the serialized information.
            ' InitVars then points the column fields at them.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JimushoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MeisaiIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMeisaiID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HishihaiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHishihaiName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HishihaiAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHishihaiAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HishihaiKijunbiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHishihaiKijunbi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HishihaiHoyuRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHishihaiHoyuRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HishihaiHaitoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHishihaiHaitoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HishihaiEkiSannyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHishihaiEkiSannyuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HishihaiEkiFusannyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHishihaiEkiFusannyuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
            Get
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
                ' Rows.Count includes rows marked Deleted that have not yet been accepted. For
                ' example, three rows with one deleted give 3 until AcceptChanges.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsB08x01HishihaiMeisaiRow
            Get
                ' The cast succeeds because NewRowFromBuilder makes every row of this table the
                ' typed class. An index outside 0 to Count - 1 throws from Rows.
                Return CType(Me.Rows(index),M_HtsB08x01HishihaiMeisaiRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised from the On…Row overrides below, after the base class
        ''' has raised its untyped events.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB08x01HishihaiMeisaiRowChanging As M_HtsB08x01HishihaiMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB08x01HishihaiMeisaiRowChanged As M_HtsB08x01HishihaiMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB08x01HishihaiMeisaiRowDeleting As M_HtsB08x01HishihaiMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB08x01HishihaiMeisaiRowDeleted As M_HtsB08x01HishihaiMeisaiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_HtsB08x01HishihaiMeisaiRow(ByVal row As M_HtsB08x01HishihaiMeisaiRow)
            ' The row must come from this table's NewRow and must not already belong to a table.
            ' Adding applies the primary-key and non-null rules.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsB08x01HishihaiMeisaiRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal MeisaiID As Integer,  _
                    ByVal HishihaiName As String,  _
                    ByVal HishihaiAddress As String,  _
                    ByVal HishihaiKijunbi As Date,  _
                    ByVal HishihaiHoyuRate As String,  _
                    ByVal HishihaiHaitoGaku As Decimal,  _
                    ByVal HishihaiEkiSannyuGaku As Decimal,  _
                    ByVal HishihaiEkiFusannyuGaku As Decimal,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_HtsB08x01HishihaiMeisaiRow
            ' NewRow returns a detached typed row, so the values can be set before the row enters
            ' the table.
            Dim rowM_HtsB08x01HishihaiMeisaiRow As M_HtsB08x01HishihaiMeisaiRow = CType(Me.NewRow,M_HtsB08x01HishihaiMeisaiRow)
            ' The array order must match the column order built in InitClass. For example, element
            ' 5 (HishihaiKijunbi) goes to the sixth column, and reordering either list would put
            ' values into the wrong columns.
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, MeisaiID, HishihaiName, HishihaiAddress, HishihaiKijunbi, HishihaiHoyuRate, HishihaiHaitoGaku, HishihaiEkiSannyuGaku, HishihaiEkiFusannyuGaku, RowVersion, LastUpdateUserID, LastUpdateTime}
            ' Setting ItemArray assigns every column in one step. A string longer than a column's
            ' MaxLength is rejected here, before the row is added.
            rowM_HtsB08x01HishihaiMeisaiRow.ItemArray = columnValuesArray
            ' Adding enforces Constraint1. A second row with the same JimushoID, NaibuID and
            ' MeisaiID throws ConstraintException.
            Me.Rows.Add(rowM_HtsB08x01HishihaiMeisaiRow)
            Return rowM_HtsB08x01HishihaiMeisaiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuIDMeisaiID(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal MeisaiID As Integer) As M_HtsB08x01HishihaiMeisaiRow
            ' Rows.Find works because Constraint1 was created as the primary key. The key values
            ' must be given in the order JimushoID, NaibuID, MeisaiID. With no matching row the
            ' cast yields Nothing, and "a01" does not find "A01" since the table is
            ' case-sensitive.
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, MeisaiID}),M_HtsB08x01HishihaiMeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone creates the copy through CreateInstance, so the copy is typed.
            ' InitVars binds its column fields to its own columns.
            Dim cln As M_HtsB08x01HishihaiMeisaiDataTable = CType(MyBase.Clone,M_HtsB08x01HishihaiMeisaiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base DataTable calls this whenever it needs an empty instance, for example in
            ' Clone or Copy, so those copies stay of the typed class.
            Return New M_HtsB08x01HishihaiMeisaiDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns are looked up by name. A column missing from the current schema leaves its
            ' field as Nothing.
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnMeisaiID = MyBase.Columns("MeisaiID")
            Me.columnHishihaiName = MyBase.Columns("HishihaiName")
            Me.columnHishihaiAddress = MyBase.Columns("HishihaiAddress")
            Me.columnHishihaiKijunbi = MyBase.Columns("HishihaiKijunbi")
            Me.columnHishihaiHoyuRate = MyBase.Columns("HishihaiHoyuRate")
            Me.columnHishihaiHaitoGaku = MyBase.Columns("HishihaiHaitoGaku")
            Me.columnHishihaiEkiSannyuGaku = MyBase.Columns("HishihaiEkiSannyuGaku")
            Me.columnHishihaiEkiFusannyuGaku = MyBase.Columns("HishihaiEkiFusannyuGaku")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' The order of the Add calls fixes the column ordinals, which the ItemArray in
            ' AddM_HtsB08x01HishihaiMeisaiRow relies on.
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnMeisaiID = New Global.System.Data.DataColumn("MeisaiID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeisaiID)
            Me.columnHishihaiName = New Global.System.Data.DataColumn("HishihaiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHishihaiName)
            Me.columnHishihaiAddress = New Global.System.Data.DataColumn("HishihaiAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHishihaiAddress)
            Me.columnHishihaiKijunbi = New Global.System.Data.DataColumn("HishihaiKijunbi", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHishihaiKijunbi)
            Me.columnHishihaiHoyuRate = New Global.System.Data.DataColumn("HishihaiHoyuRate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHishihaiHoyuRate)
            Me.columnHishihaiHaitoGaku = New Global.System.Data.DataColumn("HishihaiHaitoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHishihaiHaitoGaku)
            Me.columnHishihaiEkiSannyuGaku = New Global.System.Data.DataColumn("HishihaiEkiSannyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHishihaiEkiSannyuGaku)
            Me.columnHishihaiEkiFusannyuGaku = New Global.System.Data.DataColumn("HishihaiEkiFusannyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHishihaiEkiFusannyuGaku)
            ' RowVersion holds a byte array rather than a number, so it is read back by casting to
            ' Byte() in the row class.
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            ' The final True makes this unique constraint the table's PrimaryKey, which is what
            ' Rows.Find and FindByJimushoIDNaibuIDMeisaiID depend on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnMeisaiID}, true))
            ' The three key columns reject DBNull once a row is in the table. The other ten
            ' columns allow it, which is why only those ten have Is…Null and Set…Null methods in
            ' the row class.
            Me.columnJimushoID.AllowDBNull = false
            Me.columnJimushoID.MaxLength = 10
            Me.columnNaibuID.AllowDBNull = false
            Me.columnMeisaiID.AllowDBNull = false
            ' Limits are in characters. For example, a 21-character HishihaiName or a 15-character
            ' HishihaiAddress is rejected when assigned.
            Me.columnHishihaiName.MaxLength = 20
            Me.columnHishihaiAddress.MaxLength = 14
            Me.columnHishihaiHoyuRate.MaxLength = 6
            ' Matches the DataSet setting, so key comparisons stay case-sensitive even if the
            ' table is used on its own.
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_HtsB08x01HishihaiMeisaiRow() As M_HtsB08x01HishihaiMeisaiRow
            ' The new row is detached, and every column holds DBNull until it is set. It has to be
            ' added through AddM_HtsB08x01HishihaiMeisaiRow or Rows.Add, and that fails while any
            ' key column is still DBNull.
            Return CType(Me.NewRow,M_HtsB08x01HishihaiMeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base table calls this for every row it creates, which is why the casts to
            ' M_HtsB08x01HishihaiMeisaiRow elsewhere in the class succeed.
            Return New M_HtsB08x01HishihaiMeisaiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Lets the base class create arrays of the typed row class instead of plain DataRow.
            Return GetType(M_HtsB08x01HishihaiMeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so subscribers to the untyped RowChanged event are
            ' notified before subscribers to the typed event.
            MyBase.OnRowChanged(e)
            RaiseEvent M_HtsB08x01HishihaiMeisaiRowChanged(Me, New M_HtsB08x01HishihaiMeisaiRowChangeEvent(CType(e.Row,M_HtsB08x01HishihaiMeisaiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the change is committed. An exception thrown by a typed subscriber
            ' here cancels the change, just as it would from the untyped event.
            MyBase.OnRowChanging(e)
            RaiseEvent M_HtsB08x01HishihaiMeisaiRowChanging(Me, New M_HtsB08x01HishihaiMeisaiRowChangeEvent(CType(e.Row,M_HtsB08x01HishihaiMeisaiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent M_HtsB08x01HishihaiMeisaiRowDeleted(Me, New M_HtsB08x01HishihaiMeisaiRowChangeEvent(CType(e.Row,M_HtsB08x01HishihaiMeisaiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before a deletion. The row is still readable at this point, unlike after a
            ' deletion when its current values are gone.
            MyBase.OnRowDeleting(e)
            RaiseEvent M_HtsB08x01HishihaiMeisaiRowDeleting(Me, New M_HtsB08x01HishihaiMeisaiRowChangeEvent(CType(e.Row,M_HtsB08x01HishihaiMeisaiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsB08x01HishihaiMeisaiRow(ByVal row As M_HtsB08x01HishihaiMeisaiRow)
            ' Rows.Remove takes the row out of the table entirely instead of marking it Deleted,
            ' so no deleted row is left to show up in Count or in change tracking.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds a complex type for XML serialization of the table on its own, using the same
            ' existing-schema check as the DataSet-level method.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As HtsB08x01HishihaiMeisaiData = New HtsB08x01HishihaiMeisaiData
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            ' The first wildcard accepts zero or more elements from the XML Schema namespace, which
            ' carry the inline schema. Lax means they are validated only where a schema is known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            ' The second wildcard requires one diffgram element, since MaxOccurs keeps its default
            ' of 1. Lax processing again validates it only where a schema is known.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The namespace attribute is fixed to the namespace of a freshly built DataSet, so XML
            ' for this table must carry that exact value.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            ' Records the typed table class name as a fixed attribute value in the table's XML.
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "M_HtsB08x01HishihaiMeisaiDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The schema compared and added is the schema of the whole DataSet, not of the table
            ' alone.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When the set already holds schemas for the namespace, each is serialized and
            ' compared byte by byte with this one, as in GetTypedDataSetSchema.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Different lengths rule out a match without reading any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Stops at the end of s1 or at the first differing byte pair. An early
                            ' difference leaves s1.Position short of s1.Length, so the candidate
                            ' is passed over.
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
            ' Reached when nothing matched. The DataSet schema is added so that a later call
            ' against the same set finds it.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class M_HtsB08x01HishihaiMeisaiRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning table, cached once at construction, so the property accessors can reach the
        ''' column objects without casting Table on every call.
        ''' </summary>
        Private tableM_HtsB08x01HishihaiMeisai As M_HtsB08x01HishihaiMeisaiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The row builder ties the row to the table that is creating it. That table is always
            ' of the typed class, because NewRowFromBuilder is the only place rows are made.
            Me.tableM_HtsB08x01HishihaiMeisai = CType(Me.Table,M_HtsB08x01HishihaiMeisaiDataTable)
        End Sub
        
        
        ''' -----------------------------------------------------------------------------
        ''' <summary>
        '''地方公共団体コード
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJimushoID() As Object
            Get
                ' The N-prefixed properties return the stored object unchanged, so a null cell
                ' comes back as DBNull.Value. Their setters store whatever object is given, and
                ' for the non-nullable key columns a DBNull value is rejected once the row is in
                ' the table.
                Return Me(Me.tableM_HtsB08x01HishihaiMeisai.JimushoIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB08x01HishihaiMeisai.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' -----------------------------------------------------------------------------
        ''' <summary>
        '''地方公共団体コード
        ''' </summary>
        Public Property JimushoID() As String
            Get
                ' The getter passes the raw value, which may be DBNull, to NullReplace.NStr
                ' instead of casting it. For a null cell, the result is whatever that helper
                ' returns.
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB08x01HishihaiMeisai.JimushoIDColumn.ColumnName))
            End Get
            Set(ByVal value As String)
                ' A value longer than the 10-character MaxLength of JimushoID is rejected on
                ' assignment. Because the column is part of the key, changing it on an attached
                ' row is checked against Constraint1.
                Me(Me.tableM_HtsB08x01HishihaiMeisai.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' -----------------------------------------------------------------------------
        ''' <summary>
        '''内部管理ID
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsB08x01HishihaiMeisai.NaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB08x01HishihaiMeisai.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' -----------------------------------------------------------------------------
        ''' <summary>
        '''内部管理ID
        ''' </summary>
        Public Property NaibuID() As Integer
            Get
                ' The raw value goes through NullReplace.NInt rather than a direct cast, and this
                ' getter has no exception translation.
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsB08x01HishihaiMeisai.NaibuIDColumn.ColumnName))
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableM_HtsB08x01HishihaiMeisai.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' -----------------------------------------------------------------------------
        ''' <summary>
        '''明細ID
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NMeisaiID() As Object
            Get
                Return Me(Me.tableM_HtsB08x01HishihaiMeisai.MeisaiIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB08x01HishihaiMeisai.MeisaiIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' -----------------------------------------------------------------------------
        ''' <summary>
        '''明細ID
        ''' </summary>
        Public Property MeisaiID() As Integer
            Get
                ' Same conversion as NaibuID. MeisaiID is the third part of the primary key used
                ' by FindByJimushoIDNaibuIDMeisaiID.
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsB08x01HishihaiMeisai.MeisaiIDColumn.ColumnName))
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableM_HtsB08x01HishihaiMeisai.MeisaiIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' -----------------------------------------------------------------------------
        ''' <summary>
        '''被支給権者名
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NHishihaiName() As Object
            Get
                Return Me(Me.tableM_HtsB08x01HishihaiMeisai.HishihaiNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB08x01HishihaiMeisai.HishihaiNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' -----------------------------------------------------------------------------
        ''' <summary>
        '''被支給権者名
        ''' </summary>
        Public Property HishihaiName() As String
            Get
                Try 
                    ' The raw value goes to NullReplace.NStr. Only an InvalidCastException from
                    ' that call is translated below.
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB08x01HishihaiMeisai.HishihaiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The original InvalidCastException is kept as the inner exception. The
                    ' message names the table and the column and states that the value is DBNull.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB08x01HishihaiMeisai' にある列 'HishihaiName' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_HtsB08x01HishihaiMeisai.HishihaiNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' -----------------------------------------------------------------------------
        ''' <summary>
        '''被支給権者住所
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NHishihaiAddress() As Object
            Get
                Return Me(Me.tableM_HtsB08x01HishihaiMeisai.HishihaiAddressColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB08x01HishihaiMeisai.HishihaiAddressColumn.ColumnName) = value
            End Set
        End Property
        
        ''' -----------------------------------------------------------------------------
        ''' <summary>
        '''被支給権者住所
        ''' </summary>
        Public Property HishihaiAddress() As String
            Get
                Try 
                    ' Same pattern as HishihaiName. The value may be up to 14 characters long.
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB08x01HishihaiMeisai.HishihaiAddressColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB08x01HishihaiMeisai' にある列 'HishihaiAddress' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_HtsB08x01HishihaiMeisai.HishihaiAddressColumn.ColumnName) = value
            End Set
        End Property
        
        ''' -----------------------------------------------------------------------------
        ''' <summary>
        '''被支給権者基準日
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NHishihaiKijunbi() As Object
            Get
                Return Me(Me.tableM_HtsB08x01HishihaiMeisai.HishihaiKijunbiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB08x01HishihaiMeisai.HishihaiKijunbiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' -----------------------------------------------------------------------------
        ''' <summary>
        '''被支給権者基準日
        ''' </summary>
        Public Property HishihaiKijunbi() As Date
            Get
                Try 
                    ' A direct cast is used here, so a DBNull cell throws InvalidCastException,
                    ' which becomes a StrongTypingException. Callers that can meet a null date
                    ' should check IsHishihaiKijunbiNull first or read NHishihaiKijunbi.
                    Return CType(Me(Me.tableM_HtsB08x01HishihaiMeisai.HishihaiKijunbiColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB08x01HishihaiMeisai' にある列 'HishihaiKijunbi' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableM_HtsB08x01HishihaiMeisai.HishihaiKijunbiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' -----------------------------------------------------------------------------
        ''' <summary>
        '''被支給権者保有割合
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NHishihaiHoyuRate() As Object
            Get
                Return Me(Me.tableM_HtsB08x01HishihaiMeisai.HishihaiHoyuRateColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB08x01HishihaiMeisai.HishihaiHoyuRateColumn.ColumnName) = value
            End Set
        End Property
        
        ''' -----------------------------------------------------------------------------
        ''' <summary>
        '''被支給権者保有割合
        ''' </summary>
        Public Property HishihaiHoyuRate() As String
            Get
                Try 
                    ' The holding rate is stored as a string of at most 6 characters, not as a
                    ' number, so any arithmetic needs a conversion by the caller.
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB08x01HishihaiMeisai.HishihaiHoyuRateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB08x01HishihaiMeisai' にある列 'HishihaiHoyuRate' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_HtsB08x01HishihaiMeisai.HishihaiHoyuRateColumn.ColumnName) = value
            End Set
        End Property
        
        ''' -----------------------------------------------------------------------------
        ''' <summary>
        '''被支給権者配当額
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NHishihaiHaitoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB08x01HishihaiMeisai.HishihaiHaitoGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB08x01HishihaiMeisai.HishihaiHaitoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' -----------------------------------------------------------------------------
        ''' <summary>
        '''被支給権者配当額
        ''' </summary>
        Public Property HishihaiHaitoGaku() As Decimal
            Get
                Try 
                    ' The decimal amount is read through NullReplace.NDec, not a direct cast, so
                    ' the DBNull behaviour depends on that helper.
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB08x01HishihaiMeisai.HishihaiHaitoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB08x01HishihaiMeisai' にある列 'HishihaiHaitoGaku' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB08x01HishihaiMeisai.HishihaiHaitoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' -----------------------------------------------------------------------------
        ''' <summary>
        '''被支給者利子年金支払額
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NHishihaiEkiSannyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB08x01HishihaiMeisai.HishihaiEkiSannyuGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB08x01HishihaiMeisai.HishihaiEkiSannyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' -----------------------------------------------------------------------------
        ''' <summary>
        '''被支給者利子年金支払額
        ''' </summary>
        Public Property HishihaiEkiSannyuGaku() As Decimal
            Get
                Try 
                    ' Same decimal conversion as HishihaiHaitoGaku, through NullReplace.NDec.
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB08x01HishihaiMeisai.HishihaiEkiSannyuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB08x01HishihaiMeisai' にある列 'HishihaiEkiSannyuGaku' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB08x01HishihaiMeisai.HishihaiEkiSannyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' -----------------------------------------------------------------------------
        ''' <summary>
        '''被支給権者元金額
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NHishihaiEkiFusannyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB08x01HishihaiMeisai.HishihaiEkiFusannyuGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB08x01HishihaiMeisai.HishihaiEkiFusannyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' -----------------------------------------------------------------------------
        ''' <summary>
        '''被支給権者元金額
        ''' </summary>
        Public Property HishihaiEkiFusannyuGaku() As Decimal
            Get
                Try 
                    ' Same decimal conversion through NullReplace.NDec as the other two amount
                    ' columns.
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB08x01HishihaiMeisai.HishihaiEkiFusannyuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB08x01HishihaiMeisai' にある列 'HishihaiEkiFusannyuGaku' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB08x01HishihaiMeisai.HishihaiEkiFusannyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' -----------------------------------------------------------------------------
        ''' <summary>
        '''この行の行バージョンのNULL以外のカウンタを表します。
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsB08x01HishihaiMeisai.RowVersionColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB08x01HishihaiMeisai.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        ''' -----------------------------------------------------------------------------
        ''' <summary>
        '''この行の行バージョンのNULL以外のカウンタを表します。
        ''' </summary>
        Public Property RowVersion() As Byte()
            Get
                Try 
                    ' A direct cast to Byte(). A DBNull cell, as in a new row whose RowVersion was
                    ' never set, throws a StrongTypingException; check IsRowVersionNull first.
                    Return CType(Me(Me.tableM_HtsB08x01HishihaiMeisai.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB08x01HishihaiMeisai' にある列 'RowVersion' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set(ByVal value() As Byte)
                Me(Me.tableM_HtsB08x01HishihaiMeisai.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        ''' -----------------------------------------------------------------------------
        ''' <summary>
        '''更新者ID
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsB08x01HishihaiMeisai.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB08x01HishihaiMeisai.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' -----------------------------------------------------------------------------
        ''' <summary>
        '''更新者ID
        ''' </summary>
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    ' Read through NullReplace.NStr like the other string columns. Only an
                    ' InvalidCastException is translated.
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB08x01HishihaiMeisai.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB08x01HishihaiMeisai' にある列 'LastUpdateUserID' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_HtsB08x01HishihaiMeisai.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' -----------------------------------------------------------------------------
        ''' <summary>
        '''更新日時
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsB08x01HishihaiMeisai.LastUpdateTimeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB08x01HishihaiMeisai.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' -----------------------------------------------------------------------------
        ''' <summary>
        '''更新日時
        ''' </summary>
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    ' A direct cast, as with HishihaiKijunbi, so a DBNull timestamp raises a
                    ' StrongTypingException rather than returning a default date.
                    Return CType(Me(Me.tableM_HtsB08x01HishihaiMeisai.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB08x01HishihaiMeisai' にある列 'LastUpdateTime' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableM_HtsB08x01HishihaiMeisai.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' -----------------------------------------------------------------------------
        ''' <summary>
        '''NULL 値を HishihaiName 列にセットする方法を示す
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsHishihaiNameNull() As Boolean
            ' Checks the cell by column name. Calling this first is how a caller avoids the
            ' exception from the Date and Byte() getters, which cast directly.
            Return Me.IsNull(Me.tableM_HtsB08x01HishihaiMeisai.HishihaiNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetHishihaiNameNull()
            ' Convert.DBNull is DBNull.Value. The column allows it, so the assignment succeeds
            ' even on an attached row.
            Me(Me.tableM_HtsB08x01HishihaiMeisai.HishihaiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' -----------------------------------------------------------------------------
        ''' <summary>
        '''NULL 値を HishihaiAddress 列にセットする方法を示す
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsHishihaiAddressNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB08x01HishihaiMeisai.HishihaiAddressColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetHishihaiAddressNull()
            Me(Me.tableM_HtsB08x01HishihaiMeisai.HishihaiAddressColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' -----------------------------------------------------------------------------
        ''' <summary>
        '''NULL 値を HishihaiKijunbi 列にセットする方法を示す
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsHishihaiKijunbiNull() As Boolean
            ' The check to make before reading HishihaiKijunbi, whose getter throws on DBNull.
            Return Me.IsNull(Me.tableM_HtsB08x01HishihaiMeisai.HishihaiKijunbiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetHishihaiKijunbiNull()
            Me(Me.tableM_HtsB08x01HishihaiMeisai.HishihaiKijunbiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' -----------------------------------------------------------------------------
        ''' <summary>
        '''NULL 値を HishihaiHoyuRate 列にセットする方法を示す
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsHishihaiHoyuRateNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB08x01HishihaiMeisai.HishihaiHoyuRateColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetHishihaiHoyuRateNull()
            Me(Me.tableM_HtsB08x01HishihaiMeisai.HishihaiHoyuRateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' -----------------------------------------------------------------------------
        ''' <summary>
        '''NULL 値を HishihaiHaitoGaku 列にセットする方法を示す
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsHishihaiHaitoGakuNull() As Boolean
            ' Used to tell a DBNull amount apart from a real amount, since the typed getter goes
            ' through NullReplace.NDec.
            Return Me.IsNull(Me.tableM_HtsB08x01HishihaiMeisai.HishihaiHaitoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetHishihaiHaitoGakuNull()
            Me(Me.tableM_HtsB08x01HishihaiMeisai.HishihaiHaitoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' -----------------------------------------------------------------------------
        ''' <summary>
        '''NULL 値を HishihaiEkiSannyuGaku 列にセットする方法を示す
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsHishihaiEkiSannyuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB08x01HishihaiMeisai.HishihaiEkiSannyuGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetHishihaiEkiSannyuGakuNull()
            Me(Me.tableM_HtsB08x01HishihaiMeisai.HishihaiEkiSannyuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' -----------------------------------------------------------------------------
        ''' <summary>
        '''NULL 値を HishihaiEkiFusannyuGaku 列にセットする方法を示す
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsHishihaiEkiFusannyuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB08x01HishihaiMeisai.HishihaiEkiFusannyuGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetHishihaiEkiFusannyuGakuNull()
            Me(Me.tableM_HtsB08x01HishihaiMeisai.HishihaiEkiFusannyuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' -----------------------------------------------------------------------------
        ''' <summary>
        '''NULL 値を RowVersion 列にセットする方法を示す
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsRowVersionNull() As Boolean
            ' The check to make before reading RowVersion, whose getter throws on DBNull.
            Return Me.IsNull(Me.tableM_HtsB08x01HishihaiMeisai.RowVersionColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetRowVersionNull()
            ' Clears the stored byte array, so later typed reads of RowVersion throw until a new
            ' value is assigned.
            Me(Me.tableM_HtsB08x01HishihaiMeisai.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' -----------------------------------------------------------------------------
        ''' <summary>
        '''NULL 値を LastUpdateUserID 列にセットする方法を示す
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB08x01HishihaiMeisai.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsB08x01HishihaiMeisai.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' -----------------------------------------------------------------------------
        ''' <summary>
        '''NULL 値を LastUpdateTime 列にセットする方法を示す
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsLastUpdateTimeNull() As Boolean
            ' The check to make before reading LastUpdateTime, whose getter throws on DBNull.
            Return Me.IsNull(Me.tableM_HtsB08x01HishihaiMeisai.LastUpdateTimeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetLastUpdateTimeNull()
            ' Like the other Set…Null methods, this writes DBNull directly. Such methods exist
            ' only for the ten columns that allow nulls.
            Me(Me.tableM_HtsB08x01HishihaiMeisai.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class M_HtsB08x01HishihaiMeisaiRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row that the event concerns. Its state depends on the event: during RowDeleting the
        ''' row is still readable.
        ''' </summary>
        Private eventRow As M_HtsB08x01HishihaiMeisaiRow
        
        ''' <summary>
        ''' The DataRowAction copied from the base event arguments, such as Add, Change or Delete.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As M_HtsB08x01HishihaiMeisaiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Both values are taken straight from the base DataRowChangeEventArgs in the table's
            ' On…Row overrides, with the row cast to the typed class.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As M_HtsB08x01HishihaiMeisaiRow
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

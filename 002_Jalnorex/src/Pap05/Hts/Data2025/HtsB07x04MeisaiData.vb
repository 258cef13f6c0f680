' Holds the rows of one table, M_HtsB07x04Meisai, in a typed ADO.NET DataSet whose eleven columns
' are keyed by JimushoID, NaibuID and MeisaiID together. The public constructor builds the table
' through InitClass. The binary and IncludeSchema deserialization paths, ReadXmlSerializable,
' Clone and table removal rebuild or change the schema and then call InitVars, so the cached table
' and column fields point at the live objects. Rows expose each column twice: an N-prefixed Object
' accessor for raw values including DBNull, and a typed accessor. Table row events are re-raised
' as typed events, and two shared schema providers feed XML serialization.
Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("HtsB07x04MeisaiData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class HtsB07x04MeisaiData
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' InitClass uses this as the DataSetName of a newly built set. It is the same text as the
    ''' XmlRoot element name given on the class, so the two names stay aligned only if both are
    ''' changed together.
    ''' </summary>
    Public Const TypeDataSetId As String = "HtsB07x04MeisaiData"
    
    ''' <summary>
    ''' Cached reference to the typed table. InitClass sets it, and InitVars re-reads it by name. It
    ''' becomes Nothing when the set holds no table called M_HtsB07x04Meisai, for example after a
    ''' deserialized schema without that table or after the table is removed.
    ''' </summary>
    Private tableM_HtsB07x04Meisai As M_HtsB07x04MeisaiDataTable
    
    ''' <summary>
    ''' Backing value for the overridden SchemaSerializationMode property. It starts as
    ''' IncludeSchema, InitClass assigns the same value again through the property, and Clone copies
    ''' it to the new set because the base Clone cannot see this private field.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        ' Parameterless base construction gives an empty set; the schema comes entirely from
        ' InitClass below.
        MyBase.New
        ' BeginInit and EndInit bracket the schema build, so the table and its constraint added in
        ' InitClass are completed as one initialization before the constructor returns.
        Me.BeginInit
        Me.InitClass
        ' The handler is attached only after InitClass has added the table. From then on, any
        ' removal from the table or relation collection re-runs InitVars, so the cached fields
        ' never keep pointing at a table the set no longer owns.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Deserialization constructor. The base call passes False, so the base does not build a schema
    ''' itself. This body restores the schema either from a binary payload or from the XmlSchema
    ''' string stored in info, then loads the row data and attaches the schema handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' For a binary payload the base constructor has already restored the content.
        ' InitVars(False) re-reads only the table field and skips the per-table column pass, and
        ' the handlers are attached before the early return, because the XML steps below do not
        ' apply.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' Outside the binary case the schema arrives as an XSD string under the key XmlSchema.
        ' SerializationInfo.GetValue throws SerializationException if info has no entry with that
        ' name.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema the XSD is first read into a scratch DataSet. This lets the table be
        ' re-created as the typed M_HtsB07x04MeisaiDataTable instead of a plain DataTable before
        ' the set-level settings are copied over.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' A schema without this table leaves the set without it, and the later InitVars then
            ' stores Nothing in the table field.
            If (Not (ds.Tables("M_HtsB07x04Meisai")) Is Nothing) Then
                ' The copy constructor takes only table-level settings such as name, case
                ' sensitivity, locale, namespace and prefix. The typed table added here therefore
                ' has no columns yet.
                MyBase.Tables.Add(New M_HtsB07x04MeisaiDataTable(ds.Tables("M_HtsB07x04Meisai")))
            End If
            ' Set-level properties come from the scratch set, so name, namespace, locale and
            ' constraint enforcement match what was serialized rather than what InitClass would
            ' have set.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge must follow the Tables.Add above. The table then already exists under its
            ' name, and MissingSchemaAction.Add fills in its missing columns rather than creating
            ' a separate plain table; InitVars then binds the fields to those columns.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an included schema, the XSD string is read directly into this instance
            ' instead of going through a scratch set.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is read from info only after the schema exists, since the rows need their
        ' columns in place.
        Me.GetSerializationData(info, context)
        ' Handlers are attached last, once reconstruction has finished, so that later removals of
        ' tables or relations re-run InitVars.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Typed access to the single table. It returns the cached field, which is Nothing if the
    ''' deserialized schema had no table of this name or if the table was removed afterwards.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property M_HtsB07x04Meisai() As M_HtsB07x04MeisaiDataTable
        Get
            Return Me.tableM_HtsB07x04Meisai
        End Get
    End Property
    
    ''' <summary>
    ''' Keeps the mode in a private field rather than in base state. The constructor and InitClass
    ''' leave it at IncludeSchema, and Clone copies it explicitly.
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
    ''' Shadows the base collection only to hide it from designer serialization. It returns the same
    ''' collection object, so additions and removals made through it still raise CollectionChanged
    ''' and reach SchemaChanged.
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
    ''' Works like Tables: it is the base relation collection, hidden from designer serialization.
    ''' Removing a relation through it also re-runs InitVars.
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
    ''' Override the base DataSet calls when a derived set must build its standard schema. It
    ''' repeats the public constructor's InitClass inside BeginInit/EndInit, but it attaches no
    ''' schema handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone copies the schema into a new instance of this type. InitVars then re-reads
    ''' the table field and every column field from the clone's own table, so none of them refers
    ''' into the source set. The serialization mode is copied separately because it lives in a
    ''' private field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As HtsB07x04MeisaiData = CType(MyBase.Clone,HtsB07x04MeisaiData)
        ' Without this call, code reading the clone's M_HtsB07x04Meisai property or its ...Column
        ' properties could be working with objects that belong to a different set.
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False keeps the table collection out of designer serialization; the constructor
    ''' rebuilds the tables through InitClass instead.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' The same holds for relations, of which InitClass creates none.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Read side of the set's IXmlSerializable support. If the stream carries its own schema, Reset
    ''' clears the schema built by the constructor, and the rest follows the same steps as the
    ''' deserialization constructor: scratch set, typed table, Merge, InitVars. Otherwise rows are
    ''' read into the existing schema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Without Reset, the table created by the constructor would still be present when the
            ' typed table from the stream is added. Tables.Add would then fail with
            ' DuplicateNameException for the shared table name.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' The scratch set reads both the schema and the data, so the Merge below brings in
            ' rows as well as structure.
            ds.ReadXml(reader)
            If (Not (ds.Tables("M_HtsB07x04Meisai")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB07x04MeisaiDataTable(ds.Tables("M_HtsB07x04Meisai")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' As in the constructor, Merge runs after the typed table is added, so incoming
            ' columns and rows land in the typed table.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' The schema from the constructor is kept and the XML content is read into it;
            ' InitVars then re-reads the table and column fields.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces the set's schema as an XmlSchema object by writing the XSD to memory and parsing it
    ''' back. Both schema providers call it to compare or register the schema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The writer leaves the stream at its end. Rewinding to zero is what lets XmlSchema.Read
        ' see the written XSD instead of an empty input.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Default form: binds both the table field and the table's column fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Looks the table up by name, so the field follows whichever table currently carries that
    ''' name. A missing table gives Nothing, and a plain DataTable under that name makes the CType
    ''' throw InvalidCastException. Passing False skips the column pass of the table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM_HtsB07x04Meisai = CType(MyBase.Tables("M_HtsB07x04Meisai"),M_HtsB07x04MeisaiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsB07x04Meisai) Is Nothing) Then
                Me.tableM_HtsB07x04Meisai.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Builds the standard schema of a new set: one typed table and set-wide settings.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = TypeDataSetId
        Me.Prefix = ""
        ' With EnforceConstraints True, the table's three-column unique key is checked, so adding
        ' a row with a duplicate key raises ConstraintException instead of storing the row.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The field is assigned directly before the table is added, so no InitVars call is needed
        ' on this path.
        Me.tableM_HtsB07x04Meisai = New M_HtsB07x04MeisaiDataTable()
        MyBase.Tables.Add(Me.tableM_HtsB07x04Meisai)
        ' This is set after the table is added. The table also sets CaseSensitive True itself in
        ' its own InitClass.
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' Designer hook that follows the ShouldSerialize naming pattern for the M_HtsB07x04Meisai
    ''' property. Returning False keeps that property out of designer serialization.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_HtsB07x04Meisai() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Only removals matter here. Additions happen on paths that set the field themselves or call
    ''' InitVars, while a removal must clear the stale reference. Example: after
    ''' Tables.Remove("M_HtsB07x04Meisai"), the name lookup in InitVars finds nothing and the table
    ''' field becomes Nothing.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider named by XmlSchemaProviderAttribute on the class. It returns a complex type
    ''' holding a single xs:any in the set's namespace. It also makes sure the set's own schema is
    ''' in xs, adding it only when no byte-identical schema with the same target namespace is
    ''' already there.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A full instance is built on every call just to read its namespace and its serialized
        ' schema.
        Dim ds As HtsB07x04MeisaiData = New HtsB07x04MeisaiData()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        ' The wildcard accepts any element from the set's namespace, so the actual structure is
        ' described by the schema added to xs rather than inside this type.
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' If xs does not contain the target namespace yet, the comparison is skipped and the
        ' schema is added directly.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                ' Every schema already registered under the same target namespace is a candidate,
                ' tested one after another.
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' s2 is truncated and reused for each candidate, while s1 holds the set's own
                    ' schema, written once before the loop.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Unequal lengths rule a candidate out without reading any bytes. Equal
                    ' lengths lead to a scan of both streams from position zero.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' The loop body is empty because ReadByte advances both streams. The scan
                        ' stops at the end of s1 or just past the first unequal byte. Example: two
                        ' 500-byte schemas that differ at the 120th byte stop with s1.Position at
                        ' 120, not 500, so the next candidate is tried.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' When the scan leaves s1 at its end, the candidate is treated as the same
                        ' schema, and the type is returned without adding a duplicate to xs.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Both streams are closed whether the method returns from inside the loop or falls
                ' through to the Add below.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached only when no candidate matched, or when the namespace was not yet in xs.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the four typed row events. Handlers receive the typed row and the
    ''' DataRowAction together in one M_HtsB07x04MeisaiRowChangeEvent.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub M_HtsB07x04MeisaiRowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsB07x04MeisaiRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class M_HtsB07x04MeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB07x04MeisaiRow)
        
        ''' <summary>
        ''' InitClass assigns the column fields when the table is built, and InitVars assigns them
        ''' after deserialization or Clone. The row accessors read column names through them, so a
        ''' field left Nothing makes those accessors throw NullReferenceException.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnMeisaiID As Global.System.Data.DataColumn
        
        Private columnJigyoNendoDateFrom As Global.System.Data.DataColumn
        
        Private columnJigyoNendoDateTo As Global.System.Data.DataColumn
        
        Private columnChoseimaeKessonYokukiKurikoshi As Global.System.Data.DataColumn
        
        Private columnKessonJogaiGaku As Global.System.Data.DataColumn
        
        Private columnSashihikKessonYokukiKurikoshi As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Public constructor. The table name is set before InitClass, inside the BeginInit/EndInit
        ''' bracket that covers the columns and the unique constraint.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsB07x04Meisai"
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
            ' Locales are compared through ToString, that is, through their culture names, rather
            ' than as objects.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without comparison, so they always follow the
            ' source table.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each ...Column property returns its cached field, so it reflects the last InitClass or
        ''' InitVars. A column that was missing under its expected name at that time yields Nothing.
        ''' </summary>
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
        Public ReadOnly Property ChoseimaeKessonYokukiKurikoshiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoseimaeKessonYokukiKurikoshi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KessonJogaiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKessonJogaiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SashihikKessonYokukiKurikoshiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikKessonYokukiKurikoshi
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
        
        ''' <summary>
        ''' Counts through Rows, which still holds rows marked Deleted until their changes are
        ''' accepted, so the count can exceed the number of live rows.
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
        ''' Positional access over the same Rows collection. An index outside 0 to Count - 1 throws.
        ''' The cast holds because the table creates its rows through NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsB07x04MeisaiRow
            Get
                Return CType(Me.Rows(index),M_HtsB07x04MeisaiRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the DataTable row events. Each is raised from the matching On...
        ''' override after the base event, and only when it has subscribers.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB07x04MeisaiRowChanging As M_HtsB07x04MeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB07x04MeisaiRowChanged As M_HtsB07x04MeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB07x04MeisaiRowDeleting As M_HtsB07x04MeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB07x04MeisaiRowDeleted As M_HtsB07x04MeisaiRowChangeEventHandler
        
        ''' <summary>
        ''' The row must come from NewM_HtsB07x04MeisaiRow of this table and be detached. Rows.Add
        ''' rejects a row owned by another table and enforces the unique key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_HtsB07x04MeisaiRow(ByVal row As M_HtsB07x04MeisaiRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and adds a row in one call. Values are assigned by position through
        ''' ItemArray, so the argument order must match the column order in InitClass. Example:
        ''' adding JimushoID "A", NaibuID 1, MeisaiID 2 twice makes the second call throw
        ''' ConstraintException at Rows.Add and leaves the first row as it was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsB07x04MeisaiRow(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal MeisaiID As Integer, ByVal JigyoNendoDateFrom As Date, ByVal JigyoNendoDateTo As Date, ByVal ChoseimaeKessonYokukiKurikoshi As Decimal, ByVal KessonJogaiGaku As Decimal, ByVal SashihikKessonYokukiKurikoshi As Decimal, ByVal RowVersion() As Byte, ByVal LastUpdateUserID As String, ByVal LastUpdateTime As Date) As M_HtsB07x04MeisaiRow
            ' NewRow returns a typed row because of NewRowFromBuilder, so this cast holds.
            Dim rowM_HtsB07x04MeisaiRow As M_HtsB07x04MeisaiRow = CType(Me.NewRow,M_HtsB07x04MeisaiRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, MeisaiID, JigyoNendoDateFrom, JigyoNendoDateTo, ChoseimaeKessonYokukiKurikoshi, KessonJogaiGaku, SashihikKessonYokukiKurikoshi, RowVersion, LastUpdateUserID, LastUpdateTime}
            ' ItemArray converts each value to its column's type. A value that cannot be converted
            ' throws here, before the row is added.
            rowM_HtsB07x04MeisaiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsB07x04MeisaiRow)
            Return rowM_HtsB07x04MeisaiRow
        End Function
        
        ''' <summary>
        ''' Looks up by the primary key set in InitClass, whose columns are JimushoID, NaibuID and
        ''' MeisaiID in that order. Find returns Nothing when no row matches. The case-sensitive
        ''' table treats "A" and "a" as different JimushoID values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuIDMeisaiID(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal MeisaiID As Integer) As M_HtsB07x04MeisaiRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, MeisaiID}),M_HtsB07x04MeisaiRow)
        End Function
        
        ''' <summary>
        ''' The base Clone copies the structure through CreateInstance. InitVars then re-reads every
        ''' column field by name from the clone, so each field refers to a column the clone actually
        ''' holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsB07x04MeisaiDataTable = CType(MyBase.Clone,M_HtsB07x04MeisaiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base class create a typed table rather than a plain DataTable when it clones or
        ''' copies this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsB07x04MeisaiDataTable()
        End Function
        
        ''' <summary>
        ''' Re-binds every column field by name. It must run whenever the columns were created by
        ''' anything other than InitClass. A name that is not found leaves that field Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnMeisaiID = MyBase.Columns("MeisaiID")
            Me.columnJigyoNendoDateFrom = MyBase.Columns("JigyoNendoDateFrom")
            Me.columnJigyoNendoDateTo = MyBase.Columns("JigyoNendoDateTo")
            Me.columnChoseimaeKessonYokukiKurikoshi = MyBase.Columns("ChoseimaeKessonYokukiKurikoshi")
            Me.columnKessonJogaiGaku = MyBase.Columns("KessonJogaiGaku")
            Me.columnSashihikKessonYokukiKurikoshi = MyBase.Columns("SashihikKessonYokukiKurikoshi")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in the same order as the arguments of AddM_HtsB07x04MeisaiRow,
            ' which fills rows by position. Inserting or moving a column here means changing that
            ' method's array as well.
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
            Me.columnChoseimaeKessonYokukiKurikoshi = New Global.System.Data.DataColumn("ChoseimaeKessonYokukiKurikoshi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoseimaeKessonYokukiKurikoshi)
            Me.columnKessonJogaiGaku = New Global.System.Data.DataColumn("KessonJogaiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKessonJogaiGaku)
            Me.columnSashihikKessonYokukiKurikoshi = New Global.System.Data.DataColumn("SashihikKessonYokukiKurikoshi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSashihikKessonYokukiKurikoshi)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            ' The final True marks this constraint as the primary key, which Rows.Find in
            ' FindByJimushoIDNaibuIDMeisaiID relies on. The three columns must be unique together,
            ' so two rows may share a JimushoID as long as NaibuID or MeisaiID differs.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnMeisaiID}, true))
            ' The three key columns are declared non-nullable, so a new row left with DBNull in
            ' any of them is rejected when it is added.
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.columnMeisaiID.AllowDBNull = false
            ' The table sets case sensitivity itself, so JimushoID values "a01" and "A01" are
            ' distinct both for the unique key and for Find.
            Me.CaseSensitive = true
        End Sub
        
        ''' <summary>
        ''' Creates a detached typed row bound to this table's schema. It is not part of Rows until
        ''' it is passed to AddM_HtsB07x04MeisaiRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_HtsB07x04MeisaiRow() As M_HtsB07x04MeisaiRow
            Return CType(Me.NewRow,M_HtsB07x04MeisaiRow)
        End Function
        
        ''' <summary>
        ''' Makes the table create M_HtsB07x04MeisaiRow instances. The casts in Item, in the typed
        ''' add methods and in the event overrides depend on this.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsB07x04MeisaiRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base, which uses it for the row arrays it creates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsB07x04MeisaiRow)
        End Function
        
        ''' <summary>
        ''' The base handlers run first. The typed event is raised afterwards with the row cast to
        ''' the typed class, and it is skipped when nothing is subscribed, that is, when the hidden
        ''' ...Event field of the VB event is Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsB07x04MeisaiRowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsB07x04MeisaiRowChanged(Me, New M_HtsB07x04MeisaiRowChangeEvent(CType(e.Row,M_HtsB07x04MeisaiRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Changing is raised before the change is committed, so a handler that throws here cancels
        ''' the change, as with the base RowChanging event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsB07x04MeisaiRowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsB07x04MeisaiRowChanging(Me, New M_HtsB07x04MeisaiRowChangeEvent(CType(e.Row,M_HtsB07x04MeisaiRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Deleted fires after the row is marked deleted. Reading current values from e.Row in a
        ''' handler therefore throws DeletedRowInaccessibleException; use DataRowVersion.Original
        ''' instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsB07x04MeisaiRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsB07x04MeisaiRowDeleted(Me, New M_HtsB07x04MeisaiRowChangeEvent(CType(e.Row,M_HtsB07x04MeisaiRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Deleting fires while the row's current values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsB07x04MeisaiRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsB07x04MeisaiRowDeleting(Me, New M_HtsB07x04MeisaiRowChangeEvent(CType(e.Row,M_HtsB07x04MeisaiRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once rather than marking it Deleted, so no
        ''' pending deletion remains among the table's changes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsB07x04MeisaiRow(ByVal row As M_HtsB07x04MeisaiRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for the table type. It returns a complex type made of an optional,
        ''' repeatable xs:any from the XML Schema namespace and one required xs:any from the
        ''' diffgram namespace, with fixed namespace and tableTypeName attributes. It registers the
        ''' set's schema in xs using the same byte comparison as GetTypedDataSetSchema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsB07x04MeisaiData = New HtsB07x04MeisaiData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue means zero or more inline schema
            ' elements; Lax processing validates only what a known schema describes.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram part is required exactly once, since it carries the row data.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Both attributes carry fixed values: the namespace of a new set and the typed table
            ' class name, which identify the table type to a reader.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "M_HtsB07x04MeisaiDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Same duplicate check as in GetTypedDataSetSchema: the set's schema is added only if
            ' no byte-identical schema under its target namespace is already in xs.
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
                            
                            ' Empty body again: ReadByte advances both streams until s1 ends or a
                            ' byte pair differs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed on every exit from the Try, including the early
                    ' return of the type.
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
    Public Class M_HtsB07x04MeisaiRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Owning typed table, cast once at construction. Every accessor below gets its column name
        ''' through the table's ...Column properties.
        ''' </summary>
        Private tableM_HtsB07x04Meisai As M_HtsB07x04MeisaiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast holds because the table creates this class only through NewRowFromBuilder,
            ' and the builder has already set Table.
            Me.tableM_HtsB07x04Meisai = CType(Me.Table,M_HtsB07x04MeisaiDataTable)
        End Sub
        
        ''' <summary>
        ''' N-prefixed accessors pass raw values both ways. The getter returns DBNull for an empty
        ''' cell. The setter accepts any object, including DBNull, which the row converts to the
        ''' column type or rejects with ArgumentException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsB07x04Meisai.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x04Meisai.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed view of JimushoID through NullReplace.NStr. Like NaibuID and MeisaiID, it has no
        ''' StrongTypingException wrapper, so anything NStr throws reaches the caller unchanged.
        ''' </summary>
        Public Property JimushoID() As String
            Get
                Return NullReplace.NStr(CType(Me(Me.tableM_HtsB07x04Meisai.JimushoIDColumn.ColumnName), Object))
            End Get
            Set
                Me(Me.tableM_HtsB07x04Meisai.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsB07x04Meisai.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x04Meisai.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Converted through NullReplace.NInt with no wrapper; the setter stores the Integer as
        ''' given.
        ''' </summary>
        Public Property NaibuID() As Integer
            Get
                Return NullReplace.NInt(CType(Me(Me.tableM_HtsB07x04Meisai.NaibuIDColumn.ColumnName), Object))
            End Get
            Set
                Me(Me.tableM_HtsB07x04Meisai.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMeisaiID() As Object
            Get
                Return Me(Me.tableM_HtsB07x04Meisai.MeisaiIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x04Meisai.MeisaiIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same pattern as NaibuID, for the third key column.
        ''' </summary>
        Public Property MeisaiID() As Integer
            Get
                Return NullReplace.NInt(CType(Me(Me.tableM_HtsB07x04Meisai.MeisaiIDColumn.ColumnName), Object))
            End Get
            Set
                Me(Me.tableM_HtsB07x04Meisai.MeisaiIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoNendoDateFrom() As Object
            Get
                Return Me(Me.tableM_HtsB07x04Meisai.JigyoNendoDateFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x04Meisai.JigyoNendoDateFromColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Casts the stored value straight to Date. A DBNull cell makes the cast throw
        ''' InvalidCastException, which is rethrown as StrongTypingException with the original as
        ''' its inner exception. Call IsJigyoNendoDateFromNull first when the cell may be empty.
        ''' </summary>
        Public Property JigyoNendoDateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB07x04Meisai.JigyoNendoDateFromColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x04Meisai' にある列 'JigyoNendoDateFrom' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x04Meisai.JigyoNendoDateFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoNendoDateTo() As Object
            Get
                Return Me(Me.tableM_HtsB07x04Meisai.JigyoNendoDateToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x04Meisai.JigyoNendoDateToColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull behavior as JigyoNendoDateFrom; IsJigyoNendoDateToNull is the check to make
        ''' beforehand.
        ''' </summary>
        Public Property JigyoNendoDateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB07x04Meisai.JigyoNendoDateToColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x04Meisai' にある列 'JigyoNendoDateTo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x04Meisai.JigyoNendoDateToColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw form of the first decimal column; use it when DBNull must be kept distinct from a
        ''' number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoseimaeKessonYokukiKurikoshi() As Object
            Get
                Return Me(Me.tableM_HtsB07x04Meisai.ChoseimaeKessonYokukiKurikoshiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x04Meisai.ChoseimaeKessonYokukiKurikoshiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The value goes through NullReplace.NDec inside the Try. Only an InvalidCastException
        ''' escaping that call is turned into StrongTypingException; other exceptions pass through.
        ''' </summary>
        Public Property ChoseimaeKessonYokukiKurikoshi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(CType(Me(Me.tableM_HtsB07x04Meisai.ChoseimaeKessonYokukiKurikoshiColumn.ColumnName), Object))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x04Meisai' にある列 'ChoseimaeKessonYokukiKurikoshi' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x04Meisai.ChoseimaeKessonYokukiKurikoshiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKessonJogaiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB07x04Meisai.KessonJogaiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x04Meisai.KessonJogaiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same NDec conversion and exception mapping as ChoseimaeKessonYokukiKurikoshi.
        ''' </summary>
        Public Property KessonJogaiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(CType(Me(Me.tableM_HtsB07x04Meisai.KessonJogaiGakuColumn.ColumnName), Object))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x04Meisai' にある列 'KessonJogaiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x04Meisai.KessonJogaiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSashihikKessonYokukiKurikoshi() As Object
            Get
                Return Me(Me.tableM_HtsB07x04Meisai.SashihikKessonYokukiKurikoshiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x04Meisai.SashihikKessonYokukiKurikoshiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same NDec pattern; the setter stores the Decimal as given.
        ''' </summary>
        Public Property SashihikKessonYokukiKurikoshi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(CType(Me(Me.tableM_HtsB07x04Meisai.SashihikKessonYokukiKurikoshiColumn.ColumnName), Object))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x04Meisai' にある列 'SashihikKessonYokukiKurikoshi' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x04Meisai.SashihikKessonYokukiKurikoshiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsB07x04Meisai.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x04Meisai.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Casts straight to Byte(). DBNull fails the cast and becomes StrongTypingException, so
        ''' check IsRowVersionNull on rows that may have no value yet, such as rows from
        ''' NewM_HtsB07x04MeisaiRow.
        ''' </summary>
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB07x04Meisai.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x04Meisai' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x04Meisai.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsB07x04Meisai.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x04Meisai.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Uses NullReplace.NStr like JimushoID, but unlike it, maps an InvalidCastException from
        ''' that call to StrongTypingException.
        ''' </summary>
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return NullReplace.NStr(CType(Me(Me.tableM_HtsB07x04Meisai.LastUpdateUserIDColumn.ColumnName), Object))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x04Meisai' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x04Meisai.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsB07x04Meisai.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x04Meisai.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Direct Date cast, so an empty cell throws StrongTypingException; IsLastUpdateTimeNull
        ''' tells beforehand.
        ''' </summary>
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB07x04Meisai.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x04Meisai' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x04Meisai.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Null tests use the column-object overload of IsNull, while the accessors above go
        ''' through column names. Both reach the same column as long as the cached fields are
        ''' current.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoNendoDateFromNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x04Meisai.JigyoNendoDateFromColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into the cell; afterwards the typed JigyoNendoDateFrom getter throws
        ''' StrongTypingException until a value is set again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoNendoDateFromNull()
            Me(Me.tableM_HtsB07x04Meisai.JigyoNendoDateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoNendoDateToNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x04Meisai.JigyoNendoDateToColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoNendoDateToNull()
            Me(Me.tableM_HtsB07x04Meisai.JigyoNendoDateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Only the eight non-key columns get Is...Null and Set...Null pairs. The three key columns
        ''' reject DBNull, so they have none.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChoseimaeKessonYokukiKurikoshiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x04Meisai.ChoseimaeKessonYokukiKurikoshiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChoseimaeKessonYokukiKurikoshiNull()
            Me(Me.tableM_HtsB07x04Meisai.ChoseimaeKessonYokukiKurikoshiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKessonJogaiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x04Meisai.KessonJogaiGakuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKessonJogaiGakuNull()
            Me(Me.tableM_HtsB07x04Meisai.KessonJogaiGakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSashihikKessonYokukiKurikoshiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x04Meisai.SashihikKessonYokukiKurikoshiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSashihikKessonYokukiKurikoshiNull()
            Me(Me.tableM_HtsB07x04Meisai.SashihikKessonYokukiKurikoshiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x04Meisai.RowVersionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            ' Clears the stored byte array; the typed RowVersion getter then throws
            ' StrongTypingException until a new array is assigned.
            Me(Me.tableM_HtsB07x04Meisai.RowVersionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x04Meisai.LastUpdateUserIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsB07x04Meisai.LastUpdateUserIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x04Meisai.LastUpdateTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            ' Clearing the cell makes the typed LastUpdateTime getter throw StrongTypingException
            ' until a value is set again.
            Me(Me.tableM_HtsB07x04Meisai.LastUpdateTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class M_HtsB07x04MeisaiRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row and action are fixed at construction and exposed read-only, so every handler of one
        ''' raise sees the same row and action.
        ''' </summary>
        Private eventRow As M_HtsB07x04MeisaiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The table's On... overrides create one instance per typed event raise; row is the base
        ''' event's row cast to the typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As M_HtsB07x04MeisaiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' In a Deleted handler this row is already marked deleted, so read its values with
        ''' DataRowVersion.Original.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As M_HtsB07x04MeisaiRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Action is the base DataRowAction, for example Add for a new row, Change for an edit and
        ''' Delete for a deletion.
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
End Namespace

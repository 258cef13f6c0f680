' Holds one in-memory table of detail rows inside a DataSet subclass. Each row has a three-part
' key of JimushoID, NaibuID and MeisaiID, a From and a To date, five decimal amounts, a byte-array
' RowVersion and last-update stamps. The DataSet caches a reference to its typed table, and the
' table caches references to its thirteen columns. Paths that bring the schema in from outside
' (clone, deserialization, XML read) call InitVars afterwards so those caches point at the columns
' actually present. Rows are built through the table's NewRowFromBuilder, so each one is the typed
' row class, which reads and writes cells by column name. Typed row events sit on top of the base
' DataTable events, and two static schema providers add the DataSet schema to an XmlSchemaSet
' unless a matching one is found there.
Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.NullReplace
Imports System.Runtime.Serialization
Imports System.Xml

Namespace Pap05.Hts.Data2025
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("HtsC06x02x05MeisaiData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class HtsC06x02x05MeisaiData
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Assigned as the DataSetName by InitClass, so an instance built with the default constructor
    ''' carries this name; the XmlRoot attribute on the class uses the same text.
    ''' </summary>
    Public Const TypeDataSetId As String = "HtsC06x02x05MeisaiData"
    
    ''' <summary>
    ''' Cached reference to the typed table held in MyBase.Tables. InitVars refreshes it by looking
    ''' the table up by name, and it becomes Nothing when no table of that name is present.
    ''' </summary>
    Private tableM_HtsC06x02x05Meisai As M_HtsC06x02x05MeisaiDataTable
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode. It starts as IncludeSchema,
    ''' InitClass sets the same value again, and Clone copies it to the new instance because the
    ''' base class does not see this field.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds the schema inside BeginInit/EndInit so the table, its columns and its key constraint
    ''' are set up as one initialization batch. The SchemaChanged handler is attached only after
    ''' InitClass has added the table. One handler instance is shared by the table and relation
    ''' collections, so a removal from either refreshes the cached table field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Restores an instance from SerializationInfo. The base call passes False so the base
    ''' constructor does not build the schema itself, and one of two paths follows. For
    ''' binary-format data the tables are already restored by the time the check runs, so only the
    ''' cached field needs binding. Otherwise the schema text is read back from the XmlSchema entry,
    ''' and the rows are loaded afterwards by GetSerializationData.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' Binary path: InitVars(False) sets only the DataSet's table field and does not rerun the
        ' table's InitVars, whose own deserialization constructor already binds the column fields.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The non-binary path requires an XmlSchema entry holding the schema as a string. The
        ' value is read before choosing between a typed rebuild and a plain ReadXmlSchema.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' IncludeSchema: the schema is parsed into a scratch DataSet, and the table is then
        ' recreated in this instance as the typed class so that rows created later are
        ' M_HtsC06x02x05MeisaiRow.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("M_HtsC06x02x05Meisai")) Is Nothing) Then
                ' The wrapping constructor copies only table-level settings such as name, prefix
                ' and minimum capacity. The columns themselves arrive through the Merge below.
                MyBase.Tables.Add(New M_HtsC06x02x05MeisaiDataTable(ds.Tables("M_HtsC06x02x05Meisai")))
            End If
            ' Copies the DataSet-level settings that the parsed schema carries onto this instance
            ' before the merge.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with preserveChanges False and MissingSchemaAction.Add copies the scratch
            ' table's columns and constraints into the typed table of the same name. InitVars then
            ' binds the DataSet and table fields to them. Calling InitVars before this Merge would
            ' leave every column field Nothing, because the wrapped table starts with no columns.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Any other mode: the schema text is read straight into this instance, with no typed
            ' wrapping and no InitVars call in this branch.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Loads the serialized rows. It has to follow the schema steps, because rows can only be
        ' stored once their columns exist.
        Me.GetSerializationData(info, context)
        ' Handlers are attached after loading, as in the binary path and the default constructor,
        ' so later table or relation removals reach SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Returns the cached field without a lookup. After the table is removed from Tables,
    ''' SchemaChanged reruns InitVars and this property returns Nothing.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property M_HtsC06x02x05Meisai() As M_HtsC06x02x05MeisaiDataTable
        Get
            Return Me.tableM_HtsC06x02x05Meisai
        End Get
    End Property
    
    ''' <summary>
    ''' Stored in _schemaSerializationMode. The deserialization paths above choose their branch from
    ''' the mode recorded in the incoming data, through DetermineSchemaSerializationMode, not from
    ''' this property.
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
    ''' Returns the base collection itself, so tables added or removed through this property still
    ''' raise the CollectionChanged event that SchemaChanged listens to. The Hidden attribute keeps
    ''' designers from serializing it.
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
    ''' Returns the base relation collection itself; its CollectionChanged event is wired to
    ''' SchemaChanged like the table collection's.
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
    ''' The base DataSet calls this override to set up the typed schema when it is not taken from
    ''' serialized data. It repeats the default constructor's BeginInit, InitClass, EndInit sequence
    ''' but attaches no SchemaChanged handler.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone copies the schema into a new instance of this same type, so the cast holds.
    ''' InitVars then binds the clone's cached table and column fields to the tables and columns the
    ''' clone actually holds after the copy.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As HtsC06x02x05MeisaiData = CType(MyBase.Clone,HtsC06x02x05MeisaiData)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False keeps designers from writing Tables out as a property. The table is
    ''' recreated by InitClass when an instance is built.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Same as ShouldSerializeTables, for the relation collection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reads an instance from XML through IXmlSerializable, detecting the schema mode from the
    ''' reader itself. In the IncludeSchema case, Reset first empties this instance. Without it,
    ''' adding the typed table rebuilt from the scratch DataSet would clash with the table of the
    ''' same name that InitClass created, since a DataSet cannot hold two tables with one name.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ' Reads both schema and data into the scratch DataSet. The rows reach this instance
            ' only through the Merge below.
            ds.ReadXml(reader)
            If (Not (ds.Tables("M_HtsC06x02x05Meisai")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsC06x02x05MeisaiDataTable(ds.Tables("M_HtsC06x02x05Meisai")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' As in the deserialization constructor, Merge brings in the columns, constraints and
            ' rows. InitVars must follow it so the cached column fields are not Nothing.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Otherwise the XML is read into the existing typed schema, and InitVars rebinds the
            ' cached fields afterwards in case the read changed the tables.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces the schema as an XmlSchema object by writing it to a memory stream and parsing it
    ''' back. The rewind to position 0 is required; without it the reader would start at the end of
    ''' what was just written and find no schema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' The parameterless form also rebinds the table's own column fields.
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Looks the table up by name and casts it to the typed class. If the table is missing, the
    ''' field becomes Nothing and the table step is skipped. initTable False sets only the
    ''' DataSet-level field, as the binary deserialization path needs.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM_HtsC06x02x05Meisai = CType(MyBase.Tables("M_HtsC06x02x05Meisai"),M_HtsC06x02x05MeisaiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsC06x02x05Meisai) Is Nothing) Then
                Me.tableM_HtsC06x02x05Meisai.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Defines the schema for a new instance: the name from TypeDataSetId, an empty prefix,
    ''' enforced constraints, and one table that creates its own columns and key. EnforceConstraints
    ''' True is what makes the table's unique key reject a duplicate on Rows.Add.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = TypeDataSetId
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_HtsC06x02x05Meisai = New M_HtsC06x02x05MeisaiDataTable
        MyBase.Tables.Add(Me.tableM_HtsC06x02x05Meisai)
        ' With case-sensitive comparison, key values such as "A1" and "a1" count as different
        ' JimushoID values and may both be stored.
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' Returning False keeps the typed table property out of designer serialization, matching
    ''' ShouldSerializeTables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_HtsC06x02x05Meisai() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Acts only on removals. After a table or relation is removed, InitVars looks the table up
    ''' again; if it is gone, the cached field becomes Nothing, so M_HtsC06x02x05Meisai stops
    ''' returning a table that no longer belongs here. Additions are ignored, so a table added later
    ''' under the same name is not cached until InitVars runs by another path.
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
    ''' made of a sequence with one xs:any element from the DataSet's namespace, and it puts the
    ''' DataSet's own schema into xs unless a matching one is found. A fresh instance is created
    ''' only to obtain that namespace and schema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As HtsC06x02x05MeisaiData = New HtsC06x02x05MeisaiData
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' When xs already has schemas under the same target namespace, each is compared with this
        ' one as serialized bytes, and a match returns early without adding.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' s1 holds this schema, written once. s2 is emptied with SetLength(0) and refilled
                ' for each candidate, so earlier candidates leave no bytes behind.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Byte comparison is attempted only for equal lengths; a candidate of a
                    ' different length is passed over at once.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Each step reads one byte from each stream while s1 has bytes left and
                        ' the pair is equal. The body is empty because ReadByte itself advances
                        ' both positions.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' A candidate is taken as matching when the loop leaves s1 at its end, for
                        ' example after reading all 1,500 bytes of two 1,500-byte streams whose
                        ' bytes agreed throughout.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Runs whether the method returns from inside the loop or falls through, so both
                ' streams are closed on every exit from the Try.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when xs had nothing under this namespace or no candidate matched. The same
        ' complex type is returned whether or not the schema was added.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the four typed row events. The argument carries the typed row and the
    ''' DataRowAction from the base event.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub M_HtsC06x02x05MeisaiRowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsC06x02x05MeisaiRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class M_HtsC06x02x05MeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsC06x02x05MeisaiRow)
        
        ''' <summary>
        ''' Typed table whose thirteen column fields are filled either by InitClass, which creates
        ''' the columns, or by InitVars, which looks existing ones up by name. The column properties
        ''' and the row class read these fields, so they hold Nothing until one of the two has run.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnMeisaiID As Global.System.Data.DataColumn
        
        Private columnJigyoNendoFrom As Global.System.Data.DataColumn
        
        Private columnJigyoNendoTo As Global.System.Data.DataColumn
        
        Private columnKojoKampuHojinZei As Global.System.Data.DataColumn
        
        Private columnKiKojoGaku As Global.System.Data.DataColumn
        
        Private columnKojoMisaiGaku As Global.System.Data.DataColumn
        
        Private columnTokiKojoGaku As Global.System.Data.DataColumn
        
        Private columnYokukiKurikoshiGaku As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets the table name before InitClass so it matches the name the DataSet uses when
        ''' looking the table up. Columns and the key constraint are then added inside
        ''' BeginInit/EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsC06x02x05Meisai"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Wraps a table parsed from XML. It always takes the name, prefix and minimum capacity,
        ''' but takes case sensitivity, locale and namespace only when the source table's value
        ''' differs from its DataSet's; otherwise those follow the DataSet this table joins. No
        ''' columns are created here; they arrive by Merge, after which InitVars must run. The
        ''' source table is expected to belong to a DataSet, since table.DataSet is read without a
        ''' check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their string names rather than as objects.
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
        ''' Deserialization constructor. The base restores the columns and rows, and InitVars then
        ''' binds the cached column fields to them by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns the cached field, so it reflects the column that was
        ''' present when InitClass or InitVars last ran.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads ReadOnly Property JimushoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads ReadOnly Property NaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads ReadOnly Property MeisaiIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMeisaiID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads ReadOnly Property JigyoNendoFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoNendoFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads ReadOnly Property JigyoNendoToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoNendoTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads ReadOnly Property KojoKampuHojinZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoKampuHojinZei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads ReadOnly Property KiKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKiKojoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads ReadOnly Property KojoMisaiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoMisaiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads ReadOnly Property TokiKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiKojoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads ReadOnly Property YokukiKurikoshiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokukiKurikoshiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads ReadOnly Property LastUpdateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property
        
        ''' <summary>
        ''' Reports Rows.Count; Browsable(False) hides it from the property browser.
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
        ''' Casts Rows(index) to the typed row. An index outside 0 to Count - 1 fails inside Rows
        ''' itself. The cast works for rows built by NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsC06x02x05MeisaiRow
            Get
                Return CType(Me.Rows(index),M_HtsC06x02x05MeisaiRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base RowChanging, RowChanged, RowDeleting and RowDeleted
        ''' events. They are raised from the overrides below, after the base handlers have run.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsC06x02x05MeisaiRowChanging As M_HtsC06x02x05MeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsC06x02x05MeisaiRowChanged As M_HtsC06x02x05MeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsC06x02x05MeisaiRowDeleting As M_HtsC06x02x05MeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsC06x02x05MeisaiRowDeleted As M_HtsC06x02x05MeisaiRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that was already created. The row has to be a detached row of this table,
        ''' normally from NewM_HtsC06x02x05MeisaiRow. The unique key and the non-null rule on the
        ''' three key columns are checked as it is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_HtsC06x02x05MeisaiRow(ByVal row As M_HtsC06x02x05MeisaiRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates a row, fills every cell in one ItemArray assignment, and adds it. ItemArray
        ''' assigns by position, so the array must follow the column order of InitClass: element 0
        ''' goes to JimushoID, 1 to NaibuID, 2 to MeisaiID, and so on up to element 12 for
        ''' LastUpdateTime. Calling it twice with the same key, say JimushoID "A1", NaibuID 3 and
        ''' MeisaiID 1, makes the second Rows.Add throw a ConstraintException, and that row is not
        ''' added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsC06x02x05MeisaiRow(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal MeisaiID As Integer, ByVal JigyoNendoFrom As Date, ByVal JigyoNendoTo As Date, ByVal KojoKampuHojinZei As Decimal, ByVal KiKojoGaku As Decimal, ByVal KojoMisaiGaku As Decimal, ByVal TokiKojoGaku As Decimal, ByVal YokukiKurikoshiGaku As Decimal, ByVal RowVersion() As Byte, ByVal LastUpdateUserID As String, ByVal LastUpdateTime As Date) As M_HtsC06x02x05MeisaiRow
            Dim rowM_HtsC06x02x05MeisaiRow As M_HtsC06x02x05MeisaiRow = CType(Me.NewRow,M_HtsC06x02x05MeisaiRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, MeisaiID, JigyoNendoFrom, JigyoNendoTo, KojoKampuHojinZei, KiKojoGaku, KojoMisaiGaku, TokiKojoGaku, YokukiKurikoshiGaku, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsC06x02x05MeisaiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsC06x02x05MeisaiRow)
            Return rowM_HtsC06x02x05MeisaiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuIDMeisaiID(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal MeisaiID As Integer) As M_HtsC06x02x05MeisaiRow
            ' Rows.Find uses the primary key set by the unique constraint in InitClass. The three
            ' values must be given in that key's column order, and Nothing comes back when no row
            ' has the key.
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, MeisaiID}),M_HtsC06x02x05MeisaiRow)
        End Function
        
        ''' <summary>
        ''' The base Clone builds the copy through CreateInstance, so the cast to this type holds.
        ''' InitVars then points the clone's column fields at its own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsC06x02x05MeisaiDataTable = CType(MyBase.Clone,M_HtsC06x02x05MeisaiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets base operations such as Clone produce this typed class instead of a plain
        ''' DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsC06x02x05MeisaiDataTable
        End Function
        
        ''' <summary>
        ''' Looks each column up by name. A name missing from Columns leaves that field Nothing, and
        ''' any row property using it then fails. A column renamed in InitClass has to be renamed
        ''' here as well.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnMeisaiID = MyBase.Columns("MeisaiID")
            Me.columnJigyoNendoFrom = MyBase.Columns("JigyoNendoFrom")
            Me.columnJigyoNendoTo = MyBase.Columns("JigyoNendoTo")
            Me.columnKojoKampuHojinZei = MyBase.Columns("KojoKampuHojinZei")
            Me.columnKiKojoGaku = MyBase.Columns("KiKojoGaku")
            Me.columnKojoMisaiGaku = MyBase.Columns("KojoMisaiGaku")
            Me.columnTokiKojoGaku = MyBase.Columns("TokiKojoGaku")
            Me.columnYokukiKurikoshiGaku = MyBase.Columns("YokukiKurikoshiGaku")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
        ''' <summary>
        ''' Creates the thirteen columns in the order that ItemArray and the value-taking
        ''' AddM_HtsC06x02x05MeisaiRow overload rely on. No default values are set, so cells left
        ''' unset in a new row start as DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnMeisaiID = New Global.System.Data.DataColumn("MeisaiID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeisaiID)
            Me.columnJigyoNendoFrom = New Global.System.Data.DataColumn("JigyoNendoFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoNendoFrom)
            Me.columnJigyoNendoTo = New Global.System.Data.DataColumn("JigyoNendoTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoNendoTo)
            Me.columnKojoKampuHojinZei = New Global.System.Data.DataColumn("KojoKampuHojinZei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoKampuHojinZei)
            Me.columnKiKojoGaku = New Global.System.Data.DataColumn("KiKojoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiKojoGaku)
            Me.columnKojoMisaiGaku = New Global.System.Data.DataColumn("KojoMisaiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoMisaiGaku)
            Me.columnTokiKojoGaku = New Global.System.Data.DataColumn("TokiKojoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiKojoGaku)
            Me.columnYokukiKurikoshiGaku = New Global.System.Data.DataColumn("YokukiKurikoshiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYokukiKurikoshiGaku)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            ' The final True makes this unique constraint the table's primary key, which is what
            ' Rows.Find uses. Only duplicates of the whole triple are rejected: rows ("A1", 3, 1)
            ' and ("A1", 3, 2) can both be stored.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnMeisaiID}, true))
            ' The key columns refuse DBNull, so a row added without all three values fails. The
            ' other ten columns allow DBNull and have Is...Null and Set...Null helpers in the row
            ' class.
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.columnMeisaiID.AllowDBNull = false
            Me.CaseSensitive = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row with this table's columns. It is not in Rows and is not
        ''' checked against the key until it is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_HtsC06x02x05MeisaiRow() As M_HtsC06x02x05MeisaiRow
            Return CType(Me.NewRow,M_HtsC06x02x05MeisaiRow)
        End Function
        
        ''' <summary>
        ''' The base table creates its rows through this override, which is what lets Item and the
        ''' event overrides cast rows to M_HtsC06x02x05MeisaiRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsC06x02x05MeisaiRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class this table uses.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsC06x02x05MeisaiRow)
        End Function
        
        ''' <summary>
        ''' Calls the base first, so untyped RowChanged handlers run before the typed event. The
        ''' hidden M_HtsC06x02x05MeisaiRowChangedEvent field is Nothing when nobody has subscribed,
        ''' and the check skips building the argument object in that case.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsC06x02x05MeisaiRowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsC06x02x05MeisaiRowChanged(Me, New M_HtsC06x02x05MeisaiRowChangeEvent(CType(e.Row,M_HtsC06x02x05MeisaiRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same order for RowChanging: base handlers first, then the typed event only when it has a
        ''' subscriber.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsC06x02x05MeisaiRowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsC06x02x05MeisaiRowChanging(Me, New M_HtsC06x02x05MeisaiRowChangeEvent(CType(e.Row,M_HtsC06x02x05MeisaiRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same order for RowDeleted, with the row cast to the typed class for the argument.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsC06x02x05MeisaiRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsC06x02x05MeisaiRowDeleted(Me, New M_HtsC06x02x05MeisaiRowChangeEvent(CType(e.Row,M_HtsC06x02x05MeisaiRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same order for RowDeleting, raised before the row is marked deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsC06x02x05MeisaiRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsC06x02x05MeisaiRowDeleting(Me, New M_HtsC06x02x05MeisaiRowChangeEvent(CType(e.Row,M_HtsC06x02x05MeisaiRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once rather than leaving it marked
        ''' Deleted, so the table keeps no deleted row for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsC06x02x05MeisaiRow(ByVal row As M_HtsC06x02x05MeisaiRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for the table on its own. The complex type is a sequence of any number
        ''' of elements from the XML Schema namespace followed by at least one element from the
        ''' diffgram namespace, and it has fixed namespace and tableTypeName attributes giving the
        ''' DataSet namespace and this class name. The DataSet schema is then put into xs using the
        ''' same byte comparison as GetTypedDataSetSchema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As HtsC06x02x05MeisaiData = New HtsC06x02x05MeisaiData
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaParticle expresses an unbounded upper count.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "M_HtsC06x02x05MeisaiDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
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
    Public Class M_HtsC06x02x05MeisaiRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table the row belongs to, taken from Me.Table when the row is built. Every
        ''' property uses its column fields to obtain column names.
        ''' </summary>
        Private tableM_HtsC06x02x05Meisai As M_HtsC06x02x05MeisaiDataTable
        
        ''' <summary>
        ''' Rows are built by the table's NewRowFromBuilder, which passes the builder in, so
        ''' Me.Table is the typed table when the cast runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsC06x02x05Meisai = CType(Me.Table,M_HtsC06x02x05MeisaiDataTable)
        End Sub
        
        ''' <summary>
        ''' Each column has a pair of properties: the N-prefixed one reads and writes the raw cell
        ''' as Object, returning DBNull.Value for an empty cell, and the other converts the value.
        ''' Both address the cell by the column's name, so they depend on the table's column fields
        ''' being bound.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsC06x02x05Meisai.JimushoIDColumn.ColumnName)
            End Get
            Set
                ' The DataRow indexer converts the value to the column's type as it is stored and
                ' throws ArgumentException when it cannot; with Option Strict Off any Object is
                ' accepted at compile time.
                Me(Me.tableM_HtsC06x02x05Meisai.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Passes the raw value through NStr with no Try around it. For a row already in the table
        ''' this cell cannot hold DBNull, because the column disallows it.
        ''' </summary>
        Public Property JimushoID() As  String
            Get
                Return NStr(Me(Me.tableM_HtsC06x02x05Meisai.JimushoIDColumn.ColumnName))
            End Get
            Set
                ' Changing a key column of a row already in the table is checked against the
                ' unique key, so a value that would duplicate another row's full key is rejected.
                Me(Me.tableM_HtsC06x02x05Meisai.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsC06x02x05Meisai.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x02x05Meisai.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Reads through NInt rather than a direct cast. With JimushoID and MeisaiID it forms the
        ''' key used by FindByJimushoIDNaibuIDMeisaiID.
        ''' </summary>
        Public Property NaibuID() As  Integer
            Get
                Return NInt(Me(Me.tableM_HtsC06x02x05Meisai.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsC06x02x05Meisai.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMeisaiID() As Object
            Get
                Return Me(Me.tableM_HtsC06x02x05Meisai.MeisaiIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x02x05Meisai.MeisaiIDColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Third key part, read through NInt like NaibuID. Order within the key is JimushoID,
        ''' NaibuID, MeisaiID.
        ''' </summary>
        Public Property MeisaiID() As  Integer
            Get
                Return NInt(Me(Me.tableM_HtsC06x02x05Meisai.MeisaiIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsC06x02x05Meisai.MeisaiIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoNendoFrom() As Object
            Get
                Return Me(Me.tableM_HtsC06x02x05Meisai.JigyoNendoFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x02x05Meisai.JigyoNendoFromColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' A direct CType to Date. When the cell holds DBNull the cast throws InvalidCastException,
        ''' which is rethrown as StrongTypingException with a message saying the column's value is
        ''' DBNull. Test IsJigyoNendoFromNull first or read NJigyoNendoFrom to avoid it.
        ''' </summary>
        Public Property JigyoNendoFrom() As  Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsC06x02x05Meisai.JigyoNendoFromColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x02x05Meisai' にある列 'JigyoNendoFrom' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x02x05Meisai.JigyoNendoFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoNendoTo() As Object
            Get
                Return Me(Me.tableM_HtsC06x02x05Meisai.JigyoNendoToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x02x05Meisai.JigyoNendoToColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Same DBNull handling as JigyoNendoFrom. Nothing here relates the two dates, so a To date
        ''' earlier than the From date is stored as given.
        ''' </summary>
        Public Property JigyoNendoTo() As  Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsC06x02x05Meisai.JigyoNendoToColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x02x05Meisai' にある列 'JigyoNendoTo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x02x05Meisai.JigyoNendoToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoKampuHojinZei() As Object
            Get
                Return Me(Me.tableM_HtsC06x02x05Meisai.KojoKampuHojinZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x02x05Meisai.KojoKampuHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Reads through NDec. The Catch turns an InvalidCastException raised inside the Try into
        ''' StrongTypingException; any other exception type passes through unchanged.
        ''' </summary>
        Public Property KojoKampuHojinZei() As  Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsC06x02x05Meisai.KojoKampuHojinZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x02x05Meisai' にある列 'KojoKampuHojinZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x02x05Meisai.KojoKampuHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKiKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x02x05Meisai.KiKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x02x05Meisai.KiKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Same NDec read and exception wrapping as KojoKampuHojinZei. No code here ties the five
        ''' amount columns to one another; each is stored and read on its own.
        ''' </summary>
        Public Property KiKojoGaku() As  Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsC06x02x05Meisai.KiKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x02x05Meisai' にある列 'KiKojoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x02x05Meisai.KiKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoMisaiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x02x05Meisai.KojoMisaiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x02x05Meisai.KojoMisaiGakuColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Same NDec read and InvalidCastException wrapping as the other amount columns.
        ''' </summary>
        Public Property KojoMisaiGaku() As  Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsC06x02x05Meisai.KojoMisaiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x02x05Meisai' にある列 'KojoMisaiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x02x05Meisai.KojoMisaiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x02x05Meisai.TokiKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x02x05Meisai.TokiKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Same NDec read and InvalidCastException wrapping as the other amount columns.
        ''' </summary>
        Public Property TokiKojoGaku() As  Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsC06x02x05Meisai.TokiKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x02x05Meisai' にある列 'TokiKojoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x02x05Meisai.TokiKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokukiKurikoshiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x02x05Meisai.YokukiKurikoshiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x02x05Meisai.YokukiKurikoshiGakuColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Same NDec read and InvalidCastException wrapping as the other amount columns.
        ''' </summary>
        Public Property YokukiKurikoshiGaku() As  Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsC06x02x05Meisai.YokukiKurikoshiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x02x05Meisai' にある列 'YokukiKurikoshiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x02x05Meisai.YokukiKurikoshiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsC06x02x05Meisai.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x02x05Meisai.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Cast to a byte array, with DBNull handled as for the date columns. IsRowVersionNull
        ''' tests for that case without raising.
        ''' </summary>
        Public Property RowVersion() As  Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsC06x02x05Meisai.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x02x05Meisai' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x02x05Meisai.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsC06x02x05Meisai.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x02x05Meisai.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Unlike JimushoID, this NStr read sits inside a Try, so an InvalidCastException from it
        ''' becomes StrongTypingException.
        ''' </summary>
        Public Property LastUpdateUserID() As  String
            Get
                Try 
                    Return NStr(Me(Me.tableM_HtsC06x02x05Meisai.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x02x05Meisai' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x02x05Meisai.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsC06x02x05Meisai.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x02x05Meisai.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Same direct Date cast and DBNull handling as the two period dates.
        ''' </summary>
        Public Property LastUpdateTime() As  Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsC06x02x05Meisai.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x02x05Meisai' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x02x05Meisai.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Is...Null and Set...Null helpers exist for the ten non-key columns and test or write the
        ''' cell by column name. The key columns have none, since writing DBNull to them would be
        ''' rejected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoNendoFromNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x02x05Meisai.JigyoNendoFromColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' After this call the typed JigyoNendoFrom getter throws StrongTypingException until a
        ''' date is stored again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoNendoFromNull()
            Me(Me.tableM_HtsC06x02x05Meisai.JigyoNendoFromColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoNendoToNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x02x05Meisai.JigyoNendoToColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoNendoToNull()
            ' After this call the typed JigyoNendoTo getter throws StrongTypingException until a
            ' date is stored again.
            Me(Me.tableM_HtsC06x02x05Meisai.JigyoNendoToColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKojoKampuHojinZeiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x02x05Meisai.KojoKampuHojinZeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKojoKampuHojinZeiNull()
            ' Writes DBNull; what the typed getter then returns depends on how NDec treats DBNull,
            ' since its Catch handles only InvalidCastException.
            Me(Me.tableM_HtsC06x02x05Meisai.KojoKampuHojinZeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKiKojoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x02x05Meisai.KiKojoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKiKojoGakuNull()
            Me(Me.tableM_HtsC06x02x05Meisai.KiKojoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKojoMisaiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x02x05Meisai.KojoMisaiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKojoMisaiGakuNull()
            Me(Me.tableM_HtsC06x02x05Meisai.KojoMisaiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiKojoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x02x05Meisai.TokiKojoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiKojoGakuNull()
            Me(Me.tableM_HtsC06x02x05Meisai.TokiKojoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYokukiKurikoshiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x02x05Meisai.YokukiKurikoshiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYokukiKurikoshiGakuNull()
            Me(Me.tableM_HtsC06x02x05Meisai.YokukiKurikoshiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x02x05Meisai.RowVersionColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            ' After this call the typed RowVersion getter throws StrongTypingException until a
            ' byte array is stored again.
            Me(Me.tableM_HtsC06x02x05Meisai.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x02x05Meisai.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsC06x02x05Meisai.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x02x05Meisai.LastUpdateTimeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            ' After this call the typed LastUpdateTime getter throws StrongTypingException until a
            ' date is stored again.
            Me(Me.tableM_HtsC06x02x05Meisai.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class M_HtsC06x02x05MeisaiRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Arguments for the four typed row events: the row the base event reported, cast to the
        ''' typed row, and the DataRowAction it carried, such as Add, Change or Delete.
        ''' </summary>
        Private eventRow As M_HtsC06x02x05MeisaiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both values as given, with no null check, so Row is whatever the caller passed
        ''' in.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As M_HtsC06x02x05MeisaiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As M_HtsC06x02x05MeisaiRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Lets a handler tell, for example, an added row from a changed one when the same
                ' handler serves several events.
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
End Namespace

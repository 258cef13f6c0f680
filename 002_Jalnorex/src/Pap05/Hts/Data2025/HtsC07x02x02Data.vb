' Holds one in-memory table, M_HtsC07x02x02, whose rows are keyed by the pair JimushoID and
' NaibuID, inside a DataSet subclass that also supplies its typed table, row and event-argument
' classes. The outer class creates and registers the table in InitClass and caches it in
' tableM_HtsC07x02x02. InitVars refreshes that cache from MyBase.Tables after cloning, after XML
' or binary deserialization and after any table or relation is removed. The nested table class
' builds fourteen columns in InitClass and rebinds its column fields by name in InitVars. It
' creates every row through NewRowFromBuilder, so rows read and write cells by column name through
' paired raw Object and typed properties. Row changes and deletions are re-raised as typed events
' that carry an M_HtsC07x02x02RowChangeEvent.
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
 Global.System.Xml.Serialization.XmlRootAttribute("HtsC07x02x02Data"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class HtsC07x02x02Data
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Same text as the DataSetName that InitClass assigns and as the XmlRoot name on the class, so
    ''' anything comparing against this constant sees the name a freshly built set carries.
    ''' </summary>
    Public Const TypeDataSetId As String = "HtsC07x02x02Data"
    
    ''' <summary>
    ''' Cached reference to the single typed table, returned by the M_HtsC07x02x02 property.
    ''' InitClass sets it directly, and InitVars re-reads it from MyBase.Tables by name, so it
    ''' becomes Nothing once no table of that name is present.
    ''' </summary>
    Private tableM_HtsC07x02x02 As M_HtsC07x02x02DataTable
    
    ''' <summary>
    ''' Starts as IncludeSchema and is set to the same value again in InitClass. Clone copies it to
    ''' the new set, but the deserialization paths choose their branch from the incoming data rather
    ''' than from this field.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' InitClass runs between BeginInit and EndInit, the DataSet's ISupportInitialize pair, so
        ' the table creation and property settings form one initialization step.
        Me.BeginInit
        Me.InitClass
        ' The handler is attached only after InitClass has added the table. That initial Add
        ' therefore never reaches SchemaChanged, which in any case reacts only to removals.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' The false argument tells the base constructor not to build the schema itself, so the
        ' branches below decide how the schema and data are restored.
        MyBase.New(info, context, false)
        ' Binary form: the tables are taken as already present, so only the cached table field is
        ' rebound. InitVars(false) leaves the table's own column fields as they are, and the
        ' method returns before any XML schema string is read.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' XML form: the schema arrives as a string stored under the key XmlSchema in the
        ' serialization info.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' IncludeSchema: the schema is loaded into a scratch DataSet, its table is re-created as
        ' the typed class, and the set-level settings are copied across. Only then is everything
        ' merged in, so the typed table rather than a plain DataTable receives the columns.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' If the incoming schema has no table of that name, nothing typed is added. InitVars
            ' below then leaves the cached field Nothing.
            If (Not (ds.Tables("M_HtsC07x02x02")) Is Nothing) Then
                ' This Friend constructor copies only table-level settings such as name, case,
                ' locale, namespace, prefix and capacity. The columns themselves arrive through
                ' the Merge that follows.
                MyBase.Tables.Add(New M_HtsC07x02x02DataTable(ds.Tables("M_HtsC07x02x02")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with preserveChanges false and MissingSchemaAction.Add pulls the scratch set's
            ' columns, and any further tables it holds, into this set.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' InitVars() means InitVars(true), so after the merge the typed table's column fields
            ' are also bound to the merged columns by name.
            Me.InitVars
        Else
            ' Schema not included: the schema string is read straight into this set with
            ' ReadXmlSchema, without the scratch-set step.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Loads the row data from the serialization info. It must come after the schema step so
        ' the rows have columns to land in.
        Me.GetSerializationData(info, context)
        ' Handlers are attached last, so the table additions made while deserializing never reach
        ' SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property M_HtsC07x02x02() As M_HtsC07x02x02DataTable
        Get
            ' Can return Nothing after the table has been removed from Tables, because
            ' SchemaChanged then refreshes this field from the collection.
            Return Me.tableM_HtsC07x02x02
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            ' Backing field for the override. Setting it affects what Clone passes on, while
            ' incoming data is still judged by DetermineSchemaSerializationMode.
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
            ' Shadows the base property only to mark it Hidden for designer serialization. It
            ' returns the same collection object as MyBase.Tables.
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            ' Same as Tables: hidden from designer serialization, and returns the base Relations
            ' collection unchanged.
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' The base DataSet calls this override when it needs the typed schema built on an
        ' instance. Unlike New(), it attaches no SchemaChanged handlers.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' MyBase.Clone copies the schema into a new instance of this class, but the copy's cached
        ' table field still has to be bound to its own table, hence InitVars. The serialization
        ' mode lives in this class's own field, so it is copied by hand.
        Dim cln As HtsC07x02x02Data = CType(MyBase.Clone,HtsC07x02x02Data)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning false stops designers from writing the Tables collection out, since InitClass
        ' rebuilds the table whenever an instance is made.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Likewise for Relations. This set defines no relations, so there is nothing to persist.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' Reads this set back from XML. With IncludeSchema it follows the same scratch-set,
        ' typed-table and merge sequence as the deserialization constructor, after first clearing
        ' the current contents.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset clears the tables that InitClass made. Without it, the Add below would meet an
            ' existing table named M_HtsC07x02x02 and fail on the duplicate name.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' ReadXml on the scratch set takes both the inline schema and the data from the
            ' reader, so the merge below carries the rows too.
            ds.ReadXml(reader)
            If (Not (ds.Tables("M_HtsC07x02x02")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsC07x02x02DataTable(ds.Tables("M_HtsC07x02x02")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Schema not included: the data is read into the schema this instance already has, and
            ' then the cached field is rebound.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' Writes this set's schema into memory and parses it back as an XmlSchema object, which
        ' GetTypedDataSetSchema and GetTypedTableSchema both compare and register.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinds to 0 before reading. Otherwise XmlSchema.Read would start at the end of what was
        ' just written and find no content.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' Shorthand for InitVars(true), which also rebinds the typed table's column fields. Every
        ' caller except the binary-deserialization path uses this form.
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Looks the table up by name. A missing table gives Nothing, which the check below allows
        ' for, while a table of that name that is not the typed class would fail this cast.
        Me.tableM_HtsC07x02x02 = CType(MyBase.Tables("M_HtsC07x02x02"),M_HtsC07x02x02DataTable)
        ' Passing false skips the table's own InitVars and only refreshes this set's cached
        ' reference.
        If (initTable = true) Then
            If (Not (Me.tableM_HtsC07x02x02) Is Nothing) Then
                Me.tableM_HtsC07x02x02.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        ' Sets the set-level defaults and creates the one typed table. The field and the
        ' collection entry are the same object, so no InitVars call is needed here.
        Me.DataSetName = "HtsC07x02x02Data"
        Me.Prefix = ""
        ' EnforceConstraints true keeps Constraint1 active. A second row with an existing
        ' JimushoID and NaibuID pair is then rejected when it is added.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_HtsC07x02x02 = New M_HtsC07x02x02DataTable()
        ' Registers the table under the name M_HtsC07x02x02 that InitClass of the table class gave
        ' it, which is the name InitVars searches for.
        MyBase.Tables.Add(Me.tableM_HtsC07x02x02)
        ' CaseSensitive true makes string comparisons, including the JimushoID key, treat "A01"
        ' and "a01" as different values.
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_HtsC07x02x02() As Boolean
        ' Returning false keeps designers from serializing the table property separately from the
        ' set that owns it.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals refresh the cache: once M_HtsC07x02x02 is removed, InitVars sets the field
        ' to Nothing so the typed property stops returning a detached table. Adds are ignored, so
        ' a table added later under that name is picked up only at the next InitVars call.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' Named by the XmlSchemaProvider attribute on the class. It describes this set as a
        ' sequence holding one xs:any element in the set's namespace, and makes sure the set's
        ' schema is present in xs, adding it only when no identical copy is already there.
        Dim ds As HtsC07x02x02Data = New HtsC07x02x02Data()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        ' A throwaway instance supplies the schema, so the result reflects InitClass and never any
        ' data or changes made to another instance.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' When xs already has schemas for the same target namespace, each one is serialized and
        ' compared byte for byte with this one. A match returns the type without adding a
        ' duplicate.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' s1 is written once and reused for every candidate. Only its Position is reset
                ' before each comparison.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' SetLength(0) empties the reused second buffer before each candidate is
                    ' written, so bytes left from a longer earlier schema cannot affect the length
                    ' check.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Different lengths mean different schemas. For example, 1,204 bytes against
                    ' 1,198 bytes skips straight to the next candidate without reading any bytes.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Reads both streams in step while their bytes match. With two 10-byte
                        ' streams that differ at the fourth byte, the loop stops with s1.Position
                        ' at 4, not 10, so the candidate is not treated as a match.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' A position at the end of s1 means every compared byte matched, so the
                        ' existing schema is reused.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally closes both buffers whether the method returns early on a match or
                ' falls through to add the schema.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when xs has no schema for that namespace or none of them matched. This set's
        ' schema is added so the returned type can be resolved.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the table's four typed row events. The sender is the table and the
    ''' argument wraps the typed row and its DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub M_HtsC07x02x02RowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsC07x02x02RowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class M_HtsC07x02x02DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsC07x02x02Row)
        
        ''' <summary>
        ''' The fourteen column fields are assigned in InitClass for a new table and rebound by name
        ''' in InitVars after cloning, merging or deserialization. The *Column properties below
        ''' return them as they stand.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnHojinzeiKojoGendogaku As Global.System.Data.DataColumn
        
        Private columnJugyoshaSu As Global.System.Data.DataColumn
        
        Private columnAnbunHojinzeiKojoGendogaku As Global.System.Data.DataColumn
        
        Private columnTokyoSpecialZeiritsu As Global.System.Data.DataColumn
        
        Private columnTokyoSpecialZeiritsuKbn As Global.System.Data.DataColumn
        
        Private columnDofukenZeiKojoGendogaku As Global.System.Data.DataColumn
        
        Private columnHoseigoJugyoshaSu As Global.System.Data.DataColumn
        
        Private columnHoseigoJugyoshaSuCalcRitsu As Global.System.Data.DataColumn
        
        Private columnHoseigoJugyoshaSuCalcRitsuKbn As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' M_HtsC07x02x02 is the name the DataSet's InitVars and the XML paths use to find this
            ' table, so renaming it would leave the set's cached field Nothing.
            Me.TableName = "M_HtsC07x02x02"
            Me.BeginInit
            ' InitClass creates the columns and Constraint1 between BeginInit and EndInit, the
            ' same grouping the DataSet constructor uses.
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Builds an empty typed table from a schema-only DataTable. No columns are created
            ' here, so the caller must merge columns in and then call InitVars, as the DataSet's
            ' XML paths do.
            MyBase.New
            Me.TableName = table.TableName
            ' Case, locale and namespace are copied only where the source table overrides its
            ' DataSet's value; otherwise they are inherited from the set the table joins. The
            ' source table must belong to a DataSet, because table.DataSet is read here.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names, so for example ja-JP against en-US
            ' counts as an override and is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            ' MinimumCapacity is copied so the typed table reserves the same initial row space as
            ' the source table.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base restores columns and rows from the serialization info. InitVars then binds
            ' the column fields by name, since InitClass does not run on this path.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JimushoIDColumn() As Global.System.Data.DataColumn
            Get
                ' Returns Nothing if the table was rebuilt without a JimushoID column, because
                ' InitVars assigns whatever the name lookup returns.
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
        Public ReadOnly Property HojinzeiKojoGendogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinzeiKojoGendogaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JugyoshaSuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJugyoshaSu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnbunHojinzeiKojoGendogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnbunHojinzeiKojoGendogaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokyoSpecialZeiritsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokyoSpecialZeiritsu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokyoSpecialZeiritsuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokyoSpecialZeiritsuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DofukenZeiKojoGendogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofukenZeiKojoGendogaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HoseigoJugyoshaSuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoseigoJugyoshaSu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HoseigoJugyoshaSuCalcRitsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoseigoJugyoshaSuCalcRitsu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HoseigoJugyoshaSuCalcRitsuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoseigoJugyoshaSuCalcRitsuKbn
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
                ' Rows.Count includes rows that are marked Deleted but not yet accepted, so this
                ' can exceed the number of visible rows.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsC07x02x02Row
            Get
                ' The index is zero-based into Rows, and an index out of range throws from the
                ' collection. The cast holds because rows come from NewRowFromBuilder.
                Return CType(Me.Rows(index),M_HtsC07x02x02Row)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events below are raised by the OnRow* overrides only while at least one
        ''' handler is attached, each wrapping e.Row and e.Action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsC07x02x02RowChanging As M_HtsC07x02x02RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsC07x02x02RowChanged As M_HtsC07x02x02RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsC07x02x02RowDeleting As M_HtsC07x02x02RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsC07x02x02RowDeleted As M_HtsC07x02x02RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_HtsC07x02x02Row(ByVal row As M_HtsC07x02x02Row)
            ' Same as Rows.Add: Constraint1 is checked and RowChanging and RowChanged fire. The
            ' row must have been created by this table, for example through NewM_HtsC07x02x02Row.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsC07x02x02Row( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal HojinzeiKojoGendogaku As Decimal,  _
                    ByVal JugyoshaSu As Decimal,  _
                    ByVal AnbunHojinzeiKojoGendogaku As Decimal,  _
                    ByVal TokyoSpecialZeiritsu As Decimal,  _
                    ByVal TokyoSpecialZeiritsuKbn As Boolean,  _
                    ByVal DofukenZeiKojoGendogaku As Decimal,  _
                    ByVal HoseigoJugyoshaSu As Decimal,  _
                    ByVal HoseigoJugyoshaSuCalcRitsu As Decimal,  _
                    ByVal HoseigoJugyoshaSuCalcRitsuKbn As Boolean,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_HtsC07x02x02Row
            ' Builds a row from the fourteen arguments, in the same order as the columns InitClass
            ' adds. ItemArray assigns by position, so reordering either list would put values into
            ' the wrong columns or fail the type conversion.
            Dim rowM_HtsC07x02x02Row As M_HtsC07x02x02Row = CType(Me.NewRow,M_HtsC07x02x02Row)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, HojinzeiKojoGendogaku, JugyoshaSu, AnbunHojinzeiKojoGendogaku, TokyoSpecialZeiritsu, TokyoSpecialZeiritsuKbn, DofukenZeiKojoGendogaku, HoseigoJugyoshaSu, HoseigoJugyoshaSuCalcRitsu, HoseigoJugyoshaSuCalcRitsuKbn, RowVersion, LastUpdateUserID, LastUpdateTime}
            ' Values go into the detached row first. The unique key check on JimushoID and NaibuID
            ' happens only when the row is added below.
            rowM_HtsC07x02x02Row.ItemArray = columnValuesArray
            ' Fails with a ConstraintException if the key pair already exists, for example when
            ' ("A01", 3) is added twice while EnforceConstraints is on.
            Me.Rows.Add(rowM_HtsC07x02x02Row)
            Return rowM_HtsC07x02x02Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As M_HtsC07x02x02Row
            ' Rows.Find searches the primary key that Constraint1 set, and the values must follow
            ' key order, JimushoID then NaibuID. It returns Nothing when no row matches, and
            ' because the set is case-sensitive ("a01", 3) does not find a row stored as ("A01",
            ' 3).
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),M_HtsC07x02x02Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' InitVars binds the copy's column fields to the copy's own Columns by name, so the
            ' typed accessors on the clone read the clone's data.
            Dim cln As M_HtsC07x02x02DataTable = CType(MyBase.Clone,M_HtsC07x02x02DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets base operations that need a fresh table of the same type, such as Clone,
            ' produce this typed class rather than a plain DataTable.
            Return New M_HtsC07x02x02DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Each column is looked up by its exact name. A missing column leaves its field
            ' Nothing, and the row accessors that read that field's ColumnName would then throw a
            ' NullReferenceException.
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnHojinzeiKojoGendogaku = MyBase.Columns("HojinzeiKojoGendogaku")
            Me.columnJugyoshaSu = MyBase.Columns("JugyoshaSu")
            Me.columnAnbunHojinzeiKojoGendogaku = MyBase.Columns("AnbunHojinzeiKojoGendogaku")
            Me.columnTokyoSpecialZeiritsu = MyBase.Columns("TokyoSpecialZeiritsu")
            Me.columnTokyoSpecialZeiritsuKbn = MyBase.Columns("TokyoSpecialZeiritsuKbn")
            Me.columnDofukenZeiKojoGendogaku = MyBase.Columns("DofukenZeiKojoGendogaku")
            Me.columnHoseigoJugyoshaSu = MyBase.Columns("HoseigoJugyoshaSu")
            Me.columnHoseigoJugyoshaSuCalcRitsu = MyBase.Columns("HoseigoJugyoshaSuCalcRitsu")
            Me.columnHoseigoJugyoshaSuCalcRitsuKbn = MyBase.Columns("HoseigoJugyoshaSuCalcRitsuKbn")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' The columns are added in the order that AddM_HtsC07x02x02Row's value array and
            ' ItemArray depend on. Each one is mapped as an XML element and has no expression.
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnHojinzeiKojoGendogaku = New Global.System.Data.DataColumn("HojinzeiKojoGendogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojinzeiKojoGendogaku)
            Me.columnJugyoshaSu = New Global.System.Data.DataColumn("JugyoshaSu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJugyoshaSu)
            Me.columnAnbunHojinzeiKojoGendogaku = New Global.System.Data.DataColumn("AnbunHojinzeiKojoGendogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnbunHojinzeiKojoGendogaku)
            Me.columnTokyoSpecialZeiritsu = New Global.System.Data.DataColumn("TokyoSpecialZeiritsu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokyoSpecialZeiritsu)
            Me.columnTokyoSpecialZeiritsuKbn = New Global.System.Data.DataColumn("TokyoSpecialZeiritsuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokyoSpecialZeiritsuKbn)
            Me.columnDofukenZeiKojoGendogaku = New Global.System.Data.DataColumn("DofukenZeiKojoGendogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDofukenZeiKojoGendogaku)
            Me.columnHoseigoJugyoshaSu = New Global.System.Data.DataColumn("HoseigoJugyoshaSu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoseigoJugyoshaSu)
            Me.columnHoseigoJugyoshaSuCalcRitsu = New Global.System.Data.DataColumn("HoseigoJugyoshaSuCalcRitsu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoseigoJugyoshaSuCalcRitsu)
            Me.columnHoseigoJugyoshaSuCalcRitsuKbn = New Global.System.Data.DataColumn("HoseigoJugyoshaSuCalcRitsuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoseigoJugyoshaSuCalcRitsuKbn)
            ' RowVersion holds a byte array. No default or check is set for it here, so its
            ' content comes entirely from whoever fills the row.
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            ' Constraint1 makes JimushoID plus NaibuID unique and, through the final true, becomes
            ' the table's primary key, which FindByJimushoIDNaibuID searches.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID}, true))
            ' Only the two key columns refuse DBNull. That is why the row class has Is...Null and
            ' Set...Null pairs for the other twelve columns only.
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            ' Repeats the case-sensitive setting at table level, so key comparisons stay
            ' case-sensitive even when the table is used outside this set.
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_HtsC07x02x02Row() As M_HtsC07x02x02Row
            ' Returns a detached row holding DBNull in every column, because no column sets a
            ' DefaultValue. It joins the table only through AddM_HtsC07x02x02Row or Rows.Add.
            Return CType(Me.NewRow,M_HtsC07x02x02Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' NewRow calls this, which is how each row in the table becomes an M_HtsC07x02x02Row.
            ' The casts in Item, Find and the event overrides rely on that.
            Return New M_HtsC07x02x02Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports the typed row class to the base DataTable, matching what NewRowFromBuilder
            ' returns.
            Return GetType(M_HtsC07x02x02Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call comes first, so the plain RowChanged event fires before the typed one.
            ' The Nothing test skips building an event argument when no typed handler is attached.
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsC07x02x02RowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsC07x02x02RowChanged(Me, New M_HtsC07x02x02RowChangeEvent(CType(e.Row,M_HtsC07x02x02Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before a change is committed, after the base RowChanging. An exception thrown
            ' by a handler here propagates out of the operation that changed the row.
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsC07x02x02RowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsC07x02x02RowChanging(Me, New M_HtsC07x02x02RowChangeEvent(CType(e.Row,M_HtsC07x02x02Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' e.Row is already deleted at this point, so reading its current values through the
            ' typed properties throws because the row has no current version.
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsC07x02x02RowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsC07x02x02RowDeleted(Me, New M_HtsC07x02x02RowChangeEvent(CType(e.Row,M_HtsC07x02x02Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the delete takes effect, so handlers can still read the row's typed
            ' values.
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsC07x02x02RowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsC07x02x02RowDeleting(Me, New M_HtsC07x02x02RowChangeEvent(CType(e.Row,M_HtsC07x02x02Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsC07x02x02Row(ByVal row As M_HtsC07x02x02Row)
            ' Rows.Remove takes the row out of the collection outright instead of marking it
            ' Deleted, so no Deleted row remains for a later update to act on.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Named by the XmlSchemaProvider attribute on the table class. The type is a sequence
            ' of XML Schema elements followed by one diffgram element, both laxly processed, plus
            ' fixed attributes that give this set's namespace and the table class name.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DataSet supplies the namespace and the schema, so the result describes
            ' the whole set rather than this table alone.
            Dim ds As HtsC07x02x02Data = New HtsC07x02x02Data()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' MinOccurs 0 and MaxOccurs Decimal.MaxValue make the schema part optional and
            ' effectively unbounded.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram part must appear exactly once, because MaxOccurs keeps its default of
            ' 1.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed to a fresh set's namespace, so readers can check that the table belongs to
            ' this DataSet type.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' Fixed to the table class name, so the serialized form records which typed table it
            ' came from.
            attribute2.FixedValue = "M_HtsC07x02x02DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' From here on the DataSet method's check is repeated. The whole set's schema is
            ' compared byte for byte with any in xs sharing its target namespace, and it is added
            ' only when no identical copy is found.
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
                        ' Emptying the reused buffer before each candidate keeps earlier, longer
                        ' schemas from padding the length comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A length mismatch, such as 880 against 884 bytes, rejects the candidate
                        ' without any byte reads.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance together, one byte per test. A difference at an
                            ' early byte stops the loop with s1.Position short of s1.Length.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as identical, so the type is returned
                            ' and xs is left unchanged.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both memory buffers are closed whether a match returned early or the loop
                    ' ran out of candidates.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' No identical schema was found, so the set's schema joins xs before the type is
            ' returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class M_HtsC07x02x02Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Set once from Me.Table in the constructor. Every accessor reaches its cell through this
        ''' table's column properties, so those columns must have been bound by InitClass or
        ''' InitVars.
        ''' </summary>
        Private tableM_HtsC07x02x02 As M_HtsC07x02x02DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Rows built through the table's NewRowFromBuilder belong to the typed table, so this
            ' cast succeeds for them.
            Me.tableM_HtsC07x02x02 = CType(Me.Table,M_HtsC07x02x02DataTable)
        End Sub
        
        ''' <summary>
        ''' The N-prefixed properties expose the raw cell as Object, DBNull included, with no
        ''' conversion. They are the way to read or store DBNull without the typed properties'
        ''' casts.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x02.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02x02.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The typed read passes the raw cell through NullReplace.NStr. There is no Try here, so
        ''' anything thrown by that call reaches the caller unwrapped.
        ''' </summary>
        Public Property JimushoID() As String
            Get
                Return NullReplace.NStr(Me(Me.tableM_HtsC07x02x02.JimushoIDColumn.ColumnName))
            End Get
            Set
                ' Writes straight to the key cell. For a row already in the table the pair must
                ' stay unique and non-null under Constraint1.
                Me(Me.tableM_HtsC07x02x02.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x02.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02x02.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The typed read uses NullReplace.NInt and, like JimushoID, has no Try around it. The
        ''' column refuses DBNull once the row is in the table.
        ''' </summary>
        Public Property NaibuID() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableM_HtsC07x02x02.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsC07x02x02.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinzeiKojoGendogaku() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x02.HojinzeiKojoGendogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02x02.HojinzeiKojoGendogakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads through NullReplace.NDec. Only an InvalidCastException from that call is rethrown,
        ''' as a StrongTypingException whose Japanese message names the table and column and carries
        ''' the original as the inner exception.
        ''' </summary>
        Public Property HojinzeiKojoGendogaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC07x02x02.HojinzeiKojoGendogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x02' にある列 'HojinzeiKojoGendogaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                ' Assigning a Decimal always stores a value. To clear the cell, use
                ' SetHojinzeiKojoGendogakuNull or assign DBNull through NHojinzeiKojoGendogaku.
                Me(Me.tableM_HtsC07x02x02.HojinzeiKojoGendogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJugyoshaSu() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x02.JugyoshaSuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02x02.JugyoshaSuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same read pattern as HojinzeiKojoGendogaku: NullReplace.NDec, with an
        ''' InvalidCastException wrapped in a StrongTypingException naming JugyoshaSu.
        ''' </summary>
        Public Property JugyoshaSu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC07x02x02.JugyoshaSuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x02' にある列 'JugyoshaSu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02x02.JugyoshaSuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAnbunHojinzeiKojoGendogaku() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x02.AnbunHojinzeiKojoGendogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02x02.AnbunHojinzeiKojoGendogakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NullReplace.NDec read. Whether the cell holds DBNull can only be told through
        ''' IsAnbunHojinzeiKojoGendogakuNull or the raw N property, not from this Decimal.
        ''' </summary>
        Public Property AnbunHojinzeiKojoGendogaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC07x02x02.AnbunHojinzeiKojoGendogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x02' にある列 'AnbunHojinzeiKojoGendogaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02x02.AnbunHojinzeiKojoGendogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokyoSpecialZeiritsu() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x02.TokyoSpecialZeiritsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02x02.TokyoSpecialZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same NDec-and-wrap pattern. Callers that must tell an empty rate from a stored value
        ''' should check IsTokyoSpecialZeiritsuNull first.
        ''' </summary>
        Public Property TokyoSpecialZeiritsu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC07x02x02.TokyoSpecialZeiritsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x02' にある列 'TokyoSpecialZeiritsu' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02x02.TokyoSpecialZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokyoSpecialZeiritsuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x02.TokyoSpecialZeiritsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02x02.TokyoSpecialZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean read through NullReplace.NBool. As with the Decimal properties, only an
        ''' InvalidCastException is converted into a StrongTypingException.
        ''' </summary>
        Public Property TokyoSpecialZeiritsuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsC07x02x02.TokyoSpecialZeiritsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x02' にある列 'TokyoSpecialZeiritsuKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02x02.TokyoSpecialZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofukenZeiKojoGendogaku() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x02.DofukenZeiKojoGendogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02x02.DofukenZeiKojoGendogakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NullReplace.NDec read, with an InvalidCastException wrapped in a StrongTypingException
        ''' that names DofukenZeiKojoGendogaku.
        ''' </summary>
        Public Property DofukenZeiKojoGendogaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC07x02x02.DofukenZeiKojoGendogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x02' にある列 'DofukenZeiKojoGendogaku' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02x02.DofukenZeiKojoGendogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHoseigoJugyoshaSu() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x02.HoseigoJugyoshaSuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02x02.HoseigoJugyoshaSuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same NDec pattern. The stored value is a Decimal column, so fractional counts such as
        ''' 12.5 are kept as given.
        ''' </summary>
        Public Property HoseigoJugyoshaSu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC07x02x02.HoseigoJugyoshaSuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x02' にある列 'HoseigoJugyoshaSu' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02x02.HoseigoJugyoshaSuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHoseigoJugyoshaSuCalcRitsu() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x02.HoseigoJugyoshaSuCalcRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02x02.HoseigoJugyoshaSuCalcRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NullReplace.NDec read, wrapped the same way. This column and
        ''' HoseigoJugyoshaSuCalcRitsuKbn each have their own null test.
        ''' </summary>
        Public Property HoseigoJugyoshaSuCalcRitsu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC07x02x02.HoseigoJugyoshaSuCalcRitsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x02' にある列 'HoseigoJugyoshaSuCalcRitsu' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02x02.HoseigoJugyoshaSuCalcRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHoseigoJugyoshaSuCalcRitsuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x02.HoseigoJugyoshaSuCalcRitsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02x02.HoseigoJugyoshaSuCalcRitsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean read through NullReplace.NBool. Use IsHoseigoJugyoshaSuCalcRitsuKbnNull to tell
        ''' an empty cell apart from a stored value.
        ''' </summary>
        Public Property HoseigoJugyoshaSuCalcRitsuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsC07x02x02.HoseigoJugyoshaSuCalcRitsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x02' にある列 'HoseigoJugyoshaSuCalcRitsuKbn' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02x02.HoseigoJugyoshaSuCalcRitsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x02.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02x02.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A direct CType with no NullReplace step. On DBNull the cast throws InvalidCastException,
        ''' which becomes a StrongTypingException, so check IsRowVersionNull before reading.
        ''' </summary>
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsC07x02x02.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x02' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02x02.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x02.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02x02.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike JimushoID, this string read sits inside a Try, so an InvalidCastException from
        ''' NullReplace.NStr surfaces as a StrongTypingException.
        ''' </summary>
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsC07x02x02.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x02' にある列 'LastUpdateUserID' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02x02.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x02.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02x02.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A direct CType to Date. A DBNull cell makes the cast throw, and the error is rethrown as
        ''' a StrongTypingException, so IsLastUpdateTimeNull should be checked first.
        ''' </summary>
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsC07x02x02.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x02' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02x02.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tests the cell's current value for DBNull by column name. These Is/Set pairs exist only
        ''' for the twelve columns that allow DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHojinzeiKojoGendogakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC07x02x02.HojinzeiKojoGendogakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHojinzeiKojoGendogakuNull()
            ' Convert.DBNull is the DBNull value. After this call, the typed getters that go
            ' through NullReplace return whatever that helper gives for DBNull, while RowVersion
            ' and LastUpdateTime throw.
            Me(Me.tableM_HtsC07x02x02.HojinzeiKojoGendogakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJugyoshaSuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC07x02x02.JugyoshaSuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJugyoshaSuNull()
            Me(Me.tableM_HtsC07x02x02.JugyoshaSuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnbunHojinzeiKojoGendogakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC07x02x02.AnbunHojinzeiKojoGendogakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnbunHojinzeiKojoGendogakuNull()
            Me(Me.tableM_HtsC07x02x02.AnbunHojinzeiKojoGendogakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokyoSpecialZeiritsuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC07x02x02.TokyoSpecialZeiritsuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokyoSpecialZeiritsuNull()
            Me(Me.tableM_HtsC07x02x02.TokyoSpecialZeiritsuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokyoSpecialZeiritsuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC07x02x02.TokyoSpecialZeiritsuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokyoSpecialZeiritsuKbnNull()
            Me(Me.tableM_HtsC07x02x02.TokyoSpecialZeiritsuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDofukenZeiKojoGendogakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC07x02x02.DofukenZeiKojoGendogakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDofukenZeiKojoGendogakuNull()
            Me(Me.tableM_HtsC07x02x02.DofukenZeiKojoGendogakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHoseigoJugyoshaSuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC07x02x02.HoseigoJugyoshaSuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHoseigoJugyoshaSuNull()
            Me(Me.tableM_HtsC07x02x02.HoseigoJugyoshaSuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHoseigoJugyoshaSuCalcRitsuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC07x02x02.HoseigoJugyoshaSuCalcRitsuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHoseigoJugyoshaSuCalcRitsuNull()
            Me(Me.tableM_HtsC07x02x02.HoseigoJugyoshaSuCalcRitsuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHoseigoJugyoshaSuCalcRitsuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC07x02x02.HoseigoJugyoshaSuCalcRitsuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHoseigoJugyoshaSuCalcRitsuKbnNull()
            Me(Me.tableM_HtsC07x02x02.HoseigoJugyoshaSuCalcRitsuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC07x02x02.RowVersionColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsC07x02x02.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC07x02x02.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsC07x02x02.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            ' Checking this before reading LastUpdateTime avoids the StrongTypingException that a
            ' DBNull cell causes.
            Return Me.IsNull(Me.tableM_HtsC07x02x02.LastUpdateTimeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            ' Clears the cell to DBNull, which this column allows because only the key columns
            ' have AllowDBNull set to false.
            Me(Me.tableM_HtsC07x02x02.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class M_HtsC07x02x02RowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the typed row passed by the table's OnRow* overrides, which is e.Row cast to
        ''' M_HtsC07x02x02Row.
        ''' </summary>
        Private eventRow As M_HtsC07x02x02Row
        
        ''' <summary>
        ''' The DataRowAction from the base event, passed through unchanged, such as Add, Change or
        ''' Delete.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As M_HtsC07x02x02Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Both values are fixed at construction and exposed read-only, so every handler of one
            ' event sees the same row and action.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As M_HtsC07x02x02Row
            Get
                ' For a RowDeleted event this row is already deleted, and reading its current
                ' values throws.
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

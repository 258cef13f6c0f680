' Holds one in-memory table, M_HtsB07x03, with 34 typed columns whose rows are keyed uniquely by
' the pair JimushoID plus NaibuID, and carries that table through binary, XML and designer
' serialization. Construction runs the dataset's InitClass, which creates the table, and the
' table's own InitClass builds the columns and the primary key. Whenever the table or its columns
' are rebuilt from a stream, a clone or a removal, the InitVars methods look them up again by name
' and refresh the cached fields that every typed accessor reads. Rows are M_HtsB07x03Row objects
' that reach their cells through those cached columns, most of them converting values with the
' NullReplace helpers, and the table re-raises each row change as a typed event carrying
' M_HtsB07x03RowChangeEvent. Column names and positions are shared by InitClass, InitVars, the row
' accessors and the positional AddM_HtsB07x03Row overload, so a column change has to be made in
' all of them.
Namespace Pap05.Hts.Data2025
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("HtsB07x03Data"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class HtsB07x03Data
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Equals the DataSetName that InitClass assigns and the name on the XmlRoot attribute. A
    ''' dataset read from XML with IncludeSchema takes the sender's DataSetName instead, so that
    ''' instance's name can differ from this constant.
    ''' </summary>
    Public Const TypeDataSetId As String = "HtsB07x03Data"
    
    ''' <summary>
    ''' Cached typed reference to the single table. InitClass sets it on construction, and InitVars
    ''' re-reads it from Tables by name. After the table is removed it becomes Nothing, and the
    ''' M_HtsB07x03 property then returns Nothing rather than the detached table.
    ''' </summary>
    Private tableM_HtsB07x03 As M_HtsB07x03DataTable
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode property, starting at
    ''' IncludeSchema. Clone copies it onto the copy. The two reading paths choose their branch from
    ''' the incoming stream through DetermineSchemaSerializationMode, not from this field.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Default constructor: builds the schema between BeginInit and EndInit, then attaches
    ''' SchemaChanged to the Tables and Relations collections. The handlers go on only after
    ''' InitClass has added the table, so that addition never reaches SchemaChanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One delegate instance serves both collections; SchemaChanged ignores every action except
        ' removals.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Rebuilds the dataset from SerializationInfo. The False argument asks the base constructor
    ''' not to construct the schema, so this method restores schema and data itself. Binary-format
    ''' payloads take the first branch and return early; XML-format payloads carry their schema as a
    ''' string and are rebuilt by the rest of the method.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' Binary branch: InitVars(False) only refreshes the dataset's table field from Tables and
        ' does not rebind the table's column fields, because the typed table's own serialization
        ' constructor calls its InitVars.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' For XML payloads the schema is stored as a string under the key XmlSchema. It is applied
        ' in one of the two branches below before GetSerializationData reads the rows.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' IncludeSchema branch: parse the schema into a scratch untyped DataSet, put a typed
        ' M_HtsB07x03DataTable in place of the table of that name so rows become M_HtsB07x03Row
        ' instances, copy the dataset-level settings, then Merge the scratch schema in.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' Only a table named exactly M_HtsB07x03 is replaced by the typed class. When the
            ' incoming schema lacks it, nothing is added here, and InitVars later leaves the
            ' cached field Nothing.
            If (Not (ds.Tables("M_HtsB07x03")) Is Nothing) Then
                ' The Friend table constructor copies the name and the name-level settings but no
                ' columns, so the typed table has no columns until the Merge below adds them from
                ' the scratch table.
                MyBase.Tables.Add(New M_HtsB07x03DataTable(ds.Tables("M_HtsB07x03")))
            End If
            ' Adopts the sender's name, prefix, namespace, locale, case sensitivity and constraint
            ' enforcement, as parsed from the schema string.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With preserveChanges False and MissingSchemaAction.Add, the columns, constraints and
            ' any other tables in the scratch schema are added to this instance. For the typed
            ' table, this is the step that gives it the columns and key that the sender described.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Refreshes the table field and, through InitVars(True), the table's column fields,
            ' which stayed Nothing until the Merge created the columns.
            Me.InitVars
        Else
            ' ExcludeSchema branch: the schema string is applied to this instance directly with
            ' ReadXmlSchema, without the typed-table substitution done in the other branch.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Loads the row data from info into the schema restored above.
        Me.GetSerializationData(info, context)
        ' The handlers are attached last, so tables added while restoring never reach
        ' SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Typed entry point to the table. It returns the cached field, so it reflects the last
    ''' InitClass or InitVars; if the table was removed, or a stream lacked it, the result is
    ''' Nothing. Browsable(False) keeps it off property grids.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property M_HtsB07x03() As M_HtsB07x03DataTable
        Get
            Return Me.tableM_HtsB07x03
        End Get
    End Property
    
    ''' <summary>
    ''' Keeps the mode in this class's own field instead of the base. The setter accepts any
    ''' SchemaSerializationMode value without checks, and Clone carries the value to the copy.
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
    ''' Returns the base Tables collection unchanged. Shadows only changes the attributes, hiding
    ''' the collection from designer serialization, which ShouldSerializeTables also suppresses.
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
    ''' Same pattern for Relations. InitClass defines no relations, so the collection is empty
    ''' unless a deserialized schema or a Merge brings some in.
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
    ''' DataSet hook that asks the derived class to rebuild its schema. It runs the same BeginInit,
    ''' InitClass, EndInit sequence as the default constructor but attaches no collection handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Copies the schema into a new instance and rebinds the copy's cached table field from the
    ''' copy's own Tables collection, so the typed property on the copy points at the copy's table.
    ''' The mode is copied explicitly because it lives in this class's field, not in the base.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The cast expects base Clone to produce an instance of this class; any other runtime type
        ' would make CType throw InvalidCastException.
        Dim cln As HtsB07x03Data = CType(MyBase.Clone,HtsB07x03Data)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' False keeps the designer from writing out the Tables collection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Relations are likewise not written by designer serialization.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reads this dataset from XML when it is deserialized through the IXmlSerializable path. The
    ''' stream decides the branch: IncludeSchema streams rebuild the schema from what they carry,
    ''' and other streams are read into the schema this instance already has.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset empties Tables first. Without it, the typed table added below would collide
            ' with the table InitClass created, because one dataset cannot hold two tables named
            ' M_HtsB07x03 in the same namespace.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' Reads schema and rows together into the scratch set; the typed table then receives
            ' both its columns and its rows through the Merge below.
            ds.ReadXml(reader)
            If (Not (ds.Tables("M_HtsB07x03")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB07x03DataTable(ds.Tables("M_HtsB07x03")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Unlike the deserialization constructor, this Merge brings data as well as schema,
            ' because ReadXml above loaded both.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Reads into the existing typed table, so the rows keep the M_HtsB07x03Row type;
            ' InitVars then refreshes the cached table and column fields from the collections.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces this dataset's XSD as an XmlSchema object by writing it to memory and parsing it
    ''' back. GetTypedDataSetSchema and GetTypedTableSchema both use it to register the schema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        ' Passing Nothing as the encoding makes XmlTextWriter write UTF-8.
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinds to the start; without this, the reader would begin at the end of what was just
        ' written and find no schema.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Shorthand for InitVars(True), which refreshes the table field and then the table's column
    ''' fields. Clone, ReadXmlSerializable, the XML deserialization branch and SchemaChanged all use
    ''' this form.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Refreshes tableM_HtsB07x03 from Tables by name. initTable False skips the table's own
    ''' InitVars; only the binary deserialization branch passes False.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The name lookup yields Nothing when no table has that name. If a table of that name
        ' exists but is not the typed class, the CType throws InvalidCastException.
        Me.tableM_HtsB07x03 = CType(MyBase.Tables("M_HtsB07x03"),M_HtsB07x03DataTable)
        If (initTable = true) Then
            ' Guards the case where the lookup found nothing, for example right after
            ' SchemaChanged reacted to the table's removal.
            If (Not (Me.tableM_HtsB07x03) Is Nothing) Then
                Me.tableM_HtsB07x03.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the dataset-wide defaults and adds the single typed table. EnforceConstraints True
    ''' turns on checking of the table's unique key. CaseSensitive True makes string key comparisons
    ''' exact, so rows keyed ("A1", 1) and ("a1", 1) are distinct.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "HtsB07x03Data"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The table's public constructor builds all its columns and its key before the table is
        ' added here, so the field is usable as soon as InitClass returns.
        Me.tableM_HtsB07x03 = New M_HtsB07x03DataTable()
        MyBase.Tables.Add(Me.tableM_HtsB07x03)
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' Keeps the designer from persisting the typed table property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_HtsB07x03() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Handles changes to Tables and Relations. Only Remove actions re-run InitVars, so removing
    ''' the table sets the cached field to Nothing. Add and Refresh actions are ignored, so a table
    ''' added later under the same name is not picked up until some other path calls InitVars.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' XmlSchemaProvider method named on the class attribute. It returns a complex type whose
    ''' content is an xs:any in this dataset's namespace. As a side effect, it adds this dataset's
    ''' XSD to xs unless an existing schema with the same target namespace passes the byte
    ''' comparison below.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A throwaway instance supplies the namespace and the schema, so each call runs a full
        ' InitClass.
        Dim ds As HtsB07x03Data = New HtsB07x03Data()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' The comparison runs only when xs already holds schemas for this target namespace;
        ' otherwise the schema is added directly at the end.
        If xs.Contains(dsSchema.TargetNamespace) Then
            ' s1 receives this dataset's schema, serialized once; s2 is reused for each existing
            ' candidate.
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                ' Walks every schema registered under the target namespace. The first one that
                ' passes the comparison ends the method without adding anything.
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' SetLength(0) discards the previous candidate's bytes before the next one is
                    ' written, so the lengths are compared fairly.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' A length mismatch rejects a candidate without reading any bytes. With equal
                    ' lengths, both streams rewind and the loop reads byte pairs while s1 has
                    ' bytes left and the pair matches. Example with 4-byte streams that differ at
                    ' the second byte: pairs 0 and 1 are read, and the loop stops with s1 at
                    ' position 2, which is not 4, so the next candidate is tried.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 counts as a match: the type is returned and
                        ' dsSchema is not added again. Example: two equal 4-byte streams leave s1
                        ' at position 4, which equals its length.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block closes both streams whether the method returns from inside the
                ' loop or an exception is thrown while a schema is written.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when no candidate passed or the namespace was absent: the dataset's schema is
        ' added to xs, and the same xs:any type is returned.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Handler signature for the four typed row events; e carries the row and the DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub M_HtsB07x03RowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsB07x03RowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class M_HtsB07x03DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB07x03Row)
        
        ''' <summary>
        ''' Typed table whose 34 DataColumn fields are filled either by InitClass, when the table is
        ''' built fresh, or by InitVars, which looks each column up by name after cloning, merging
        ''' or deserialization. Every typed row accessor reaches its cell through these fields.
        ''' columnJimushoID is the String first half of the primary key and position 0 in the
        ''' ItemArray order.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer second half of the primary key, at position 1; like JimushoID, it rejects
        ''' DBNull.
        ''' </summary>
        Private columnNaibuID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at position 2. Unlike the key columns, it accepts DBNull, which
        ''' IsSelectKbnNull and SetSelectKbnNull test and set.
        ''' </summary>
        Private columnSelectKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal at position 3, the first of the twelve Kosei-prefixed Decimal columns at
        ''' positions 3 to 14.
        ''' </summary>
        Private columnKoseiSaimuMenjoGaku As Global.System.Data.DataColumn
        
        Private columnKoseiShizaiTeikyoGaku As Global.System.Data.DataColumn
        
        Private columnKoseiShizaiTeikyoOtherGaku As Global.System.Data.DataColumn
        
        Private columnKoseiShisanHyokaEkiGaku As Global.System.Data.DataColumn
        
        Private columnKoseiShisanHyokaSonGaku As Global.System.Data.DataColumn
        
        Private columnKoseiJunHyokaEkiGaku As Global.System.Data.DataColumn
        
        Private columnKoseiRiekiTotal As Global.System.Data.DataColumn
        
        Private columnKoseiKurikoshiKessonGaku As Global.System.Data.DataColumn
        
        Private columnKoseiKessonGaku As Global.System.Data.DataColumn
        
        Private columnKoseiSashihikiKessonGaku As Global.System.Data.DataColumn
        
        Private columnKoseiTokiKojoGaku As Global.System.Data.DataColumn
        
        Private columnKoseiKessonJogaiGaku As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal at position 15, the first of the Saisei-prefixed columns at positions 15 to 27.
        ''' That group has no JunHyokaEki counterpart but adds ShotokuSashihikiTotal and its Boolean
        ''' Kbn column.
        ''' </summary>
        Private columnSaiseiSaimuMenjoGaku As Global.System.Data.DataColumn
        
        Private columnSaiseiShizaiTeikyoGaku As Global.System.Data.DataColumn
        
        Private columnSaiseiShizaiTeikyoOtherGaku As Global.System.Data.DataColumn
        
        Private columnSaiseiShisanHyokaEkiGaku As Global.System.Data.DataColumn
        
        Private columnSaiseiShisanHyokaSonGaku As Global.System.Data.DataColumn
        
        Private columnSaiseiRiekiTotal As Global.System.Data.DataColumn
        
        Private columnSaiseiKurikoshiKessonGaku As Global.System.Data.DataColumn
        
        Private columnSaiseiKessonGaku As Global.System.Data.DataColumn
        
        Private columnSaiseiSashihikiKessonGaku As Global.System.Data.DataColumn
        
        Private columnSaiseiShotokuSashihikiTotal As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The only Boolean column, at position 25; its typed getter converts through NBool.
        ''' </summary>
        Private columnSaiseiShotokuSashihikiTotalKbn As Global.System.Data.DataColumn
        
        Private columnSaiseiTokiKojoGaku As Global.System.Data.DataColumn
        
        Private columnSaiseiKessonJogaiGaku As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Positions 28 to 30 hold three Decimal totals that have neither the Kosei nor the Saisei
        ''' prefix; this is the first of them.
        ''' </summary>
        Private columnChoseimaeKojoMisaiKessonGakuTotal As Global.System.Data.DataColumn
        
        Private columnKessonJogaiGakuTotal As Global.System.Data.DataColumn
        
        Private columnSashihikiKojoMisaiKessonGakuTotal As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Byte-array column at position 31. Its typed getter casts directly instead of using a
        ''' NullReplace helper, so a DBNull cell surfaces as StrongTypingException.
        ''' </summary>
        Private columnRowVersion As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at position 32, read through NStr.
        ''' </summary>
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Date column at position 33, the last one; its typed getter also casts directly.
        ''' </summary>
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds a fresh table. The name is set before InitClass and must equal the name that the
        ''' dataset's InitVars and the serialized schema use to find this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsB07x03"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Builds an empty typed shell that mirrors the name-level settings of an untyped table
        ''' from a scratch DataSet; the dataset's XML paths then Merge the columns and rows in.
        ''' table.DataSet is dereferenced, so the source table must belong to a DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when the source table
            ' overrides its DataSet's value; otherwise this table keeps inheriting them from the
            ' dataset it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names through ToString.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            ' MinimumCapacity preallocates room for the expected number of rows.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Serialization constructor: the base restores the columns from info, and InitVars rebinds
        ''' the cached fields to them by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The column accessors return the cached fields without a lookup. A field is Nothing when
        ''' InitVars found no column of that name, and every row accessor for that column then
        ''' throws NullReferenceException on .ColumnName.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JimushoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoID
            End Get
        End Property
        
        ''' <summary>
        ''' Paired with JimushoIDColumn in the primary key and in FindByJimushoIDNaibuID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaibuID
            End Get
        End Property
        
        ''' <summary>
        ''' The SelectKbn column, read by IsSelectKbnNull and written by SetSelectKbnNull through
        ''' its ColumnName.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SelectKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSelectKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KoseiSaimuMenjoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoseiSaimuMenjoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KoseiShizaiTeikyoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoseiShizaiTeikyoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KoseiShizaiTeikyoOtherGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoseiShizaiTeikyoOtherGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KoseiShisanHyokaEkiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoseiShisanHyokaEkiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KoseiShisanHyokaSonGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoseiShisanHyokaSonGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KoseiJunHyokaEkiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoseiJunHyokaEkiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KoseiRiekiTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoseiRiekiTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KoseiKurikoshiKessonGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoseiKurikoshiKessonGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KoseiKessonGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoseiKessonGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KoseiSashihikiKessonGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoseiSashihikiKessonGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KoseiTokiKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoseiTokiKojoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KoseiKessonJogaiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoseiKessonJogaiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaiseiSaimuMenjoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaiseiSaimuMenjoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaiseiShizaiTeikyoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaiseiShizaiTeikyoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaiseiShizaiTeikyoOtherGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaiseiShizaiTeikyoOtherGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaiseiShisanHyokaEkiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaiseiShisanHyokaEkiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaiseiShisanHyokaSonGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaiseiShisanHyokaSonGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaiseiRiekiTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaiseiRiekiTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaiseiKurikoshiKessonGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaiseiKurikoshiKessonGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaiseiKessonGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaiseiKessonGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaiseiSashihikiKessonGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaiseiSashihikiKessonGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaiseiShotokuSashihikiTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaiseiShotokuSashihikiTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaiseiShotokuSashihikiTotalKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaiseiShotokuSashihikiTotalKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaiseiTokiKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaiseiTokiKojoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaiseiKessonJogaiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaiseiKessonJogaiGaku
            End Get
        End Property
        
        ''' <summary>
        ''' The first of the three unprefixed totals; its row accessors use the same NDec conversion
        ''' as the prefixed amounts.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChoseimaeKojoMisaiKessonGakuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoseimaeKojoMisaiKessonGakuTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KessonJogaiGakuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKessonJogaiGakuTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SashihikiKojoMisaiKessonGakuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikiKojoMisaiKessonGakuTotal
            End Get
        End Property
        
        ''' <summary>
        ''' The one column whose values are byte arrays; Find and the key do not involve it.
        ''' </summary>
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
        ''' Counts every row in Rows, including rows marked Deleted that have not yet been accepted.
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
        ''' Zero-based typed indexer over Rows. The cast holds because this table creates its rows
        ''' through NewRowFromBuilder, and an index outside 0 to Count - 1 throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsB07x03Row
            Get
                Return CType(Me.Rows(index),M_HtsB07x03Row)
            End Get
        End Property

        ''' <summary>
        ''' Raised from OnRowChanging after the base handling, before the change is committed to the
        ''' row.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB07x03RowChanging As M_HtsB07x03RowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged after the base handling, once the change is in the row.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB07x03RowChanged As M_HtsB07x03RowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting while the row still holds its current values.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB07x03RowDeleting As M_HtsB07x03RowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted after the row has been marked Deleted.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB07x03RowDeleted As M_HtsB07x03RowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row made by NewM_HtsB07x03Row. Rows.Add applies the unique key and the non-null
        ''' rule on JimushoID and NaibuID, and throws on a violation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_HtsB07x03Row(ByVal row As M_HtsB07x03Row)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a row from all 34 values in column order. The Decimal, Integer, Boolean
        ''' and Date parameters are value types, so passing Nothing stores their defaults, such as 0
        ''' for a Decimal, rather than DBNull. To leave such a column null, build the row with
        ''' NewM_HtsB07x03Row and use its Set...Null methods.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsB07x03Row( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal SelectKbn As String,  _
                    ByVal KoseiSaimuMenjoGaku As Decimal,  _
                    ByVal KoseiShizaiTeikyoGaku As Decimal,  _
                    ByVal KoseiShizaiTeikyoOtherGaku As Decimal,  _
                    ByVal KoseiShisanHyokaEkiGaku As Decimal,  _
                    ByVal KoseiShisanHyokaSonGaku As Decimal,  _
                    ByVal KoseiJunHyokaEkiGaku As Decimal,  _
                    ByVal KoseiRiekiTotal As Decimal,  _
                    ByVal KoseiKurikoshiKessonGaku As Decimal,  _
                    ByVal KoseiKessonGaku As Decimal,  _
                    ByVal KoseiSashihikiKessonGaku As Decimal,  _
                    ByVal KoseiTokiKojoGaku As Decimal,  _
                    ByVal KoseiKessonJogaiGaku As Decimal,  _
                    ByVal SaiseiSaimuMenjoGaku As Decimal,  _
                    ByVal SaiseiShizaiTeikyoGaku As Decimal,  _
                    ByVal SaiseiShizaiTeikyoOtherGaku As Decimal,  _
                    ByVal SaiseiShisanHyokaEkiGaku As Decimal,  _
                    ByVal SaiseiShisanHyokaSonGaku As Decimal,  _
                    ByVal SaiseiRiekiTotal As Decimal,  _
                    ByVal SaiseiKurikoshiKessonGaku As Decimal,  _
                    ByVal SaiseiKessonGaku As Decimal,  _
                    ByVal SaiseiSashihikiKessonGaku As Decimal,  _
                    ByVal SaiseiShotokuSashihikiTotal As Decimal,  _
                    ByVal SaiseiShotokuSashihikiTotalKbn As Boolean,  _
                    ByVal SaiseiTokiKojoGaku As Decimal,  _
                    ByVal SaiseiKessonJogaiGaku As Decimal,  _
                    ByVal ChoseimaeKojoMisaiKessonGakuTotal As Decimal,  _
                    ByVal KessonJogaiGakuTotal As Decimal,  _
                    ByVal SashihikiKojoMisaiKessonGakuTotal As Decimal,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_HtsB07x03Row
            Dim rowM_HtsB07x03Row As M_HtsB07x03Row = CType(Me.NewRow,M_HtsB07x03Row)
            ' Positions follow InitClass exactly: 0 JimushoID, 1 NaibuID, 2 SelectKbn, 3 to 14 the
            ' Kosei amounts, 15 to 27 the Saisei columns with the Boolean at 25, 28 to 30 the
            ' totals, and 31 to 33 RowVersion, LastUpdateUserID and LastUpdateTime. ItemArray
            ' assigns by position, so reordering either list shifts values into other columns or
            ' fails on a type mismatch.
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, SelectKbn, KoseiSaimuMenjoGaku, KoseiShizaiTeikyoGaku, KoseiShizaiTeikyoOtherGaku, KoseiShisanHyokaEkiGaku, KoseiShisanHyokaSonGaku, KoseiJunHyokaEkiGaku, KoseiRiekiTotal, KoseiKurikoshiKessonGaku, KoseiKessonGaku, KoseiSashihikiKessonGaku, KoseiTokiKojoGaku, KoseiKessonJogaiGaku, SaiseiSaimuMenjoGaku, SaiseiShizaiTeikyoGaku, SaiseiShizaiTeikyoOtherGaku, SaiseiShisanHyokaEkiGaku, SaiseiShisanHyokaSonGaku, SaiseiRiekiTotal, SaiseiKurikoshiKessonGaku, SaiseiKessonGaku, SaiseiSashihikiKessonGaku, SaiseiShotokuSashihikiTotal, SaiseiShotokuSashihikiTotalKbn, SaiseiTokiKojoGaku, SaiseiKessonJogaiGaku, ChoseimaeKojoMisaiKessonGakuTotal, KessonJogaiGakuTotal, SashihikiKojoMisaiKessonGakuTotal, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsB07x03Row.ItemArray = columnValuesArray
            ' Adding checks the primary key: with ("J1", 5) already present, a second call with
            ' JimushoID "J1" and NaibuID 5 throws ConstraintException, and that row is not added.
            Me.Rows.Add(rowM_HtsB07x03Row)
            Return rowM_HtsB07x03Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As M_HtsB07x03Row
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),M_HtsB07x03Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsB07x03DataTable = CType(MyBase.Clone,M_HtsB07x03DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsB07x03DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnSelectKbn = MyBase.Columns("SelectKbn")
            Me.columnKoseiSaimuMenjoGaku = MyBase.Columns("KoseiSaimuMenjoGaku")
            Me.columnKoseiShizaiTeikyoGaku = MyBase.Columns("KoseiShizaiTeikyoGaku")
            Me.columnKoseiShizaiTeikyoOtherGaku = MyBase.Columns("KoseiShizaiTeikyoOtherGaku")
            Me.columnKoseiShisanHyokaEkiGaku = MyBase.Columns("KoseiShisanHyokaEkiGaku")
            Me.columnKoseiShisanHyokaSonGaku = MyBase.Columns("KoseiShisanHyokaSonGaku")
            Me.columnKoseiJunHyokaEkiGaku = MyBase.Columns("KoseiJunHyokaEkiGaku")
            Me.columnKoseiRiekiTotal = MyBase.Columns("KoseiRiekiTotal")
            Me.columnKoseiKurikoshiKessonGaku = MyBase.Columns("KoseiKurikoshiKessonGaku")
            Me.columnKoseiKessonGaku = MyBase.Columns("KoseiKessonGaku")
            Me.columnKoseiSashihikiKessonGaku = MyBase.Columns("KoseiSashihikiKessonGaku")
            Me.columnKoseiTokiKojoGaku = MyBase.Columns("KoseiTokiKojoGaku")
            Me.columnKoseiKessonJogaiGaku = MyBase.Columns("KoseiKessonJogaiGaku")
            Me.columnSaiseiSaimuMenjoGaku = MyBase.Columns("SaiseiSaimuMenjoGaku")
            Me.columnSaiseiShizaiTeikyoGaku = MyBase.Columns("SaiseiShizaiTeikyoGaku")
            Me.columnSaiseiShizaiTeikyoOtherGaku = MyBase.Columns("SaiseiShizaiTeikyoOtherGaku")
            Me.columnSaiseiShisanHyokaEkiGaku = MyBase.Columns("SaiseiShisanHyokaEkiGaku")
            Me.columnSaiseiShisanHyokaSonGaku = MyBase.Columns("SaiseiShisanHyokaSonGaku")
            Me.columnSaiseiRiekiTotal = MyBase.Columns("SaiseiRiekiTotal")
            Me.columnSaiseiKurikoshiKessonGaku = MyBase.Columns("SaiseiKurikoshiKessonGaku")
            Me.columnSaiseiKessonGaku = MyBase.Columns("SaiseiKessonGaku")
            Me.columnSaiseiSashihikiKessonGaku = MyBase.Columns("SaiseiSashihikiKessonGaku")
            Me.columnSaiseiShotokuSashihikiTotal = MyBase.Columns("SaiseiShotokuSashihikiTotal")
            Me.columnSaiseiShotokuSashihikiTotalKbn = MyBase.Columns("SaiseiShotokuSashihikiTotalKbn")
            Me.columnSaiseiTokiKojoGaku = MyBase.Columns("SaiseiTokiKojoGaku")
            Me.columnSaiseiKessonJogaiGaku = MyBase.Columns("SaiseiKessonJogaiGaku")
            Me.columnChoseimaeKojoMisaiKessonGakuTotal = MyBase.Columns("ChoseimaeKojoMisaiKessonGakuTotal")
            Me.columnKessonJogaiGakuTotal = MyBase.Columns("KessonJogaiGakuTotal")
            Me.columnSashihikiKojoMisaiKessonGakuTotal = MyBase.Columns("SashihikiKojoMisaiKessonGakuTotal")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnSelectKbn = New Global.System.Data.DataColumn("SelectKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSelectKbn)
            Me.columnKoseiSaimuMenjoGaku = New Global.System.Data.DataColumn("KoseiSaimuMenjoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoseiSaimuMenjoGaku)
            Me.columnKoseiShizaiTeikyoGaku = New Global.System.Data.DataColumn("KoseiShizaiTeikyoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoseiShizaiTeikyoGaku)
            Me.columnKoseiShizaiTeikyoOtherGaku = New Global.System.Data.DataColumn("KoseiShizaiTeikyoOtherGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoseiShizaiTeikyoOtherGaku)
            Me.columnKoseiShisanHyokaEkiGaku = New Global.System.Data.DataColumn("KoseiShisanHyokaEkiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoseiShisanHyokaEkiGaku)
            Me.columnKoseiShisanHyokaSonGaku = New Global.System.Data.DataColumn("KoseiShisanHyokaSonGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoseiShisanHyokaSonGaku)
            Me.columnKoseiJunHyokaEkiGaku = New Global.System.Data.DataColumn("KoseiJunHyokaEkiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoseiJunHyokaEkiGaku)
            Me.columnKoseiRiekiTotal = New Global.System.Data.DataColumn("KoseiRiekiTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoseiRiekiTotal)
            Me.columnKoseiKurikoshiKessonGaku = New Global.System.Data.DataColumn("KoseiKurikoshiKessonGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoseiKurikoshiKessonGaku)
            Me.columnKoseiKessonGaku = New Global.System.Data.DataColumn("KoseiKessonGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoseiKessonGaku)
            Me.columnKoseiSashihikiKessonGaku = New Global.System.Data.DataColumn("KoseiSashihikiKessonGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoseiSashihikiKessonGaku)
            Me.columnKoseiTokiKojoGaku = New Global.System.Data.DataColumn("KoseiTokiKojoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoseiTokiKojoGaku)
            Me.columnKoseiKessonJogaiGaku = New Global.System.Data.DataColumn("KoseiKessonJogaiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoseiKessonJogaiGaku)
            Me.columnSaiseiSaimuMenjoGaku = New Global.System.Data.DataColumn("SaiseiSaimuMenjoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaiseiSaimuMenjoGaku)
            Me.columnSaiseiShizaiTeikyoGaku = New Global.System.Data.DataColumn("SaiseiShizaiTeikyoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaiseiShizaiTeikyoGaku)
            Me.columnSaiseiShizaiTeikyoOtherGaku = New Global.System.Data.DataColumn("SaiseiShizaiTeikyoOtherGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaiseiShizaiTeikyoOtherGaku)
            Me.columnSaiseiShisanHyokaEkiGaku = New Global.System.Data.DataColumn("SaiseiShisanHyokaEkiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaiseiShisanHyokaEkiGaku)
            Me.columnSaiseiShisanHyokaSonGaku = New Global.System.Data.DataColumn("SaiseiShisanHyokaSonGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaiseiShisanHyokaSonGaku)
            Me.columnSaiseiRiekiTotal = New Global.System.Data.DataColumn("SaiseiRiekiTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaiseiRiekiTotal)
            Me.columnSaiseiKurikoshiKessonGaku = New Global.System.Data.DataColumn("SaiseiKurikoshiKessonGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaiseiKurikoshiKessonGaku)
            Me.columnSaiseiKessonGaku = New Global.System.Data.DataColumn("SaiseiKessonGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaiseiKessonGaku)
            Me.columnSaiseiSashihikiKessonGaku = New Global.System.Data.DataColumn("SaiseiSashihikiKessonGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaiseiSashihikiKessonGaku)
            Me.columnSaiseiShotokuSashihikiTotal = New Global.System.Data.DataColumn("SaiseiShotokuSashihikiTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaiseiShotokuSashihikiTotal)
            Me.columnSaiseiShotokuSashihikiTotalKbn = New Global.System.Data.DataColumn("SaiseiShotokuSashihikiTotalKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaiseiShotokuSashihikiTotalKbn)
            Me.columnSaiseiTokiKojoGaku = New Global.System.Data.DataColumn("SaiseiTokiKojoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaiseiTokiKojoGaku)
            Me.columnSaiseiKessonJogaiGaku = New Global.System.Data.DataColumn("SaiseiKessonJogaiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaiseiKessonJogaiGaku)
            Me.columnChoseimaeKojoMisaiKessonGakuTotal = New Global.System.Data.DataColumn("ChoseimaeKojoMisaiKessonGakuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoseimaeKojoMisaiKessonGakuTotal)
            Me.columnKessonJogaiGakuTotal = New Global.System.Data.DataColumn("KessonJogaiGakuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKessonJogaiGakuTotal)
            Me.columnSashihikiKojoMisaiKessonGakuTotal = New Global.System.Data.DataColumn("SashihikiKojoMisaiKessonGakuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSashihikiKojoMisaiKessonGakuTotal)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            ' isPrimaryKey True makes this unique constraint the table's PrimaryKey, which
            ' FindByJimushoIDNaibuID relies on; the constraint is named Constraint1.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID}, true))
            ' Only these two columns reject DBNull; the other 32 accept it. For that reason the
            ' row class has an Is...Null and Set...Null pair for every column except these two.
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            ' Table-level case sensitivity matches the dataset's setting, so key comparisons stay
            ' exact even when the table is used on its own.
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_HtsB07x03Row() As M_HtsB07x03Row
            Return CType(Me.NewRow,M_HtsB07x03Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsB07x03Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsB07x03Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent M_HtsB07x03RowChanged(Me, New M_HtsB07x03RowChangeEvent(CType(e.Row,M_HtsB07x03Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent M_HtsB07x03RowChanging(Me, New M_HtsB07x03RowChangeEvent(CType(e.Row,M_HtsB07x03Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent M_HtsB07x03RowDeleted(Me, New M_HtsB07x03RowChangeEvent(CType(e.Row,M_HtsB07x03Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent M_HtsB07x03RowDeleting(Me, New M_HtsB07x03RowChangeEvent(CType(e.Row,M_HtsB07x03Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsB07x03Row(ByVal row As M_HtsB07x03Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway dataset supplies the namespace for the fixed attribute and the schema to
            ' register, so each call builds a full dataset.
            Dim ds As HtsB07x03Data = New HtsB07x03Data()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first particle accepts zero or more elements from the XML Schema namespace;
            ' MaxOccurs set to Decimal.MaxValue means unbounded. Lax processing validates only
            ' elements whose declaration is known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with the default MaxOccurs of 1 makes the diffgram element required
            ' exactly once.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed to the throwaway dataset's Namespace, the same value that
            ' GetTypedDataSetSchema puts on its own any particle.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' Fixed to this table class's name.
            attribute2.FixedValue = "M_HtsB07x03DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' From here the logic matches GetTypedDataSetSchema. Example: if xs holds one schema
            ' for the namespace whose serialization is one byte longer, the length test rejects
            ' it, and dsSchema is added at the end.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clears the candidate buffer before each write, so one candidate's bytes
                        ' never mix with the next.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When s1 is read to its end, the table type is returned early and xs
                            ' is left unchanged.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed on every exit from the comparison, including
                    ' exceptions thrown by schema.Write.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Added only when no candidate passed, or when xs held nothing for the namespace.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class M_HtsB07x03Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed row over the M_HtsB07x03 table. For each column there is an Object property
        ''' prefixed N that reads and writes the raw cell, DBNull included, and a typed property
        ''' that converts it; the nullable columns also get Is...Null and Set...Null methods. Every
        ''' access goes through this cached table's column field and then the row's string indexer.
        ''' </summary>
        Private tableM_HtsB07x03 As M_HtsB07x03DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsB07x03 = CType(Me.Table,M_HtsB07x03DataTable)
        End Sub
        
        ''' <summary>
        ''' Raw key string. A new detached row returns DBNull.Value until the key is set, and
        ''' assigning DBNull.Value to a row already in the table is refused because the column
        ''' rejects nulls.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsB07x03.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x03.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed key string. Unlike most typed getters it has no Try block, so whatever NStr throws
        ''' reaches the caller unwrapped.
        ''' </summary>
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB07x03.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB07x03.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Integer key cell. Assigning a value the column cannot convert to Integer, such as
        ''' the string "x", is refused with ArgumentException by the row indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsB07x03.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x03.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed NaibuID through NInt, also without a Try block. Changing either key column of a
        ''' row in the table is checked against the primary key: setting NaibuID to 7 when another
        ''' row with the same JimushoID already has 7 throws ConstraintException.
        ''' </summary>
        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsB07x03.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB07x03.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw SelectKbn cell; returns DBNull.Value when the column is null, with no conversion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSelectKbn() As Object
            Get
                Return Me(Me.tableM_HtsB07x03.SelectKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x03.SelectKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed SelectKbn via NStr. An InvalidCastException raised inside the conversion is
        ''' rethrown as StrongTypingException, with a message naming the table and column and the
        ''' original exception as InnerException; other exception types pass through.
        ''' IsSelectKbnNull tells whether the cell is null without going through NStr.
        ''' </summary>
        Public Property SelectKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB07x03.SelectKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x03' にある列 'SelectKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x03.SelectKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Decimal at position 3. A value the column cannot convert to Decimal, such as "abc",
        ''' is refused with ArgumentException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKoseiSaimuMenjoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB07x03.KoseiSaimuMenjoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x03.KoseiSaimuMenjoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed read through NDec. The same Try/Catch pattern repeats for every Decimal column
        ''' below: only InvalidCastException is translated into StrongTypingException. The setter
        ''' boxes the Decimal, so 1234.5D is stored as that exact value.
        ''' </summary>
        Public Property KoseiSaimuMenjoGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x03.KoseiSaimuMenjoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x03' にある列 'KoseiSaimuMenjoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x03.KoseiSaimuMenjoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw cell at position 4. Reading any cell of a row whose state is Deleted throws
        ''' DeletedRowInaccessibleException, through this property as through the typed one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKoseiShizaiTeikyoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB07x03.KoseiShizaiTeikyoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x03.KoseiShizaiTeikyoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Decimal at position 4. Writing it to a row that is in the table raises
        ''' M_HtsB07x03RowChanging and then M_HtsB07x03RowChanged with action Change, unless the row
        ''' is between BeginEdit and EndEdit.
        ''' </summary>
        Public Property KoseiShizaiTeikyoGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x03.KoseiShizaiTeikyoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x03' にある列 'KoseiShizaiTeikyoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x03.KoseiShizaiTeikyoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw cell at position 5; the object written is converted by the column and stored as a
        ''' Decimal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKoseiShizaiTeikyoOtherGaku() As Object
            Get
                Return Me(Me.tableM_HtsB07x03.KoseiShizaiTeikyoOtherGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x03.KoseiShizaiTeikyoOtherGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Decimal at position 5. Between BeginEdit and EndEdit, the change events for this
        ''' and the other setters are deferred until EndEdit.
        ''' </summary>
        Public Property KoseiShizaiTeikyoOtherGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x03.KoseiShizaiTeikyoOtherGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x03' にある列 'KoseiShizaiTeikyoOtherGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x03.KoseiShizaiTeikyoOtherGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw cell at position 6; pass DBNull.Value here, or call SetKoseiShisanHyokaEkiGakuNull,
        ''' to clear it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKoseiShisanHyokaEkiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB07x03.KoseiShisanHyokaEkiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x03.KoseiShisanHyokaEkiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Decimal at position 6. A value written here becomes the row's current version; the
        ''' original version stays available until AcceptChanges, and RejectChanges restores it.
        ''' </summary>
        Public Property KoseiShisanHyokaEkiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x03.KoseiShisanHyokaEkiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x03' にある列 'KoseiShisanHyokaEkiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x03.KoseiShisanHyokaEkiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw cell at position 7, the member after position 6 in the Kosei valuation pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKoseiShisanHyokaSonGaku() As Object
            Get
                Return Me(Me.tableM_HtsB07x03.KoseiShisanHyokaSonGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x03.KoseiShisanHyokaSonGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Decimal at position 7; its null state is checked by IsKoseiShisanHyokaSonGakuNull.
        ''' </summary>
        Public Property KoseiShisanHyokaSonGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x03.KoseiShisanHyokaSonGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x03' にある列 'KoseiShisanHyokaSonGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x03.KoseiShisanHyokaSonGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw cell at position 8, a column with no Saisei counterpart.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKoseiJunHyokaEkiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB07x03.KoseiJunHyokaEkiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x03.KoseiJunHyokaEkiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Decimal at position 8. The Saisei group has no JunHyokaEki column, so code copying
        ''' Kosei values into Saisei ones has no target for this value.
        ''' </summary>
        Public Property KoseiJunHyokaEkiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x03.KoseiJunHyokaEkiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x03' にある列 'KoseiJunHyokaEkiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x03.KoseiJunHyokaEkiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw cell at position 9.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKoseiRiekiTotal() As Object
            Get
                Return Me(Me.tableM_HtsB07x03.KoseiRiekiTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x03.KoseiRiekiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Decimal at position 9. It is stored independently of the other amounts: nothing in
        ''' this class computes it from them, so callers keep it consistent.
        ''' </summary>
        Public Property KoseiRiekiTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x03.KoseiRiekiTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x03' にある列 'KoseiRiekiTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x03.KoseiRiekiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw cell at position 10.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKoseiKurikoshiKessonGaku() As Object
            Get
                Return Me(Me.tableM_HtsB07x03.KoseiKurikoshiKessonGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x03.KoseiKurikoshiKessonGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Decimal at position 10; a detached row from NewM_HtsB07x03Row holds DBNull here
        ''' until it is set.
        ''' </summary>
        Public Property KoseiKurikoshiKessonGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x03.KoseiKurikoshiKessonGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x03' にある列 'KoseiKurikoshiKessonGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x03.KoseiKurikoshiKessonGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw cell at position 11.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKoseiKessonGaku() As Object
            Get
                Return Me(Me.tableM_HtsB07x03.KoseiKessonGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x03.KoseiKessonGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Decimal at position 11. Writes to a detached row are not checked against
        ''' constraints until the row is added.
        ''' </summary>
        Public Property KoseiKessonGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x03.KoseiKessonGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x03' にある列 'KoseiKessonGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x03.KoseiKessonGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw cell at position 12.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKoseiSashihikiKessonGaku() As Object
            Get
                Return Me(Me.tableM_HtsB07x03.KoseiSashihikiKessonGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x03.KoseiSashihikiKessonGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Decimal at position 12, with the same StrongTypingException translation as its
        ''' neighbours.
        ''' </summary>
        Public Property KoseiSashihikiKessonGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x03.KoseiSashihikiKessonGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x03' にある列 'KoseiSashihikiKessonGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x03.KoseiSashihikiKessonGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw cell at position 13.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKoseiTokiKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB07x03.KoseiTokiKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x03.KoseiTokiKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Decimal at position 13; SetKoseiTokiKojoGakuNull is the way to return it to
        ''' DBNull, since this setter only takes a Decimal.
        ''' </summary>
        Public Property KoseiTokiKojoGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x03.KoseiTokiKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x03' にある列 'KoseiTokiKojoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x03.KoseiTokiKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw cell at position 14, the last Kosei column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKoseiKessonJogaiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB07x03.KoseiKessonJogaiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x03.KoseiKessonJogaiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Decimal at position 14. The next column in ItemArray order, SaiseiSaimuMenjoGaku,
        ''' starts the Saisei group.
        ''' </summary>
        Public Property KoseiKessonJogaiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x03.KoseiKessonJogaiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x03' にある列 'KoseiKessonJogaiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x03.KoseiKessonJogaiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw cell at position 15, the first Saisei column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSaiseiSaimuMenjoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB07x03.SaiseiSaimuMenjoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x03.SaiseiSaimuMenjoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Decimal at position 15, the Saisei counterpart of KoseiSaimuMenjoGaku at position
        ''' 3; the two offsets differ by 12.
        ''' </summary>
        Public Property SaiseiSaimuMenjoGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x03.SaiseiSaimuMenjoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x03' にある列 'SaiseiSaimuMenjoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x03.SaiseiSaimuMenjoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw cell at position 16.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSaiseiShizaiTeikyoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB07x03.SaiseiShizaiTeikyoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x03.SaiseiShizaiTeikyoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Decimal at position 16, the counterpart of position 4.
        ''' </summary>
        Public Property SaiseiShizaiTeikyoGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x03.SaiseiShizaiTeikyoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x03' にある列 'SaiseiShizaiTeikyoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x03.SaiseiShizaiTeikyoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw cell at position 17.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSaiseiShizaiTeikyoOtherGaku() As Object
            Get
                Return Me(Me.tableM_HtsB07x03.SaiseiShizaiTeikyoOtherGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x03.SaiseiShizaiTeikyoOtherGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Decimal at position 17, the counterpart of position 5.
        ''' </summary>
        Public Property SaiseiShizaiTeikyoOtherGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x03.SaiseiShizaiTeikyoOtherGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x03' にある列 'SaiseiShizaiTeikyoOtherGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x03.SaiseiShizaiTeikyoOtherGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw cell at position 18.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSaiseiShisanHyokaEkiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB07x03.SaiseiShisanHyokaEkiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x03.SaiseiShisanHyokaEkiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Decimal at position 18, the counterpart of position 6.
        ''' </summary>
        Public Property SaiseiShisanHyokaEkiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x03.SaiseiShisanHyokaEkiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x03' にある列 'SaiseiShisanHyokaEkiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x03.SaiseiShisanHyokaEkiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw cell at position 19.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSaiseiShisanHyokaSonGaku() As Object
            Get
                Return Me(Me.tableM_HtsB07x03.SaiseiShisanHyokaSonGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x03.SaiseiShisanHyokaSonGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Decimal at position 19, the counterpart of position 7. After this point the Saisei
        ''' offsets no longer differ from the Kosei ones by 12, because the Saisei group has no
        ''' JunHyokaEki column.
        ''' </summary>
        Public Property SaiseiShisanHyokaSonGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x03.SaiseiShisanHyokaSonGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x03' にある列 'SaiseiShisanHyokaSonGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x03.SaiseiShisanHyokaSonGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw cell at position 20.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSaiseiRiekiTotal() As Object
            Get
                Return Me(Me.tableM_HtsB07x03.SaiseiRiekiTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x03.SaiseiRiekiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Decimal at position 20, the counterpart of KoseiRiekiTotal at position 9.
        ''' </summary>
        Public Property SaiseiRiekiTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x03.SaiseiRiekiTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x03' にある列 'SaiseiRiekiTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x03.SaiseiRiekiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw cell at position 21.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSaiseiKurikoshiKessonGaku() As Object
            Get
                Return Me(Me.tableM_HtsB07x03.SaiseiKurikoshiKessonGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x03.SaiseiKurikoshiKessonGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Decimal at position 21, the counterpart of position 10.
        ''' </summary>
        Public Property SaiseiKurikoshiKessonGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x03.SaiseiKurikoshiKessonGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x03' にある列 'SaiseiKurikoshiKessonGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x03.SaiseiKurikoshiKessonGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw cell at position 22.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSaiseiKessonGaku() As Object
            Get
                Return Me(Me.tableM_HtsB07x03.SaiseiKessonGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x03.SaiseiKessonGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Decimal at position 22, the counterpart of position 11.
        ''' </summary>
        Public Property SaiseiKessonGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x03.SaiseiKessonGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x03' にある列 'SaiseiKessonGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x03.SaiseiKessonGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw cell at position 23.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSaiseiSashihikiKessonGaku() As Object
            Get
                Return Me(Me.tableM_HtsB07x03.SaiseiSashihikiKessonGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x03.SaiseiSashihikiKessonGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Decimal at position 23, the counterpart of position 12.
        ''' </summary>
        Public Property SaiseiSashihikiKessonGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x03.SaiseiSashihikiKessonGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x03' にある列 'SaiseiSashihikiKessonGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x03.SaiseiSashihikiKessonGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw cell at position 24, a Saisei column with no Kosei counterpart.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSaiseiShotokuSashihikiTotal() As Object
            Get
                Return Me(Me.tableM_HtsB07x03.SaiseiShotokuSashihikiTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x03.SaiseiShotokuSashihikiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Decimal at position 24. It is paired with the Boolean
        ''' SaiseiShotokuSashihikiTotalKbn at position 25; the two are stored and cleared
        ''' independently.
        ''' </summary>
        Public Property SaiseiShotokuSashihikiTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x03.SaiseiShotokuSashihikiTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x03' にある列 'SaiseiShotokuSashihikiTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x03.SaiseiShotokuSashihikiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Boolean cell at position 25. Assigning a string such as "abc" that cannot be
        ''' converted to Boolean is refused with ArgumentException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSaiseiShotokuSashihikiTotalKbn() As Object
            Get
                Return Me(Me.tableM_HtsB07x03.SaiseiShotokuSashihikiTotalKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x03.SaiseiShotokuSashihikiTotalKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Boolean through NBool, wrapped like the Decimal getters; the setter stores True or
        ''' False, and SetSaiseiShotokuSashihikiTotalKbnNull is the only way to store DBNull.
        ''' </summary>
        Public Property SaiseiShotokuSashihikiTotalKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB07x03.SaiseiShotokuSashihikiTotalKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message spans two source lines but is one string at run time.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x03' にある列 'SaiseiShotokuSashihikiTotalKbn' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x03.SaiseiShotokuSashihikiTotalKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw cell at position 26.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSaiseiTokiKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB07x03.SaiseiTokiKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x03.SaiseiTokiKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Decimal at position 26, the counterpart of KoseiTokiKojoGaku at position 13.
        ''' </summary>
        Public Property SaiseiTokiKojoGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x03.SaiseiTokiKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x03' にある列 'SaiseiTokiKojoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x03.SaiseiTokiKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw cell at position 27, the last Saisei column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSaiseiKessonJogaiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB07x03.SaiseiKessonJogaiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x03.SaiseiKessonJogaiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Decimal at position 27, the counterpart of position 14.
        ''' </summary>
        Public Property SaiseiKessonJogaiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x03.SaiseiKessonJogaiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x03' にある列 'SaiseiKessonJogaiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x03.SaiseiKessonJogaiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw cell at position 28, the first of the three unprefixed totals.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoseimaeKojoMisaiKessonGakuTotal() As Object
            Get
                Return Me(Me.tableM_HtsB07x03.ChoseimaeKojoMisaiKessonGakuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x03.ChoseimaeKojoMisaiKessonGakuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Decimal at position 28. Like every total here, it is stored rather than derived,
        ''' so nothing in this class updates it when the amounts change.
        ''' </summary>
        Public Property ChoseimaeKojoMisaiKessonGakuTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x03.ChoseimaeKojoMisaiKessonGakuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message is joined from two source lines into one string.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x03' にある列 'ChoseimaeKojoMisaiKessonGakuTotal' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x03.ChoseimaeKojoMisaiKessonGakuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw cell at position 29.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKessonJogaiGakuTotal() As Object
            Get
                Return Me(Me.tableM_HtsB07x03.KessonJogaiGakuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x03.KessonJogaiGakuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Decimal at position 29.
        ''' </summary>
        Public Property KessonJogaiGakuTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x03.KessonJogaiGakuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x03' にある列 'KessonJogaiGakuTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x03.KessonJogaiGakuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw cell at position 30.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSashihikiKojoMisaiKessonGakuTotal() As Object
            Get
                Return Me(Me.tableM_HtsB07x03.SashihikiKojoMisaiKessonGakuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x03.SashihikiKojoMisaiKessonGakuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Decimal at position 30, the last amount column.
        ''' </summary>
        Public Property SashihikiKojoMisaiKessonGakuTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x03.SashihikiKojoMisaiKessonGakuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Two source lines, one message string.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x03' にある列 'SashihikiKojoMisaiKessonGakuTotal' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x03.SashihikiKojoMisaiKessonGakuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw byte-array cell at position 31; any object written must be convertible to Byte() or
        ''' the indexer refuses it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsB07x03.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x03.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed byte array read with a direct CType, not a NullReplace helper. On a new row this
        ''' cell is DBNull, so CType throws InvalidCastException, which becomes
        ''' StrongTypingException; check IsRowVersionNull first.
        ''' </summary>
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB07x03.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x03' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x03.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw String cell at position 32.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsB07x03.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x03.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed String at position 32 through NStr, inside the usual InvalidCastException wrapper,
        ''' unlike the JimushoID getter.
        ''' </summary>
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB07x03.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x03' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x03.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Date cell at position 33.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsB07x03.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x03.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Date read with a direct CType. A DBNull cell makes the cast throw
        ''' InvalidCastException, rethrown as StrongTypingException, so IsLastUpdateTimeNull should
        ''' be checked on rows where the time may be unset.
        ''' </summary>
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB07x03.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x03' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x03.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True when SelectKbn holds DBNull; it reads the raw cell, so the answer does not depend
        ''' on NStr.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSelectKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x03.SelectKbnColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Writes Convert.DBNull, which is DBNull.Value, into SelectKbn. On a row in the table,
        ''' this raises the changing and changed events with action Change, like any other write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSelectKbnNull()
            Me(Me.tableM_HtsB07x03.SelectKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Example: after SetKoseiSaimuMenjoGakuNull, this returns True and NKoseiSaimuMenjoGaku
        ''' returns DBNull.Value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKoseiSaimuMenjoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x03.KoseiSaimuMenjoGakuColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Allowed because the column accepts DBNull; the typed getter afterwards hands DBNull to
        ''' NDec.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKoseiSaimuMenjoGakuNull()
            Me(Me.tableM_HtsB07x03.KoseiSaimuMenjoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for position 4.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKoseiShizaiTeikyoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x03.KoseiShizaiTeikyoGakuColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clears position 4 to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKoseiShizaiTeikyoGakuNull()
            Me(Me.tableM_HtsB07x03.KoseiShizaiTeikyoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for position 5.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKoseiShizaiTeikyoOtherGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x03.KoseiShizaiTeikyoOtherGakuColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clears position 5.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKoseiShizaiTeikyoOtherGakuNull()
            Me(Me.tableM_HtsB07x03.KoseiShizaiTeikyoOtherGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for position 6.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKoseiShisanHyokaEkiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x03.KoseiShisanHyokaEkiGakuColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clears position 6; the previous value remains as the original version until
        ''' AcceptChanges.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKoseiShisanHyokaEkiGakuNull()
            Me(Me.tableM_HtsB07x03.KoseiShisanHyokaEkiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for position 7.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKoseiShisanHyokaSonGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x03.KoseiShisanHyokaSonGakuColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clears position 7.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKoseiShisanHyokaSonGakuNull()
            Me(Me.tableM_HtsB07x03.KoseiShisanHyokaSonGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for position 8.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKoseiJunHyokaEkiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x03.KoseiJunHyokaEkiGakuColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clears position 8.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKoseiJunHyokaEkiGakuNull()
            Me(Me.tableM_HtsB07x03.KoseiJunHyokaEkiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for position 9.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKoseiRiekiTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x03.KoseiRiekiTotalColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clears position 9; nothing recomputes other columns in response.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKoseiRiekiTotalNull()
            Me(Me.tableM_HtsB07x03.KoseiRiekiTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for position 10.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKoseiKurikoshiKessonGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x03.KoseiKurikoshiKessonGakuColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clears position 10.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKoseiKurikoshiKessonGakuNull()
            Me(Me.tableM_HtsB07x03.KoseiKurikoshiKessonGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for position 11.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKoseiKessonGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x03.KoseiKessonGakuColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clears position 11.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKoseiKessonGakuNull()
            Me(Me.tableM_HtsB07x03.KoseiKessonGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for position 12.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKoseiSashihikiKessonGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x03.KoseiSashihikiKessonGakuColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clears position 12.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKoseiSashihikiKessonGakuNull()
            Me(Me.tableM_HtsB07x03.KoseiSashihikiKessonGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for position 13.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKoseiTokiKojoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x03.KoseiTokiKojoGakuColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clears position 13.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKoseiTokiKojoGakuNull()
            Me(Me.tableM_HtsB07x03.KoseiTokiKojoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for position 14, the last Kosei column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKoseiKessonJogaiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x03.KoseiKessonJogaiGakuColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clears position 14.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKoseiKessonJogaiGakuNull()
            Me(Me.tableM_HtsB07x03.KoseiKessonJogaiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for position 15, the first Saisei column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSaiseiSaimuMenjoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x03.SaiseiSaimuMenjoGakuColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clears position 15.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSaiseiSaimuMenjoGakuNull()
            Me(Me.tableM_HtsB07x03.SaiseiSaimuMenjoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for position 16.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSaiseiShizaiTeikyoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x03.SaiseiShizaiTeikyoGakuColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clears position 16.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSaiseiShizaiTeikyoGakuNull()
            Me(Me.tableM_HtsB07x03.SaiseiShizaiTeikyoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for position 17.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSaiseiShizaiTeikyoOtherGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x03.SaiseiShizaiTeikyoOtherGakuColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clears position 17.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSaiseiShizaiTeikyoOtherGakuNull()
            Me(Me.tableM_HtsB07x03.SaiseiShizaiTeikyoOtherGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for position 18.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSaiseiShisanHyokaEkiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x03.SaiseiShisanHyokaEkiGakuColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clears position 18.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSaiseiShisanHyokaEkiGakuNull()
            Me(Me.tableM_HtsB07x03.SaiseiShisanHyokaEkiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for position 19.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSaiseiShisanHyokaSonGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x03.SaiseiShisanHyokaSonGakuColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clears position 19.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSaiseiShisanHyokaSonGakuNull()
            Me(Me.tableM_HtsB07x03.SaiseiShisanHyokaSonGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for position 20.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSaiseiRiekiTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x03.SaiseiRiekiTotalColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clears position 20.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSaiseiRiekiTotalNull()
            Me(Me.tableM_HtsB07x03.SaiseiRiekiTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for position 21.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSaiseiKurikoshiKessonGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x03.SaiseiKurikoshiKessonGakuColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clears position 21.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSaiseiKurikoshiKessonGakuNull()
            Me(Me.tableM_HtsB07x03.SaiseiKurikoshiKessonGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for position 22.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSaiseiKessonGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x03.SaiseiKessonGakuColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clears position 22.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSaiseiKessonGakuNull()
            Me(Me.tableM_HtsB07x03.SaiseiKessonGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for position 23.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSaiseiSashihikiKessonGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x03.SaiseiSashihikiKessonGakuColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clears position 23.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSaiseiSashihikiKessonGakuNull()
            Me(Me.tableM_HtsB07x03.SaiseiSashihikiKessonGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for position 24; it is independent of the Kbn flag's null state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSaiseiShotokuSashihikiTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x03.SaiseiShotokuSashihikiTotalColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clears position 24 without touching the Kbn flag at position 25.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSaiseiShotokuSashihikiTotalNull()
            Me(Me.tableM_HtsB07x03.SaiseiShotokuSashihikiTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the Boolean flag, the only way to tell an unset flag from one holding
        ''' False without going through NBool.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSaiseiShotokuSashihikiTotalKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x03.SaiseiShotokuSashihikiTotalKbnColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in the Boolean flag, a state the typed setter cannot produce.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSaiseiShotokuSashihikiTotalKbnNull()
            Me(Me.tableM_HtsB07x03.SaiseiShotokuSashihikiTotalKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for position 26.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSaiseiTokiKojoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x03.SaiseiTokiKojoGakuColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clears position 26.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSaiseiTokiKojoGakuNull()
            Me(Me.tableM_HtsB07x03.SaiseiTokiKojoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for position 27.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSaiseiKessonJogaiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x03.SaiseiKessonJogaiGakuColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clears position 27.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSaiseiKessonJogaiGakuNull()
            Me(Me.tableM_HtsB07x03.SaiseiKessonJogaiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for position 28, the first total.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChoseimaeKojoMisaiKessonGakuTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x03.ChoseimaeKojoMisaiKessonGakuTotalColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clears position 28.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChoseimaeKojoMisaiKessonGakuTotalNull()
            Me(Me.tableM_HtsB07x03.ChoseimaeKojoMisaiKessonGakuTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for position 29.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKessonJogaiGakuTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x03.KessonJogaiGakuTotalColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clears position 29.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKessonJogaiGakuTotalNull()
            Me(Me.tableM_HtsB07x03.KessonJogaiGakuTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for position 30.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSashihikiKojoMisaiKessonGakuTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x03.SashihikiKojoMisaiKessonGakuTotalColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clears position 30.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSashihikiKojoMisaiKessonGakuTotalNull()
            Me(Me.tableM_HtsB07x03.SashihikiKojoMisaiKessonGakuTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when RowVersion is DBNull, which is when the typed getter would throw
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x03.RowVersionColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in RowVersion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsB07x03.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for LastUpdateUserID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x03.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in LastUpdateUserID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsB07x03.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when LastUpdateTime is DBNull, the case in which the typed getter throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x03.LastUpdateTimeColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in LastUpdateTime, the last column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsB07x03.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class M_HtsB07x03RowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Event data for the four typed row events: the row and the action are fixed at
        ''' construction and exposed read-only.
        ''' </summary>
        Private eventRow As M_HtsB07x03Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Called by the table's OnRow overrides with the cast row and the base event's action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As M_HtsB07x03Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The same row instance held by the table, not a snapshot; during a Deleted event its
        ''' current values cannot be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As M_HtsB07x03Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' DataRowAction of the change, for example Add when a row is added, Change when a cell is
        ''' written, and Delete for the deleting and deleted events.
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

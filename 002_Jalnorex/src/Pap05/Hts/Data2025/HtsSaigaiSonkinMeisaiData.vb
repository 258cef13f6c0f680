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
 Global.System.Xml.Serialization.XmlRootAttribute("HtsSaigaiSonkinMeisaiData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class HtsSaigaiSonkinMeisaiData
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' InitClass uses this as the DataSetName, so XML written from a freshly built set uses it as
    ''' the root element name; the literal is the same as the one in the XmlRoot attribute on the
    ''' class.
    ''' </summary>
    Public Const TypeDataSetId As String = "HtsSaigaiSonkinMeisaiData"
    
    ''' <summary>
    ''' Typed reference to the table this set creates. InitVars reassigns it by looking the table up
    ''' by name in Tables, so it becomes Nothing once that table is removed, and the
    ''' M_HtsSaigaiSonkinMeisai property then returns Nothing.
    ''' </summary>
    Private tableM_HtsSaigaiSonkinMeisai As M_HtsSaigaiSonkinMeisaiDataTable
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode property. Writes land only here, so
    ''' Clone copies the value by hand, and InitClass sets it to IncludeSchema again for a fresh
    ''' set.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds an empty set with its table, columns and key. InitClass runs between BeginInit and
    ''' EndInit, and the two CollectionChanged handlers are attached only after the table is in
    ''' place. After that, removing a table or relation makes SchemaChanged rebind the typed field
    ''' through InitVars.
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
    ''' Restores the set during runtime serialization. The base constructor is passed False so it
    ''' builds no schema itself, and this body takes one of two paths. A binary payload already
    ''' carries the tables and only needs the typed field rebound. An XML payload stores the schema
    ''' as a string under the key XmlSchema, which is parsed before GetSerializationData loads the
    ''' rows.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' Binary path: InitVars(False) rebinds tableM_HtsSaigaiSonkinMeisai but does not refresh
        ' the table's column fields. The schema handlers are then attached, and the constructor
        ' returns without touching the XmlSchema entry.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' XML path: the schema text is read first because GetSerializationData later matches the
        ' stored rows to the tables and columns this schema creates.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema is parsed into a throwaway untyped DataSet so the typed
        ' table class can be put in place before any columns arrive. With ExcludeSchema, the
        ' branch below reads the schema straight into this set.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' A typed table is created only when the parsed schema defines a table with this exact
            ' name. The Friend constructor copies the name, prefix, capacity and any differing
            ' locale, namespace or case setting, but no columns, so the new table starts with no
            ' columns.
            If (Not (ds.Tables("M_HtsSaigaiSonkinMeisai")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsSaigaiSonkinMeisaiDataTable(ds.Tables("M_HtsSaigaiSonkinMeisai")))
            End If
            ' The set-level name, prefix, namespace, locale, case rule and constraint enforcement
            ' are taken from the parsed schema, so this set matches the one that was serialized.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge brings the parsed columns and constraints into the typed table of the same
            ' name, and MissingSchemaAction.Add lets it create whatever is missing. The False
            ' argument means incoming values are not held back in favour of current ones; this
            ' matters little here because the typed table is still empty.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' InitVars runs after Merge because only then do the columns exist. Called earlier, it
            ' would set every column field of the table to Nothing, because Columns returns
            ' Nothing for names it lacks.
            Me.InitVars
        Else
            ' ExcludeSchema path: the stored schema is read directly into this set's own Tables
            ' collection rather than through a temporary DataSet.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Loads the serialized rows into the tables the schema step just built; on the
        ' IncludeSchema path that means the typed table added above.
        Me.GetSerializationData(info, context)
        ' As in the parameterless constructor, the handlers are attached at the end, so later
        ' removals from Tables or Relations make InitVars run again.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Typed access to the table. It returns the cached field rather than searching Tables, so it
    ''' is only current if InitVars has run after the last schema change.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property M_HtsSaigaiSonkinMeisai() As M_HtsSaigaiSonkinMeisaiDataTable
        Get
            Return Me.tableM_HtsSaigaiSonkinMeisai
        End Get
    End Property
    
    ''' <summary>
    ''' Reads and writes only _schemaSerializationMode. During serialization the base DataSet
    ''' consults this property to decide whether the schema travels with the data. The
    ''' deserialization constructor and ReadXmlSerializable branch on the mode found in the incoming
    ''' data, not on this value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            ' Starts as IncludeSchema from the field initializer and is set again by InitClass.
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shadows the base Tables only to hide it from designer serialization. It returns the same
    ''' collection, so adding or removing through it still raises the CollectionChanged events that
    ''' SchemaChanged listens to.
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
    ''' Likewise returns the base Relations collection, hidden from designer serialization.
    ''' InitClass adds no relations, so this collection starts empty.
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
    ''' Hook through which the base DataSet asks for the typed schema. It runs InitClass inside
    ''' BeginInit/EndInit like the parameterless constructor, but attaches no SchemaChanged
    ''' handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Returns a structural copy typed as this class. The base Clone produces the copy. InitVars
    ''' then points the clone's typed field and column fields at the table the clone actually holds.
    ''' The mode is copied explicitly because it lives in a field of this class.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As HtsSaigaiSonkinMeisaiData = CType(MyBase.Clone,HtsSaigaiSonkinMeisaiData)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False keeps designer code generation from writing out the Tables collection; the
    ''' table comes from InitClass instead.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Same reason for Relations: nothing needs to be written, because the set defines no
    ''' relations.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reads the set from XML through the IXmlSerializable path. With an inline schema, the tables
    ''' are cleared and rebuilt from the document using the same wrap, copy-settings, Merge and
    ''' InitVars steps as the deserialization constructor. Without one, the XML is read into the
    ''' existing tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' DetermineSchemaSerializationMode inspects the reader to see whether the incoming XML
        ' carries its own schema.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset clears the current tables first. Adding the typed table below while one of the
            ' same name still existed would fail with a duplicate-name error.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' The document is read, schema and data together, into an untyped DataSet, so the
            ' columns are known before the typed table receives them.
            ds.ReadXml(reader)
            If (Not (ds.Tables("M_HtsSaigaiSonkinMeisai")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsSaigaiSonkinMeisaiDataTable(ds.Tables("M_HtsSaigaiSonkinMeisai")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge copies both the schema and the rows from ds into the typed table, adding any
            ' columns the typed table lacks.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an inline schema, the XML must fit the tables InitClass already built.
            ' Elements that match no table or column are not turned into new schema by this call.
            Me.ReadXml(reader)
            ' Refreshes the typed field and the column fields after reading, which also covers a
            ' table replaced during the read.
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces the set's XSD as an XmlSchema object by writing it to a memory stream and parsing
    ''' it back. GetTypedDataSetSchema and GetTypedTableSchema use it to register the schema with an
    ''' XmlSchemaSet.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinds the stream so that XmlSchema.Read starts at the first byte written rather than
        ' at the end.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Rebinds the typed field and the table's column fields together. Every caller in this class
    ''' uses this form except the binary deserialization path.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Looks the table up by name. If a table of that name exists but is a plain DataTable, CType
    ''' throws InvalidCastException. If no such table exists, the field becomes Nothing.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM_HtsSaigaiSonkinMeisai = CType(MyBase.Tables("M_HtsSaigaiSonkinMeisai"),M_HtsSaigaiSonkinMeisaiDataTable)
        ' Column fields are refreshed only when asked and only if the table was found, which
        ' avoids a null dereference after the table has been removed.
        If (initTable = true) Then
            If (Not (Me.tableM_HtsSaigaiSonkinMeisai) Is Nothing) Then
                Me.tableM_HtsSaigaiSonkinMeisai.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets up the schema of a fresh set. It sets the name from TypeDataSetId and enables
    ''' constraint enforcement, so the table's key constraint is checked when rows are added or
    ''' changed. Comparisons are case-sensitive, which the table also sets for its own key lookups.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = HtsSaigaiSonkinMeisaiData.TypeDataSetId
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The typed table's constructor builds all columns and the key. Adding it to the base
        ' Tables lets InitVars find it by name later.
        Me.tableM_HtsSaigaiSonkinMeisai = New M_HtsSaigaiSonkinMeisaiDataTable()
        MyBase.Tables.Add(Me.tableM_HtsSaigaiSonkinMeisai)
        ' CaseSensitive is set after the table is added; the typed table also sets its own flag in
        ' its InitClass.
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' Returning False keeps designer serialization from writing out the contents of the
    ''' M_HtsSaigaiSonkinMeisai property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_HtsSaigaiSonkinMeisai() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Handler for changes to Tables and Relations, and only removals matter. For example, after
    ''' Tables.Remove("M_HtsSaigaiSonkinMeisai"), InitVars finds no table of that name and sets the
    ''' typed field to Nothing rather than leaving it on the detached table. Additions are ignored,
    ''' so a table added later under that name is picked up only by the next InitVars call.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider named by the XmlSchemaProvider attribute on the class. It describes the set
    ''' to XML serialization as a sequence holding one wildcard element from the set's namespace. It
    ''' also makes sure the set's own XSD is in xs, without adding it again when an identical copy
    ''' is already there.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A temporary instance supplies the namespace and the schema; it is discarded once the
        ' method returns.
        Dim ds As HtsSaigaiSonkinMeisaiData = New HtsSaigaiSonkinMeisaiData()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        ' The wildcard accepts an element from the set's own namespace, so the content is
        ' described by the schema added to xs.
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' A comparison is needed only when xs already holds schemas for the same target namespace.
        ' Otherwise the schema is added directly below.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' The set's schema is serialized once into s1. Each existing schema for that
                ' namespace is written into s2, which SetLength(0) empties first, so the two can
                ' be compared byte by byte.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Lengths are compared first as a cheap filter; a candidate of a different
                    ' length moves straight to the next one.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Each step reads one byte from each stream, and the loop stops at the
                        ' first differing byte or when s1 is exhausted. For example, with two
                        ' 5-byte streams that differ at the third byte, the loop stops with
                        ' s1.Position at 3, which is not 5, so the search moves on to the next
                        ' schema.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' s1 was read to its end in step with s2. The existing schema is treated
                        ' as the same one, and the type is returned without adding dsSchema to xs.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Both streams are closed whether the method returns from inside the loop, runs
                ' the loop to the end, or fails while writing a schema.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when no schema for the namespace matched, or none existed. The set's schema is
        ' added before the type is returned.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the four typed row events on the table. The argument carries the typed
    ''' row and the DataRowAction taken from the base event.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub M_HtsSaigaiSonkinMeisaiRowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsSaigaiSonkinMeisaiRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class M_HtsSaigaiSonkinMeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsSaigaiSonkinMeisaiRow)
        
        ''' <summary>
        ''' InitClass assigns each column field below when it creates the column, and InitVars
        ''' reassigns it by looking the column up by name. After a merge or deserialization, a field
        ''' whose column is missing becomes Nothing.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnMeisaiID As Global.System.Data.DataColumn
        
        Private columnHisaiShisanName As Global.System.Data.DataColumn
        
        Private columnHisaiShisanAddress As Global.System.Data.DataColumn
        
        Private columnHisaiShisanSaimoku As Global.System.Data.DataColumn
        
        Private columnHisaiShisanJigyoDate As Global.System.Data.DataColumn
        
        Private columnKachiGenshoChobo As Global.System.Data.DataColumn
        
        Private columnKachiGenshoShisan As Global.System.Data.DataColumn
        
        Private columnKachiGenshoGaku As Global.System.Data.DataColumn
        
        Private columnYokuShuzenHiyouMitsumoriGaku As Global.System.Data.DataColumn
        
        Private columnSaiShutokuGaku As Global.System.Data.DataColumn
        
        Private columnMiShokyakuGaku As Global.System.Data.DataColumn
        
        Private columnHisaiShisanGaku As Global.System.Data.DataColumn
        
        Private columnSashihikiMitsumoriGaku As Global.System.Data.DataColumn
        
        Private columnHiyouMitsumoriGaku As Global.System.Data.DataColumn
        
        Private columnYokuHokenKin As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds a standalone typed table with the fixed table name, all columns and the key
        ''' constraint, within BeginInit/EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsSaigaiSonkinMeisai"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Used when the set rebuilds itself from a parsed schema. It copies only table-level
        ''' settings, not columns, which Merge adds later. table.DataSet is read in each comparison,
        ''' so the passed table must belong to a DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only where the parsed table differs
            ' from its own DataSet. Otherwise the typed table keeps following the settings of the
            ' set it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their ToString names rather than as objects, so two
            ' CultureInfo instances for the same culture count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, because they have no
            ' set-level counterpart to inherit from.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Serialization constructor: the base restores the columns and rows, after which InitVars
        ''' binds each column field by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Column accessors such as this one return the cached field, which can be Nothing after a
        ''' schema change until InitVars runs again. The row class reads ColumnName through them on
        ''' every property access, so a Nothing field fails there first.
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
        Public ReadOnly Property HisaiShisanNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHisaiShisanName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HisaiShisanAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHisaiShisanAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HisaiShisanSaimokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHisaiShisanSaimoku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HisaiShisanJigyoDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHisaiShisanJigyoDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KachiGenshoChoboColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKachiGenshoChobo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KachiGenshoShisanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKachiGenshoShisan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KachiGenshoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKachiGenshoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YokuShuzenHiyouMitsumoriGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokuShuzenHiyouMitsumoriGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaiShutokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaiShutokuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MiShokyakuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMiShokyakuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HisaiShisanGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHisaiShisanGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SashihikiMitsumoriGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikiMitsumoriGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HiyouMitsumoriGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHiyouMitsumoriGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YokuHokenKinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokuHokenKin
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
        ''' Counts Rows, which includes rows marked Deleted until their changes are accepted, so it
        ''' can exceed the number of live rows.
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
        ''' Zero-based positional access. The cast holds because NewRowFromBuilder makes rows
        ''' created by this table into M_HtsSaigaiSonkinMeisaiRow. An index outside 0 to Count - 1
        ''' fails inside Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsSaigaiSonkinMeisaiRow
            Get
                Return CType(Me.Rows(index),M_HtsSaigaiSonkinMeisaiRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base RowChanging, RowChanged, RowDeleting and RowDeleted
        ''' events, raised from the On... overrides below.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsSaigaiSonkinMeisaiRowChanging As M_HtsSaigaiSonkinMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsSaigaiSonkinMeisaiRowChanged As M_HtsSaigaiSonkinMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsSaigaiSonkinMeisaiRowDeleting As M_HtsSaigaiSonkinMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsSaigaiSonkinMeisaiRowDeleted As M_HtsSaigaiSonkinMeisaiRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row obtained from NewM_HtsSaigaiSonkinMeisaiRow. Rows.Add checks the key
        ''' constraint and the non-null key columns at this point, so a duplicate or missing key
        ''' fails here rather than when the values were set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_HtsSaigaiSonkinMeisaiRow(ByVal row As M_HtsSaigaiSonkinMeisaiRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a row in one call. The values go in through ItemArray, so their order
        ''' must match the order in which InitClass adds the columns. Inserting a column in
        ''' InitClass without changing the array below would shift every later value into the wrong
        ''' column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsSaigaiSonkinMeisaiRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal MeisaiID As Integer,  _
                    ByVal HisaiShisanName As String,  _
                    ByVal HisaiShisanAddress As String,  _
                    ByVal HisaiShisanSaimoku As String,  _
                    ByVal HisaiShisanJigyoDate As Date,  _
                    ByVal KachiGenshoChobo As Decimal,  _
                    ByVal KachiGenshoShisan As Decimal,  _
                    ByVal KachiGenshoGaku As Decimal,  _
                    ByVal YokuShuzenHiyouMitsumoriGaku As Decimal,  _
                    ByVal SaiShutokuGaku As Decimal,  _
                    ByVal MiShokyakuGaku As Decimal,  _
                    ByVal HisaiShisanGaku As Decimal,  _
                    ByVal SashihikiMitsumoriGaku As Decimal,  _
                    ByVal HiyouMitsumoriGaku As Decimal,  _
                    ByVal YokuHokenKin As Decimal,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_HtsSaigaiSonkinMeisaiRow
            ' NewRow returns a detached typed row whose columns start as DBNull, because none of
            ' the columns has a default value.
            Dim rowM_HtsSaigaiSonkinMeisaiRow As M_HtsSaigaiSonkinMeisaiRow = CType(Me.NewRow,M_HtsSaigaiSonkinMeisaiRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, MeisaiID, HisaiShisanName, HisaiShisanAddress, HisaiShisanSaimoku, HisaiShisanJigyoDate, KachiGenshoChobo, KachiGenshoShisan, KachiGenshoGaku, YokuShuzenHiyouMitsumoriGaku, SaiShutokuGaku, MiShokyakuGaku, HisaiShisanGaku, SashihikiMitsumoriGaku, HiyouMitsumoriGaku, YokuHokenKin, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsSaigaiSonkinMeisaiRow.ItemArray = columnValuesArray
            ' The add fails for a key already present. For example, adding ("A1", 1, 1) twice
            ' raises a constraint violation on the second call, because Constraint1 covers
            ' JimushoID, NaibuID and MeisaiID together.
            Me.Rows.Add(rowM_HtsSaigaiSonkinMeisaiRow)
            Return rowM_HtsSaigaiSonkinMeisaiRow
        End Function
        
        ''' <summary>
        ''' Looks a row up by the primary key built in InitClass; the array order JimushoID,
        ''' NaibuID, MeisaiID must match the key's column order. It returns Nothing when no row
        ''' matches. Because the table is case-sensitive, "a1" does not find a row stored under
        ''' "A1".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuIDMeisaiID(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal MeisaiID As Integer) As M_HtsSaigaiSonkinMeisaiRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, MeisaiID}),M_HtsSaigaiSonkinMeisaiRow)
        End Function
        
        ''' <summary>
        ''' The base Clone copies the structure without rows. InitVars then binds the clone's column
        ''' fields, by name, to the columns the clone actually holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsSaigaiSonkinMeisaiDataTable = CType(MyBase.Clone,M_HtsSaigaiSonkinMeisaiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets base operations such as Clone create an instance of this typed class instead of a
        ''' plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsSaigaiSonkinMeisaiDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds every column field by name. A name not present in Columns leaves its field
        ''' Nothing, so JimushoIDColumn and the row properties that use it fail only when they are
        ''' used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnMeisaiID = MyBase.Columns("MeisaiID")
            Me.columnHisaiShisanName = MyBase.Columns("HisaiShisanName")
            Me.columnHisaiShisanAddress = MyBase.Columns("HisaiShisanAddress")
            Me.columnHisaiShisanSaimoku = MyBase.Columns("HisaiShisanSaimoku")
            Me.columnHisaiShisanJigyoDate = MyBase.Columns("HisaiShisanJigyoDate")
            Me.columnKachiGenshoChobo = MyBase.Columns("KachiGenshoChobo")
            Me.columnKachiGenshoShisan = MyBase.Columns("KachiGenshoShisan")
            Me.columnKachiGenshoGaku = MyBase.Columns("KachiGenshoGaku")
            Me.columnYokuShuzenHiyouMitsumoriGaku = MyBase.Columns("YokuShuzenHiyouMitsumoriGaku")
            Me.columnSaiShutokuGaku = MyBase.Columns("SaiShutokuGaku")
            Me.columnMiShokyakuGaku = MyBase.Columns("MiShokyakuGaku")
            Me.columnHisaiShisanGaku = MyBase.Columns("HisaiShisanGaku")
            Me.columnSashihikiMitsumoriGaku = MyBase.Columns("SashihikiMitsumoriGaku")
            Me.columnHiyouMitsumoriGaku = MyBase.Columns("HiyouMitsumoriGaku")
            Me.columnYokuHokenKin = MyBase.Columns("YokuHokenKin")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
        ''' <summary>
        ''' Creates the columns in a fixed order, which is also the ItemArray order used by
        ''' AddM_HtsSaigaiSonkinMeisaiRow, and then adds the key and the null rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' MappingType.Element writes each value as a child element, not an attribute, when the
            ' table is written as XML.
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnMeisaiID = New Global.System.Data.DataColumn("MeisaiID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeisaiID)
            Me.columnHisaiShisanName = New Global.System.Data.DataColumn("HisaiShisanName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHisaiShisanName)
            Me.columnHisaiShisanAddress = New Global.System.Data.DataColumn("HisaiShisanAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHisaiShisanAddress)
            Me.columnHisaiShisanSaimoku = New Global.System.Data.DataColumn("HisaiShisanSaimoku", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHisaiShisanSaimoku)
            ' The two Date columns, this one and LastUpdateTime, have no default, so the typed
            ' getters of a new row throw until a value is assigned.
            Me.columnHisaiShisanJigyoDate = New Global.System.Data.DataColumn("HisaiShisanJigyoDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHisaiShisanJigyoDate)
            ' The amount columns from here to YokuHokenKin are all Decimal, with no default and no
            ' range rule, so negative values and zero are accepted alike.
            Me.columnKachiGenshoChobo = New Global.System.Data.DataColumn("KachiGenshoChobo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKachiGenshoChobo)
            Me.columnKachiGenshoShisan = New Global.System.Data.DataColumn("KachiGenshoShisan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKachiGenshoShisan)
            Me.columnKachiGenshoGaku = New Global.System.Data.DataColumn("KachiGenshoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKachiGenshoGaku)
            Me.columnYokuShuzenHiyouMitsumoriGaku = New Global.System.Data.DataColumn("YokuShuzenHiyouMitsumoriGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYokuShuzenHiyouMitsumoriGaku)
            Me.columnSaiShutokuGaku = New Global.System.Data.DataColumn("SaiShutokuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaiShutokuGaku)
            Me.columnMiShokyakuGaku = New Global.System.Data.DataColumn("MiShokyakuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMiShokyakuGaku)
            Me.columnHisaiShisanGaku = New Global.System.Data.DataColumn("HisaiShisanGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHisaiShisanGaku)
            Me.columnSashihikiMitsumoriGaku = New Global.System.Data.DataColumn("SashihikiMitsumoriGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSashihikiMitsumoriGaku)
            Me.columnHiyouMitsumoriGaku = New Global.System.Data.DataColumn("HiyouMitsumoriGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHiyouMitsumoriGaku)
            Me.columnYokuHokenKin = New Global.System.Data.DataColumn("YokuHokenKin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYokuHokenKin)
            ' The version value is stored as a Byte() array; no length or content rule is applied
            ' to it here.
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            ' The final True makes Constraint1 the primary key, which Rows.Find in
            ' FindByJimushoIDNaibuIDMeisaiID relies on. While constraints are enforced, a second
            ' row with the same three values is rejected.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnMeisaiID}, true))
            ' The three key columns reject DBNull, and the row class accordingly offers no
            ' Is...Null or Set...Null helper for them.
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.columnMeisaiID.AllowDBNull = false
            ' Case-sensitive comparison applies to the string key column JimushoID, so values that
            ' differ only in letter case count as different keys.
            Me.CaseSensitive = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with this table's schema. It joins the table only through
        ''' AddM_HtsSaigaiSonkinMeisaiRow, and its three key columns must be filled before that.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_HtsSaigaiSonkinMeisaiRow() As M_HtsSaigaiSonkinMeisaiRow
            Return CType(Me.NewRow,M_HtsSaigaiSonkinMeisaiRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow calls this, which is how rows made by NewRow become the typed row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsSaigaiSonkinMeisaiRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the row type to the generic base, so typed enumeration of the table yields
        ''' M_HtsSaigaiSonkinMeisaiRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsSaigaiSonkinMeisaiRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so plain RowChanged subscribers are notified before the
        ''' typed event. The typed event is raised only when a handler is subscribed, which avoids
        ''' creating the argument object otherwise.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsSaigaiSonkinMeisaiRowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsSaigaiSonkinMeisaiRowChanged(Me, New M_HtsSaigaiSonkinMeisaiRowChangeEvent(CType(e.Row,M_HtsSaigaiSonkinMeisaiRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same order for changes about to be applied: the base RowChanging first, then the typed
        ''' event if anyone has subscribed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsSaigaiSonkinMeisaiRowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsSaigaiSonkinMeisaiRowChanging(Me, New M_HtsSaigaiSonkinMeisaiRowChangeEvent(CType(e.Row,M_HtsSaigaiSonkinMeisaiRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after a row is marked Deleted. Reading current values from e.Row then throws in
        ''' the base DataRow, so handlers must use the original version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsSaigaiSonkinMeisaiRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsSaigaiSonkinMeisaiRowDeleted(Me, New M_HtsSaigaiSonkinMeisaiRowChangeEvent(CType(e.Row,M_HtsSaigaiSonkinMeisaiRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before deletion, while the row's current values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsSaigaiSonkinMeisaiRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsSaigaiSonkinMeisaiRowDeleting(Me, New M_HtsSaigaiSonkinMeisaiRowChangeEvent(CType(e.Row,M_HtsSaigaiSonkinMeisaiRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely rather than marking it Deleted,
        ''' so no deleted version remains to be sent on a later update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsSaigaiSonkinMeisaiRow(ByVal row As M_HtsSaigaiSonkinMeisaiRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for the table alone. The type describes any number of XML Schema
        ''' elements followed by one diffgram element. It fixes the namespace and tableTypeName
        ''' attributes and registers the set's schema in xs, with the same duplicate check as
        ''' GetTypedDataSetSchema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsSaigaiSonkinMeisaiData = New HtsSaigaiSonkinMeisaiData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' Zero or more elements from the XML Schema namespace, validated laxly.
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaParticle represents an unbounded maximum number of
            ' occurrences.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The second wildcard requires one element from the diffgram namespace, the format a
            ' DataSet uses for rows together with their change state.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed attributes tell a reader of the schema which namespace and which typed table
            ' class the content belongs to.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "M_HtsSaigaiSonkinMeisaiDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The whole set's schema is registered, because the table's columns are defined inside
            ' it.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Same byte comparison as in GetTypedDataSetSchema: the add is skipped only when an
            ' existing schema for the namespace passes the compare loop.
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
            ' Reached when no schema for the namespace matched; the set's schema is added and the
            ' type returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class M_HtsSaigaiSonkinMeisaiRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning typed table, cast once at construction, so each property can reach its column
        ''' objects without casting Table again.
        ''' </summary>
        Private tableM_HtsSaigaiSonkinMeisai As M_HtsSaigaiSonkinMeisaiDataTable
        
        ''' <summary>
        ''' Called from NewRowFromBuilder with the builder the base table supplies. Table is already
        ''' set when the base constructor returns, so the cast to the typed table succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsSaigaiSonkinMeisai = CType(Me.Table,M_HtsSaigaiSonkinMeisaiDataTable)
        End Sub
        
        ''' <summary>
        ''' The N-prefixed properties expose the raw stored Object, so DBNull comes back as
        ''' DBNull.Value and can be written back unchanged. Each access looks the column up through
        ''' its ColumnName.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiSonkinMeisai.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiSonkinMeisai.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''事務所ID
        '''</summary>
        Public Property JimushoID() As String
            Get
                ' JimushoID and the two Integer key getters have no Try/Catch, unlike most typed
                ' getters below. The stored value passes through NullReplace.NStr before it is
                ' returned.
                Return NullReplace.NStr(Me(Me.tableM_HtsSaigaiSonkinMeisai.JimushoIDColumn.ColumnName))
            End Get
            Set
                ' Assigning a value that duplicates another row's key raises the constraint error
                ' when the change is committed, because the key spans this column.
                Me(Me.tableM_HtsSaigaiSonkinMeisai.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiSonkinMeisai.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiSonkinMeisai.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''内部ID
        '''</summary>
        Public Property NaibuID() As Integer
            Get
                ' NullReplace.NInt produces the Integer returned here; an exception from that call
                ' reaches the caller unchanged.
                Return NullReplace.NInt(Me(Me.tableM_HtsSaigaiSonkinMeisai.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsSaigaiSonkinMeisai.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMeisaiID() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiSonkinMeisai.MeisaiIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiSonkinMeisai.MeisaiIDColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''明細ID
        '''</summary>
        Public Property MeisaiID() As Integer
            Get
                ' Same pattern as NaibuID. Together with JimushoID and NaibuID, this value forms
                ' the key that FindByJimushoIDNaibuIDMeisaiID searches.
                Return NullReplace.NInt(Me(Me.tableM_HtsSaigaiSonkinMeisai.MeisaiIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsSaigaiSonkinMeisai.MeisaiIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHisaiShisanName() As Object
            Get
                ' Raw access lets a caller store or read DBNull for the name without going through
                ' the typed property's conversion.
                Return Me(Me.tableM_HtsSaigaiSonkinMeisai.HisaiShisanNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiSonkinMeisai.HisaiShisanNameColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''被災資産名
        '''</summary>
        Public Property HisaiShisanName() As String
            Get
                ' The conversion runs through NullReplace.NStr inside a Try. Only
                ' InvalidCastException is caught, and it is rethrown as StrongTypingException with
                ' the original as the inner exception and a message naming the table and column.
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsSaigaiSonkinMeisai.HisaiShisanNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiSonkinMeisai' にある列 'HisaiShisanName' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiSonkinMeisai.HisaiShisanNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHisaiShisanAddress() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiSonkinMeisai.HisaiShisanAddressColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiSonkinMeisai.HisaiShisanAddressColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''被災資産所在
        '''</summary>
        Public Property HisaiShisanAddress() As String
            Get
                Try 
                    ' Same pattern as HisaiShisanName: an InvalidCastException becomes a
                    ' StrongTypingException, and other exceptions pass through.
                    Return NullReplace.NStr(Me(Me.tableM_HtsSaigaiSonkinMeisai.HisaiShisanAddressColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiSonkinMeisai' にある列 'HisaiShisanAddress' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiSonkinMeisai.HisaiShisanAddressColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHisaiShisanSaimoku() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiSonkinMeisai.HisaiShisanSaimokuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiSonkinMeisai.HisaiShisanSaimokuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''被災資産科目
        '''</summary>
        Public Property HisaiShisanSaimoku() As String
            Get
                Try 
                    ' Same conversion and rethrow as the other string columns.
                    Return NullReplace.NStr(Me(Me.tableM_HtsSaigaiSonkinMeisai.HisaiShisanSaimokuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiSonkinMeisai' にある列 'HisaiShisanSaimoku' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiSonkinMeisai.HisaiShisanSaimokuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHisaiShisanJigyoDate() As Object
            Get
                ' The raw Object form is the way to read this date without risking an exception
                ' when the column is DBNull.
                Return Me(Me.tableM_HtsSaigaiSonkinMeisai.HisaiShisanJigyoDateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiSonkinMeisai.HisaiShisanJigyoDateColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''被災資産事業開始年月日
        '''</summary>
        Public Property HisaiShisanJigyoDate() As Date
            Get
                Try 
                    ' DBNull cannot be cast to Date, so an empty column makes the cast throw
                    ' InvalidCastException, and the Catch turns it into StrongTypingException.
                    ' Call IsHisaiShisanJigyoDateNull first when the value may be missing.
                    Return CType(Me(Me.tableM_HtsSaigaiSonkinMeisai.HisaiShisanJigyoDateColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiSonkinMeisai' にある列 'HisaiShisanJigyoDate' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                ' Storing a Date replaces any DBNull; use SetHisaiShisanJigyoDateNull to clear the
                ' value again.
                Me(Me.tableM_HtsSaigaiSonkinMeisai.HisaiShisanJigyoDateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKachiGenshoChobo() As Object
            Get
                ' Reading through the N form shows DBNull directly, rather than whatever
                ' NullReplace.NDec returns for it in the typed property below.
                Return Me(Me.tableM_HtsSaigaiSonkinMeisai.KachiGenshoChoboColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiSonkinMeisai.KachiGenshoChoboColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''価額減少帳簿
        '''</summary>
        Public Property KachiGenshoChobo() As Decimal
            Get
                Try 
                    ' Decimal amounts like this one pass through NullReplace.NDec. Only
                    ' InvalidCastException is caught; any other exception type from the conversion
                    ' reaches the caller unchanged.
                    Return NullReplace.NDec(Me(Me.tableM_HtsSaigaiSonkinMeisai.KachiGenshoChoboColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiSonkinMeisai' にある列 'KachiGenshoChobo' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiSonkinMeisai.KachiGenshoChoboColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKachiGenshoShisan() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiSonkinMeisai.KachiGenshoShisanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiSonkinMeisai.KachiGenshoShisanColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''価額減少資産
        '''</summary>
        Public Property KachiGenshoShisan() As Decimal
            Get
                Try 
                    ' Same NDec conversion and rethrow as KachiGenshoChobo.
                    Return NullReplace.NDec(Me(Me.tableM_HtsSaigaiSonkinMeisai.KachiGenshoShisanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiSonkinMeisai' にある列 'KachiGenshoShisan' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiSonkinMeisai.KachiGenshoShisanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKachiGenshoGaku() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiSonkinMeisai.KachiGenshoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiSonkinMeisai.KachiGenshoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''価額減少額
        '''</summary>
        Public Property KachiGenshoGaku() As Decimal
            Get
                Try 
                    ' Same pattern. Each amount is held in its own column; nothing in this class
                    ' computes one amount from another.
                    Return NullReplace.NDec(Me(Me.tableM_HtsSaigaiSonkinMeisai.KachiGenshoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiSonkinMeisai' にある列 'KachiGenshoGaku' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiSonkinMeisai.KachiGenshoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokuShuzenHiyouMitsumoriGaku() As Object
            Get
                ' Raw access to this estimate, including DBNull.
                Return Me(Me.tableM_HtsSaigaiSonkinMeisai.YokuShuzenHiyouMitsumoriGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiSonkinMeisai.YokuShuzenHiyouMitsumoriGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''翌期修繕費見積額
        '''</summary>
        Public Property YokuShuzenHiyouMitsumoriGaku() As Decimal
            Get
                Try 
                    ' Same NDec conversion and rethrow as the other amount columns.
                    Return NullReplace.NDec(Me(Me.tableM_HtsSaigaiSonkinMeisai.YokuShuzenHiyouMitsumoriGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiSonkinMeisai' にある列 'YokuShuzenHiyouMitsumoriGaku' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiSonkinMeisai.YokuShuzenHiyouMitsumoriGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSaiShutokuGaku() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiSonkinMeisai.SaiShutokuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiSonkinMeisai.SaiShutokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''再取得額
        '''</summary>
        Public Property SaiShutokuGaku() As Decimal
            Get
                Try 
                    ' Same pattern; the setter below accepts any Decimal, because the column has
                    ' no range rule.
                    Return NullReplace.NDec(Me(Me.tableM_HtsSaigaiSonkinMeisai.SaiShutokuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiSonkinMeisai' にある列 'SaiShutokuGaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiSonkinMeisai.SaiShutokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMiShokyakuGaku() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiSonkinMeisai.MiShokyakuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiSonkinMeisai.MiShokyakuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''未処却額
        '''</summary>
        Public Property MiShokyakuGaku() As Decimal
            Get
                Try 
                    ' Same NDec conversion and StrongTypingException rethrow.
                    Return NullReplace.NDec(Me(Me.tableM_HtsSaigaiSonkinMeisai.MiShokyakuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiSonkinMeisai' にある列 'MiShokyakuGaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiSonkinMeisai.MiShokyakuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHisaiShisanGaku() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiSonkinMeisai.HisaiShisanGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiSonkinMeisai.HisaiShisanGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''被災資産額
        '''</summary>
        Public Property HisaiShisanGaku() As Decimal
            Get
                Try 
                    ' Same pattern as the other Decimal columns.
                    Return NullReplace.NDec(Me(Me.tableM_HtsSaigaiSonkinMeisai.HisaiShisanGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiSonkinMeisai' にある列 'HisaiShisanGaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiSonkinMeisai.HisaiShisanGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSashihikiMitsumoriGaku() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiSonkinMeisai.SashihikiMitsumoriGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiSonkinMeisai.SashihikiMitsumoriGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''差引見積額
        '''</summary>
        Public Property SashihikiMitsumoriGaku() As Decimal
            Get
                Try 
                    ' Same NDec conversion and rethrow; an empty value is cleared with
                    ' SetSashihikiMitsumoriGakuNull, not by assigning zero.
                    Return NullReplace.NDec(Me(Me.tableM_HtsSaigaiSonkinMeisai.SashihikiMitsumoriGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiSonkinMeisai' にある列 'SashihikiMitsumoriGaku' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiSonkinMeisai.SashihikiMitsumoriGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHiyouMitsumoriGaku() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiSonkinMeisai.HiyouMitsumoriGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiSonkinMeisai.HiyouMitsumoriGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''費用見積額
        '''</summary>
        Public Property HiyouMitsumoriGaku() As Decimal
            Get
                Try 
                    ' Same pattern as the other amounts.
                    Return NullReplace.NDec(Me(Me.tableM_HtsSaigaiSonkinMeisai.HiyouMitsumoriGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiSonkinMeisai' にある列 'HiyouMitsumoriGaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiSonkinMeisai.HiyouMitsumoriGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokuHokenKin() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiSonkinMeisai.YokuHokenKinColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiSonkinMeisai.YokuHokenKinColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''翌保険金
        '''</summary>
        Public Property YokuHokenKin() As Decimal
            Get
                Try 
                    ' Last Decimal column in column order; same NDec conversion and rethrow.
                    Return NullReplace.NDec(Me(Me.tableM_HtsSaigaiSonkinMeisai.YokuHokenKinColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiSonkinMeisai' にある列 'YokuHokenKin' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiSonkinMeisai.YokuHokenKinColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                ' Raw access to the version array. DBNull comes back as DBNull.Value instead of
                ' causing an exception.
                Return Me(Me.tableM_HtsSaigaiSonkinMeisai.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiSonkinMeisai.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    ' DBNull fails the cast to Byte() and surfaces as StrongTypingException;
                    ' IsRowVersionNull tests for that case first.
                    Return CType(Me(Me.tableM_HtsSaigaiSonkinMeisai.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiSonkinMeisai' にある列 'RowVersion' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiSonkinMeisai.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiSonkinMeisai.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiSonkinMeisai.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''最終更新担当者ID
        '''</summary>
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    ' Same NStr conversion and rethrow as the other string columns.
                    Return NullReplace.NStr(Me(Me.tableM_HtsSaigaiSonkinMeisai.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiSonkinMeisai' にある列 'LastUpdateUserID' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiSonkinMeisai.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiSonkinMeisai.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiSonkinMeisai.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''最終更新日時
        '''</summary>
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    ' Same pattern as HisaiShisanJigyoDate: on a new row the column is DBNull, so
                    ' reading it before assigning raises StrongTypingException.
                    Return CType(Me(Me.tableM_HtsSaigaiSonkinMeisai.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiSonkinMeisai' にある列 'LastUpdateTime' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiSonkinMeisai.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHisaiShisanNameNull() As Boolean
            ' IsNull tests the current value for DBNull by column name. It is the check to make
            ' before a typed getter that casts directly, such as HisaiShisanJigyoDate.
            Return Me.IsNull(Me.tableM_HtsSaigaiSonkinMeisai.HisaiShisanNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHisaiShisanNameNull()
            ' Convert.DBNull is the same value as DBNull.Value; afterwards IsHisaiShisanNameNull
            ' returns True.
            Me(Me.tableM_HtsSaigaiSonkinMeisai.HisaiShisanNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHisaiShisanAddressNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiSonkinMeisai.HisaiShisanAddressColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHisaiShisanAddressNull()
            Me(Me.tableM_HtsSaigaiSonkinMeisai.HisaiShisanAddressColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHisaiShisanSaimokuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiSonkinMeisai.HisaiShisanSaimokuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHisaiShisanSaimokuNull()
            Me(Me.tableM_HtsSaigaiSonkinMeisai.HisaiShisanSaimokuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHisaiShisanJigyoDateNull() As Boolean
            ' Check this before reading HisaiShisanJigyoDate, whose getter throws on DBNull.
            Return Me.IsNull(Me.tableM_HtsSaigaiSonkinMeisai.HisaiShisanJigyoDateColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHisaiShisanJigyoDateNull()
            ' Clears the date; reading the typed property afterwards throws StrongTypingException.
            Me(Me.tableM_HtsSaigaiSonkinMeisai.HisaiShisanJigyoDateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKachiGenshoChoboNull() As Boolean
            ' Tells an empty amount apart from a stored value, which the typed Decimal getter
            ' cannot show by itself.
            Return Me.IsNull(Me.tableM_HtsSaigaiSonkinMeisai.KachiGenshoChoboColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKachiGenshoChoboNull()
            Me(Me.tableM_HtsSaigaiSonkinMeisai.KachiGenshoChoboColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKachiGenshoShisanNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiSonkinMeisai.KachiGenshoShisanColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKachiGenshoShisanNull()
            Me(Me.tableM_HtsSaigaiSonkinMeisai.KachiGenshoShisanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKachiGenshoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiSonkinMeisai.KachiGenshoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKachiGenshoGakuNull()
            Me(Me.tableM_HtsSaigaiSonkinMeisai.KachiGenshoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYokuShuzenHiyouMitsumoriGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiSonkinMeisai.YokuShuzenHiyouMitsumoriGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYokuShuzenHiyouMitsumoriGakuNull()
            Me(Me.tableM_HtsSaigaiSonkinMeisai.YokuShuzenHiyouMitsumoriGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSaiShutokuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiSonkinMeisai.SaiShutokuGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSaiShutokuGakuNull()
            Me(Me.tableM_HtsSaigaiSonkinMeisai.SaiShutokuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMiShokyakuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiSonkinMeisai.MiShokyakuGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMiShokyakuGakuNull()
            Me(Me.tableM_HtsSaigaiSonkinMeisai.MiShokyakuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHisaiShisanGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiSonkinMeisai.HisaiShisanGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHisaiShisanGakuNull()
            Me(Me.tableM_HtsSaigaiSonkinMeisai.HisaiShisanGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSashihikiMitsumoriGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiSonkinMeisai.SashihikiMitsumoriGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSashihikiMitsumoriGakuNull()
            Me(Me.tableM_HtsSaigaiSonkinMeisai.SashihikiMitsumoriGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHiyouMitsumoriGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiSonkinMeisai.HiyouMitsumoriGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHiyouMitsumoriGakuNull()
            Me(Me.tableM_HtsSaigaiSonkinMeisai.HiyouMitsumoriGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYokuHokenKinNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiSonkinMeisai.YokuHokenKinColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYokuHokenKinNull()
            Me(Me.tableM_HtsSaigaiSonkinMeisai.YokuHokenKinColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            ' Check this before reading RowVersion, whose direct cast to Byte() fails on DBNull.
            Return Me.IsNull(Me.tableM_HtsSaigaiSonkinMeisai.RowVersionColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            ' Clearing RowVersion leaves the column DBNull, so the RowVersion getter then throws
            ' StrongTypingException.
            Me(Me.tableM_HtsSaigaiSonkinMeisai.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiSonkinMeisai.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsSaigaiSonkinMeisai.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            ' Check this before reading LastUpdateTime, whose getter casts directly to Date.
            Return Me.IsNull(Me.tableM_HtsSaigaiSonkinMeisai.LastUpdateTimeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            ' After this call the LastUpdateTime getter throws until a Date is assigned again.
            Me(Me.tableM_HtsSaigaiSonkinMeisai.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class M_HtsSaigaiSonkinMeisaiRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row the event concerns. For RowDeleted the row is already marked Deleted, and
        ''' reading its current values from the base DataRow then throws.
        ''' </summary>
        Private eventRow As M_HtsSaigaiSonkinMeisaiRow
        
        ''' <summary>
        ''' The DataRowAction passed through from the base event, such as Add, Change or Delete.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both values unchanged. The table's On... overrides create one of these for each
        ''' typed event they raise.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As M_HtsSaigaiSonkinMeisaiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The typed row taken from the base event's Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As M_HtsSaigaiSonkinMeisaiRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Lets a handler tell an add from a change or a delete, since the same argument type
        ''' serves all four events.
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

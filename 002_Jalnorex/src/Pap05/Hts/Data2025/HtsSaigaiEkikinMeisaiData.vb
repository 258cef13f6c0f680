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
 Global.System.Xml.Serialization.XmlRootAttribute("HtsSaigaiEkikinMeisaiData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class HtsSaigaiEkikinMeisaiData
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' The DataSetName set in InitClass, matching the XmlRoot name on the class.
    ''' </summary>
    Public Const TypeDataSetId As String = "HtsSaigaiEkikinMeisaiData"

    ''' <summary>
    ''' Cached reference to the one typed table. InitClass sets it, and InitVars sets it again after
    ''' deserialization, Clone, Reset and any table removal. The M_HtsSaigaiEkikinMeisai property
    ''' returns it directly, so it is only as current as the last InitVars call.
    ''' </summary>
    Private tableM_HtsSaigaiEkikinMeisai As M_HtsSaigaiEkikinMeisaiDataTable

    ''' <summary>
    ''' Defaults to IncludeSchema, so serialized output carries its own schema unless a caller
    ''' changes the mode.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' The default constructor builds the full schema through InitClass and then attaches
    ''' SchemaChanged. Attaching it afterwards means adding the typed table inside InitClass does
    ''' not reach the handler. The handler reacts only to removals anyway.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Sub New()
        ' The base DataSet starts with empty Tables and Relations collections. Everything typed is
        ' added by InitClass below.
        MyBase.New()
        ' BeginInit and EndInit bracket the schema setup so the table and its constraints are
        ' finalized together.
        Me.BeginInit()
        ' InitClass adds the single typed table and sets the DataSet name, prefix, constraint
        ' enforcement, serialization mode and case sensitivity. Each later InitVars call relies on
        ' the table added here being findable by name.
        Me.InitClass()
        ' One delegate serves both collections. SchemaChanged ignores its sender, so a removal
        ' from either collection rebinds the cached table field.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        ' Constraints declared in the table's InitClass take effect once initialization ends. From
        ' then on, adding a duplicate key throws.
        Me.EndInit()
    End Sub

    ''' <summary>
    ''' Used by the runtime serialization machinery. The stream can hold either binary form or XML
    ''' form, and the two branches below restore the schema differently before rows are loaded.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passing False stops the base constructor from building the schema itself. Both branches
        ' below must restore the schema and then rebind the typed fields.
        MyBase.New(info, context, False)
        ' Binary form: the base has already restored the tables, and the table's own deserializing
        ' constructor has bound its column fields. InitVars(False) therefore only rebinds the
        ' table field.
        If (Me.IsBinarySerialized(info, context) = True) Then
            ' The table's own deserializing constructor has already called its InitVars, so only
            ' the DataSet's cached table field needs binding here.
            Me.InitVars(False)
            ' The handler is attached here as well as in the XML path, because this path returns
            ' early and would otherwise leave removals unnoticed.
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            ' Returning here skips the XML schema rebuild and the GetSerializationData call
            ' further down.
            Return
        End If
        ' XML form: the schema arrives as a string and is rebuilt before GetSerializationData
        ' loads rows into it.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        ' DetermineSchemaSerializationMode reads the mode recorded in the serialization info. Only
        ' the IncludeSchema branch rebuilds the typed table. The other branch reads the schema
        ' straight into this instance.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' A plain DataSet is used as a staging area. The typed table can then be built as
            ' M_HtsSaigaiEkikinMeisaiDataTable, and not as the plain DataTable that reading the
            ' schema directly would create.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' The schema is read into a plain DataSet first, so the typed table can be created and
            ' then given its columns from it.
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' If the incoming schema has no table with this name, no typed table is added.
            ' InitVars then leaves the typed field Nothing, even though other tables from the
            ' schema may still arrive through Merge.
            If (Not (ds.Tables("M_HtsSaigaiEkikinMeisai")) Is Nothing) Then
                ' The wrapping constructor copies only the name, locale, namespace, prefix and
                ' capacity. The columns come from the Merge below. The table is added only if the
                ' incoming schema contains a table with this exact name.
                MyBase.Tables.Add(New M_HtsSaigaiEkikinMeisaiDataTable(ds.Tables("M_HtsSaigaiEkikinMeisai")))
            End If
            ' Merge carries tables, columns and constraints but not these DataSet-level settings,
            ' so they are copied one by one from the staging DataSet.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            ' EnforceConstraints comes from the incoming schema, so a stream saved with
            ' enforcement off loads with it off as well.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add adds the columns and constraints of the plain DataSet to the
            ' typed table, which is empty at this point.
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            ' The column fields stay Nothing until this call binds them to the columns the merge
            ' just added.
            Me.InitVars()
        Else
            ' The schema string is applied to this instance as it stands. No staging DataSet and
            ' no typed wrapping are involved on this path.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Rows are loaded only after the schema is complete. If this ran earlier, the values would
        ' have no columns to go into.
        Me.GetSerializationData(info, context)
        ' SchemaChanged is attached only after the tables exist. Removing a table later resets the
        ' cached table field.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' MyBase.Tables and Me.Relations refer to the same collections as the shadowing
        ' properties, because both properties return the base collections.
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Typed access to the single table. Browsable False keeps it out of the property grid, and
    ''' Content visibility makes the designer serialize the table's contents, not the reference.
    ''' Check for Nothing after any step that can remove the table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property M_HtsSaigaiEkikinMeisai() As M_HtsSaigaiEkikinMeisaiDataTable
        Get
            ' This is Nothing after the table has been removed from Tables or after Reset, until
            ' InitVars runs again.
            Return Me.tableM_HtsSaigaiEkikinMeisai
        End Get
    End Property

    ''' <summary>
    ''' Overridden so the value is kept in this class's own field. The base serialization code reads
    ''' it through this property to decide whether the schema travels with the data.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.BrowsableAttribute(True), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    ''' <summary>
    ''' Shadows only narrows the designer attributes. It returns the same base collection, so code
    ''' holding a plain DataSet reference sees identical contents.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    ''' <summary>
    ''' As with Tables, this returns the base collection unchanged. It stays empty, since no
    ''' relation is ever added here.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    ''' <summary>
    ''' Builds the same schema as the default constructor but does not attach SchemaChanged. A
    ''' derived instance set up through this path does not rebind its field on table removal unless
    ''' the handler is attached elsewhere.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' BeginInit and EndInit bracket InitClass here as well, so the key constraint is applied
        ' once the table is complete.
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    ''' <summary>
    ''' Returns a structural copy with the typed table and no rows. For example, a clone of an
    ''' instance holding three rows has an empty M_HtsSaigaiEkikinMeisai table with the same
    ''' three-column key.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base Clone copies the structure, but the clone's typed fields must be bound to its
        ' own tables, not this instance's.
        Dim cln As HtsSaigaiEkikinMeisaiData = CType(MyBase.Clone, HtsSaigaiEkikinMeisaiData)
        ' Without this call, the clone's tableM_HtsSaigaiEkikinMeisai field would still point at
        ' this instance's table. InitVars(True) also binds the clone table's column fields.
        cln.InitVars()
        ' SchemaSerializationMode lives in a private field in this class, so it is copied by hand.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        ' The clone is not attached to any event handler here. SchemaChanged on the clone is
        ' hooked only if its own constructor hooked it.
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps the designer from writing the Tables collection into form code.
        ' The table is built in InitClass instead.
        Return False
    End Function

    ''' <summary>
    ''' No relations exist in this DataSet, so there is nothing for the designer to persist.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Called when the DataSet is read through XML serialization. The reader's leading content
    ''' decides whether an inline schema is present.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' DetermineSchemaSerializationMode(reader) inspects the reader without consuming the data.
        ' IncludeSchema here means the XML carries its own schema.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset removes the typed table built by InitClass. Through SchemaChanged the table
            ' field becomes Nothing until InitVars runs at the end of this branch.
            Me.Reset()
            ' Staging DataSet, as in the deserializing constructor. Structure and rows are both
            ' read into it first and then merged into the typed instance.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' ds.ReadXml with an inline schema loads both the structure and the rows. The Merge
            ' then carries both into this instance.
            ds.ReadXml(reader)
            ' When the XML has no table of this name, the typed field ends up Nothing after
            ' InitVars, and Merge may add other tables as plain DataTables.
            If (Not (ds.Tables("M_HtsSaigaiEkikinMeisai")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsSaigaiEkikinMeisaiDataTable(ds.Tables("M_HtsSaigaiEkikinMeisai")))
            End If
            ' These six settings are not carried by Merge, so they are copied by hand in the same
            ' order as in the deserializing constructor.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' preserveChanges False lets incoming values overwrite any matching rows. With this
            ' typed table just created and empty, every incoming row is simply added.
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            ' Binds both the DataSet's table field and the table's column fields to what the merge
            ' produced.
            Me.InitVars()
        Else
            ' Without an inline schema, the XML is read into the existing typed table, so its
            ' element names must match the columns defined in InitClass.
            Me.ReadXml(reader)
            ' Rebinds the fields in case reading the XML replaced or added tables.
            Me.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Produces the DataSet schema as an XmlSchema object. GetTypedDataSetSchema and
    ''' GetTypedTableSchema both call it on a fresh instance.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' The schema is written to memory and parsed back to get an XmlSchema object. Position
        ' must be reset to 0 before reading, or the reader starts at the end and sees no content.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        ' A Nothing encoding makes XmlTextWriter write UTF-8.
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The writer has left the stream positioned after the last byte written.
        stream.Position = 0
        ' With a Nothing validation handler, XmlSchema.Read throws on a malformed schema instead
        ' of reporting through a callback.
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    ''' <summary>
    ''' Convenience overload that always rebinds the table's column fields as well.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    ''' <summary>
    ''' Both the DataSet field and, optionally, the table's column fields are re-read by name.
    ''' Calling it twice in a row yields the same bindings.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Looks the table up by name. The field is Nothing when no table has that name, and the
        ' cast throws if the table found is not the typed class.
        Me.tableM_HtsSaigaiEkikinMeisai = CType(MyBase.Tables("M_HtsSaigaiEkikinMeisai"), M_HtsSaigaiEkikinMeisaiDataTable)
        ' initTable False is used only where the table has already bound its own columns.
        If (initTable = True) Then
            ' The Nothing check covers the case where the table has been removed or was absent
            ' from loaded XML, so the call does not throw there.
            If (Not (Me.tableM_HtsSaigaiEkikinMeisai) Is Nothing) Then
                Me.tableM_HtsSaigaiEkikinMeisai.InitVars()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets up the DataSet's fixed schema. It runs from the default constructor and
    ''' InitializeDerivedDataSet, each time on an instance that has no typed table yet.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub InitClass()
        ' Setting DataSetName from the constant keeps it in step with the XmlRoot element name
        ' declared on the class.
        Me.DataSetName = TypeDataSetId
        ' An empty prefix means the DataSet element is written without a namespace prefix in XML
        ' output.
        Me.Prefix = ""
        ' With this True, the key constraint and the non-null key columns are enforced on every
        ' add and change.
        Me.EnforceConstraints = True
        ' Goes through the overridden property, so the private field is reset to IncludeSchema
        ' even if InitClass runs again through InitializeDerivedDataSet.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The table's default constructor runs its own InitClass, so the columns, key and column
        ' settings already exist before the table is added.
        Me.tableM_HtsSaigaiEkikinMeisai = New M_HtsSaigaiEkikinMeisaiDataTable()
        ' Adding the table is what gives it a DataSet. From here the table's rows are subject to
        ' this DataSet's EnforceConstraints setting.
        MyBase.Tables.Add(Me.tableM_HtsSaigaiEkikinMeisai)
        ' CaseSensitive is set on the DataSet as well. The table setting in its own InitClass is
        ' what applies to key lookups.
        Me.CaseSensitive = True
    End Sub

    ''' <summary>
    ''' Returning False keeps the designer from writing the table property into form code, alongside
    ''' ShouldSerializeTables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeM_HtsSaigaiEkikinMeisai() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Handles CollectionChanged from both Tables and Relations. Add and Refresh actions are
    ''' ignored.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals matter here. After a removal, the table field must not keep pointing at a
        ' table that is no longer in the collection.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            ' After a removal, the lookup by name finds nothing, so the cached field becomes
            ' Nothing. The typed property then reports the table's absence.
            Me.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Named by the XmlSchemaProvider attribute on the class. It returns a complex type holding one
    ''' wildcard element and makes sure the DataSet schema is present in xs exactly once for
    ''' byte-equal content.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A throwaway instance, built only to read its namespace and schema. It goes through the
        ' full default constructor, including InitClass.
        Dim ds As HtsSaigaiEkikinMeisaiData = New HtsSaigaiEkikinMeisaiData()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' With no MinOccurs or MaxOccurs set, the wildcard keeps its defaults of exactly one
        ' element.
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        ' The wildcard is limited to this DataSet's namespace.
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        ' The sequence becomes the type's content model. Its one item is the wildcard above.
        type.Particle = sequence
        ' Written and re-parsed on every call, so each call compares a freshly built schema
        ' against what xs already holds.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Compares this schema's written bytes with each schema already held in the set under the
        ' same target namespace. When the inner loop ends with s1 at its end, it counts as a match
        ' and the method returns without calling xs.Add, so the same schema is not added to the
        ' set twice.
        If xs.Contains(dsSchema.TargetNamespace) Then
            ' s1 holds this DataSet's schema bytes, and s2 is refilled for each candidate already
            ' in the set.
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            ' The Finally block runs on the early Return inside the loop as well as on normal
            ' exit, so both streams are closed on every path.
            Try
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' Written once before the loop, because every candidate is compared against the
                ' same bytes.
                dsSchema.Write(s1)
                ' Only schemas registered under the same target namespace are candidates. Schemas
                ' under other namespaces are never compared.
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    ' Each enumerated item is cast to XmlSchema before being written out for
                    ' comparison.
                    schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                    ' s2 is emptied before each candidate is written, so bytes from the previous
                    ' candidate cannot remain at its end.
                    s2.SetLength(0)
                    ' Candidate bytes are produced with the same Write method as s1, so equal
                    ' schemas give equal byte streams.
                    schema.Write(s2)
                    ' Equal length is checked first, so schemas of different sizes are skipped
                    ' without reading any bytes.
                    If (s1.Length = s2.Length) Then
                        ' Both streams are rewound because the Write calls left them positioned at
                        ' their ends.
                        s1.Position = 0
                        s2.Position = 0

                        ' The loop stops at the end of s1 or at the first pair of bytes that
                        ' differ. ReadByte moves both positions forward on every test.
                        Do While ((s1.Position <> s1.Length) _
                                    AndAlso (s1.ReadByte = s2.ReadByte))


                        Loop
                        ' Example: with both streams 5 bytes long and the third byte differing,
                        ' the loop reads bytes one to three and stops with s1.Position at 3. Since
                        ' 3 is not 5, the next candidate is tried. When all 5 bytes match,
                        ' Position reaches 5 and the method returns.
                        If (s1.Position = s1.Length) Then
                            ' An equal schema is already in the set, so nothing is added. The
                            ' complex type built above is returned as it is.
                            Return type
                        End If
                    End If

                Loop
            Finally
                ' MemoryStream holds no outside resources, but closing in Finally frees both
                ' streams on every exit path.
                If (Not (s1) Is Nothing) Then
                    s1.Close()
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close()
                End If
            End Try
        End If
        ' Reached when xs has no schema under this namespace or none of them matched byte for
        ' byte. The DataSet schema is registered once here.
        xs.Add(dsSchema)
        ' The same complex type is returned whether or not the schema was added.
        Return type
    End Function

    ''' <summary>
    ''' Signature shared by the four typed row events. The second argument carries the typed row and
    ''' the DataRowAction that triggered the event.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub M_HtsSaigaiEkikinMeisaiRowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsSaigaiEkikinMeisaiRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class M_HtsSaigaiEkikinMeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsSaigaiEkikinMeisaiRow)

        ''' <summary>
        ''' String column, the first part of the three-column key and non-nullable. This field, like
        ''' the other column fields, is set in InitClass and rebound by name in InitVars.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn

        ''' <summary>
        ''' Integer column, second part of the key and non-nullable.
        ''' </summary>
        Private columnNaibuID As Global.System.Data.DataColumn

        ''' <summary>
        ''' Integer column, third part of the key and non-nullable. It is the last value passed to
        ''' Rows.Find.
        ''' </summary>
        Private columnMeisaiID As Global.System.Data.DataColumn

        ''' <summary>
        ''' String column that may hold DBNull. IsHisaiShisanNameNull and SetHisaiShisanNameNull
        ''' work on it.
        ''' </summary>
        Private columnHisaiShisanName As Global.System.Data.DataColumn

        Private columnHisaiShisanAddless As Global.System.Data.DataColumn

        Private columnHisaiShisanSaimoku As Global.System.Data.DataColumn

        ''' <summary>
        ''' String column that may hold DBNull, with its own Is...Null and Set...Null pair.
        ''' </summary>
        Private columnShuzenKoujiName As Global.System.Data.DataColumn

        ''' <summary>
        ''' Date column that may hold DBNull. Its typed getter throws when the value is unset.
        ''' </summary>
        Private columnShuzenDateFrom As Global.System.Data.DataColumn

        ''' <summary>
        ''' Date column, nullable. It is read through a direct Date cast, like ShuzenDateFrom.
        ''' </summary>
        Private columnShuzenDateTo As Global.System.Data.DataColumn

        ''' <summary>
        ''' Decimal column, nullable. It is tenth in column order, directly before
        ''' ToukiSonkinSannyuGaku, which has the same type.
        ''' </summary>
        Private columnShuzenHiyouKingaku As Global.System.Data.DataColumn

        ''' <summary>
        ''' Decimal column, nullable. It is eleventh in column order.
        ''' </summary>
        Private columnToukiSonkinSannyuGaku As Global.System.Data.DataColumn

        ''' <summary>
        ''' Byte-array column, nullable. Its typed getter casts to Byte() and throws on DBNull.
        ''' </summary>
        Private columnRowVersion As Global.System.Data.DataColumn

        ''' <summary>
        ''' String column, nullable, read through NullReplace.NStr.
        ''' </summary>
        Private columnLastUpdateUserID As Global.System.Data.DataColumn

        ''' <summary>
        ''' Date column, nullable. It is the last column in ordinal order.
        ''' </summary>
        Private columnLastUpdateTime As Global.System.Data.DataColumn

        ''' <summary>
        ''' Creates the table with its full column set and key. The DataSet's InitClass, Clone and
        ''' CreateInstance all go through this constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            ' This name must match the lookups in the DataSet's InitVars and deserializing code.
            ' Otherwise the typed field stays Nothing after loading.
            Me.TableName = "M_HtsSaigaiEkikinMeisai"
            ' BeginInit and EndInit around InitClass let the unique constraint be applied after
            ' all columns exist.
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Wraps a table read from a staging DataSet. Only table-level settings are copied and no
        ''' columns are added, so the caller must merge the columns in afterwards, as both callers
        ''' do.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' The parameterless base constructor is used, so this table's InitClass does not run
            ' and the table starts with no columns.
            MyBase.New()
            ' Taking the source's name keeps the later Merge and the name lookup in InitVars
            ' pointing at this table.
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table differs
            ' from its DataSet. Values that match stay inherited from whichever DataSet the new
            ' table joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their names. For example, two CultureInfo objects for
            ' the same culture count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied every time, with no comparison against the
            ' DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Runtime deserialization entry point for the table. The DataSet's binary path depends on
        ''' it having bound the columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base DataTable constructor restores columns, constraints and data from the
            ' serialization info.
            MyBase.New(info, context)
            ' The base constructor restores the columns. The fields are then bound to those
            ' columns by name.
            Me.InitVars()
        End Sub

        ''' <summary>
        ''' Returns the cached column. It is Nothing if InitVars ran on a table whose loaded schema
        ''' lacked this column name, and the row accessors then throw when they read ColumnName.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property JimushoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoID
            End Get
        End Property

        ''' <summary>
        ''' Second key column, returned from the cached field like the other column properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property NaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaibuID
            End Get
        End Property

        ''' <summary>
        ''' Third key column, used for the last value in FindByJimushoIDNaibuIDMeisaiID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property MeisaiIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMeisaiID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property HisaiShisanNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHisaiShisanName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property HisaiShisanAddlessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHisaiShisanAddless
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property HisaiShisanSaimokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHisaiShisanSaimoku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ShuzenKoujiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShuzenKoujiName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ShuzenDateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShuzenDateFrom
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ShuzenDateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShuzenDateTo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ShuzenHiyouKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShuzenHiyouKingaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ToukiSonkinSannyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToukiSonkinSannyuGaku
            End Get
        End Property

        ''' <summary>
        ''' The row's RowVersion and NRowVersion accessors read the column name through this
        ''' property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property LastUpdateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property

        ''' <summary>
        ''' Browsable False keeps the count out of the designer's property grid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count also counts rows marked Deleted until AcceptChanges is called.
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast succeeds because NewRowFromBuilder makes every row of this table an
        ''' M_HtsSaigaiEkikinMeisaiRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsSaigaiEkikinMeisaiRow
            Get
                ' An index outside 0 to Count - 1 throws IndexOutOfRangeException.
                Return CType(Me.Rows(index), M_HtsSaigaiEkikinMeisaiRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised by OnRowChanging after the base event, before the change is applied. An exception
        ''' thrown by a handler propagates out of the operation that caused it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event M_HtsSaigaiEkikinMeisaiRowChanging As M_HtsSaigaiEkikinMeisaiRowChangeEventHandler

        ''' <summary>
        ''' Raised by OnRowChanged after the change is applied, following the base RowChanged event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event M_HtsSaigaiEkikinMeisaiRowChanged As M_HtsSaigaiEkikinMeisaiRowChangeEventHandler

        ''' <summary>
        ''' Raised by OnRowDeleting after the base RowDeleting event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event M_HtsSaigaiEkikinMeisaiRowDeleting As M_HtsSaigaiEkikinMeisaiRowChangeEventHandler

        ''' <summary>
        ''' Raised by OnRowDeleted after the base RowDeleted event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event M_HtsSaigaiEkikinMeisaiRowDeleted As M_HtsSaigaiEkikinMeisaiRowChangeEventHandler

        ''' <summary>
        ''' The row should come from NewM_HtsSaigaiEkikinMeisaiRow. Adding a row that already
        ''' belongs to a table throws instead of adding it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddM_HtsSaigaiEkikinMeisaiRow(ByVal row As M_HtsSaigaiEkikinMeisaiRow)
            ' Key and non-null checks run here, so a row with an unset key column or a duplicate
            ' key is rejected at this point.
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds, fills and adds a row in one call. The Date and Decimal parameters are value
        ''' types, so those columns cannot be left as DBNull through this overload.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddM_HtsSaigaiEkikinMeisaiRow(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal MeisaiID As Integer, ByVal HisaiShisanName As String, ByVal HisaiShisanAddless As String, ByVal HisaiShisanSaimoku As String, ByVal ShuzenKoujiName As String, ByVal ShuzenDateFrom As Date, ByVal ShuzenDateTo As Date, ByVal ShuzenHiyouKingaku As Decimal, ByVal ToukiSonkinSannyuGaku As Decimal, ByVal RowVersion() As Byte, ByVal LastUpdateUserID As String, ByVal LastUpdateTime As Date) As M_HtsSaigaiEkikinMeisaiRow
            ' NewRow returns a detached row whose values are the column defaults. It is not part
            ' of Rows until the Add call below.
            Dim rowM_HtsSaigaiEkikinMeisaiRow As M_HtsSaigaiEkikinMeisaiRow = CType(Me.NewRow, M_HtsSaigaiEkikinMeisaiRow)
            ' ItemArray assigns by position, so this order must match the column order in
            ' InitClass. For example, swapping the two Decimal arguments would store the cost as
            ' the loss amount with no error.
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, MeisaiID, HisaiShisanName, HisaiShisanAddless, HisaiShisanSaimoku, ShuzenKoujiName, ShuzenDateFrom, ShuzenDateTo, ShuzenHiyouKingaku, ToukiSonkinSannyuGaku, RowVersion, LastUpdateUserID, LastUpdateTime}
            ' Values are converted to each column's type here. A value that cannot be converted
            ' throws before the row is added.
            rowM_HtsSaigaiEkikinMeisaiRow.ItemArray = columnValuesArray
            ' The key constraint is checked here. On a duplicate key this throws and the table is
            ' unchanged.
            Me.Rows.Add(rowM_HtsSaigaiEkikinMeisaiRow)
            ' The returned row is already in the table with RowState Added until AcceptChanges is
            ' called.
            Return rowM_HtsSaigaiEkikinMeisaiRow
        End Function

        ''' <summary>
        ''' Key lookup through the primary key. With CaseSensitive True, searching for "a1" does not
        ''' find a row stored under "A1".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function FindByJimushoIDNaibuIDMeisaiID(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal MeisaiID As Integer) As M_HtsSaigaiEkikinMeisaiRow
            ' Returns Nothing when no row has this key. The values must be given in key order:
            ' JimushoID, NaibuID, MeisaiID.
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, MeisaiID}), M_HtsSaigaiEkikinMeisaiRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone creates the copy through CreateInstance, so the cast to the typed
            ' table succeeds.
            Dim cln As M_HtsSaigaiEkikinMeisaiDataTable = CType(MyBase.Clone, M_HtsSaigaiEkikinMeisaiDataTable)
            ' Binds the clone's column fields to its own columns and not to this table's.
            cln.InitVars()
            ' The clone has the same columns and key but no rows.
            Return cln
        End Function

        ''' <summary>
        ''' Without this override the base would create a plain DataTable, and the cast in Clone
        ''' would fail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Base Clone and Copy call this, which is why they return the typed table and not a
            ' plain DataTable.
            Return New M_HtsSaigaiEkikinMeisaiDataTable()
        End Function

        ''' <summary>
        ''' Rebinds every column field by name. A name missing from Columns leaves that field
        ''' Nothing instead of throwing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            ' Each lookup goes through the DataColumnCollection string indexer, which matches
            ' names as they were added in InitClass.
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnMeisaiID = MyBase.Columns("MeisaiID")
            Me.columnHisaiShisanName = MyBase.Columns("HisaiShisanName")
            Me.columnHisaiShisanAddless = MyBase.Columns("HisaiShisanAddless")
            Me.columnHisaiShisanSaimoku = MyBase.Columns("HisaiShisanSaimoku")
            Me.columnShuzenKoujiName = MyBase.Columns("ShuzenKoujiName")
            Me.columnShuzenDateFrom = MyBase.Columns("ShuzenDateFrom")
            Me.columnShuzenDateTo = MyBase.Columns("ShuzenDateTo")
            Me.columnShuzenHiyouKingaku = MyBase.Columns("ShuzenHiyouKingaku")
            Me.columnToukiSonkinSannyuGaku = MyBase.Columns("ToukiSonkinSannyuGaku")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub

        ''' <summary>
        ''' Defines the schema: fourteen columns in fixed order, a composite primary key, non-null
        ''' key columns and case-sensitive comparison.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            ' MappingType.Element writes each column as a child element in XML, not as an
            ' attribute.
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' The order of these Add calls fixes each column's ordinal. ItemArray in
            ' AddM_HtsSaigaiEkikinMeisaiRow assigns by those ordinals.
            MyBase.Columns.Add(Me.columnJimushoID)
            ' Integer column with no default value given, so a new row holds DBNull here until
            ' set.
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnMeisaiID = New Global.System.Data.DataColumn("MeisaiID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeisaiID)
            Me.columnHisaiShisanName = New Global.System.Data.DataColumn("HisaiShisanName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHisaiShisanName)
            Me.columnHisaiShisanAddless = New Global.System.Data.DataColumn("HisaiShisanAddless", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHisaiShisanAddless)
            Me.columnHisaiShisanSaimoku = New Global.System.Data.DataColumn("HisaiShisanSaimoku", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHisaiShisanSaimoku)
            Me.columnShuzenKoujiName = New Global.System.Data.DataColumn("ShuzenKoujiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShuzenKoujiName)
            ' Date columns take their values as Date. The row getters for them cast directly and
            ' do not go through NullReplace.
            Me.columnShuzenDateFrom = New Global.System.Data.DataColumn("ShuzenDateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShuzenDateFrom)
            Me.columnShuzenDateTo = New Global.System.Data.DataColumn("ShuzenDateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShuzenDateTo)
            ' Decimal columns. The typed getters read them through NullReplace.NDec.
            Me.columnShuzenHiyouKingaku = New Global.System.Data.DataColumn("ShuzenHiyouKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShuzenHiyouKingaku)
            Me.columnToukiSonkinSannyuGaku = New Global.System.Data.DataColumn("ToukiSonkinSannyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToukiSonkinSannyuGaku)
            ' RowVersion is stored as a Byte() and compared by the table as an array reference,
            ' not by content.
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            ' The two last-update columns have no constraints and allow DBNull.
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            ' The True argument makes (JimushoID, NaibuID, MeisaiID) the PrimaryKey, which
            ' Rows.Find in FindByJimushoIDNaibuIDMeisaiID relies on. Adding a second row with the
            ' same three values throws a ConstraintException while EnforceConstraints is True.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnMeisaiID}, True))
            ' The three key columns reject DBNull, so each row must have all of them set before it
            ' is added. That is why no Set...Null methods exist for them.
            Me.columnJimushoID.AllowDBNull = False
            ' All three key columns must be non-null, or the key constraint could not identify
            ' each row.
            Me.columnNaibuID.AllowDBNull = False
            Me.columnMeisaiID.AllowDBNull = False
            ' Comparisons on JimushoID, including the key check and Find, are case-sensitive. "a1"
            ' and "A1" count as different offices.
            Me.CaseSensitive = True
        End Sub

        ''' <summary>
        ''' The returned row is detached and every key column is still DBNull. Set JimushoID,
        ''' NaibuID and MeisaiID before passing it to AddM_HtsSaigaiEkikinMeisaiRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewM_HtsSaigaiEkikinMeisaiRow() As M_HtsSaigaiEkikinMeisaiRow
            ' The cast always holds here because NewRow goes through NewRowFromBuilder.
            Return CType(Me.NewRow, M_HtsSaigaiEkikinMeisaiRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' This is what makes NewRow produce M_HtsSaigaiEkikinMeisaiRow. The casts in
            ' NewM_HtsSaigaiEkikinMeisaiRow and AddM_HtsSaigaiEkikinMeisaiRow depend on it.
            Return New M_HtsSaigaiEkikinMeisaiRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base which row class this table's rows are, consistent with NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsSaigaiEkikinMeisaiRow)
        End Function

        ''' <summary>
        ''' Runs for every row change on this table, including adds, edits, commits and rollbacks,
        ''' as given by e.Action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so plain DataTable subscribers see the change before
            ' the typed event. The typed event is raised only when it has at least one handler.
            MyBase.OnRowChanged(e)
            ' The event's backing field is Nothing when there are no subscribers, which avoids
            ' building the event argument object for nothing.
            If (Not (Me.M_HtsSaigaiEkikinMeisaiRowChangedEvent) Is Nothing) Then
                ' e.Row is cast to the typed row, which holds because every row in this table
                ' comes from NewRowFromBuilder.
                RaiseEvent M_HtsSaigaiEkikinMeisaiRowChanged(Me, New M_HtsSaigaiEkikinMeisaiRowChangeEvent(CType(e.Row, M_HtsSaigaiEkikinMeisaiRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Called before a change is applied. The base handler runs first, then the typed one, in
        ''' the same order as OnRowChanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' As in OnRowChanged, the typed argument object is created only when someone is
            ' subscribed.
            If (Not (Me.M_HtsSaigaiEkikinMeisaiRowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsSaigaiEkikinMeisaiRowChanging(Me, New M_HtsSaigaiEkikinMeisaiRowChangeEvent(CType(e.Row, M_HtsSaigaiEkikinMeisaiRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Called after a row is marked Deleted. Reading its column values through the default
        ''' version may throw at this point.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsSaigaiEkikinMeisaiRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsSaigaiEkikinMeisaiRowDeleted(Me, New M_HtsSaigaiEkikinMeisaiRowChangeEvent(CType(e.Row, M_HtsSaigaiEkikinMeisaiRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Called before the deletion takes effect, so handlers can still read the row's current
        ''' values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsSaigaiEkikinMeisaiRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsSaigaiEkikinMeisaiRowDeleting(Me, New M_HtsSaigaiEkikinMeisaiRowChangeEvent(CType(e.Row, M_HtsSaigaiEkikinMeisaiRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove deletes the row and accepts that change at once, so no Deleted row is left
        ''' behind to record the removal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemoveM_HtsSaigaiEkikinMeisaiRow(ByVal row As M_HtsSaigaiEkikinMeisaiRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Named by the XmlSchemaProvider attribute on the table class. It describes the table's
        ''' XML content as two wildcards plus fixed attributes, and registers the DataSet schema in
        ''' xs once.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A full DataSet instance is created only to read its namespace and schema.
            Dim ds As HtsSaigaiEkikinMeisaiData = New HtsSaigaiEkikinMeisaiData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' The first wildcard accepts zero or more elements from the XML Schema namespace and validates
            ' them laxly.
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue as MaxOccurs means the first wildcard has no upper bound on
            ' repetitions.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires one diffgram element, so the table content can carry
            ' row states in diffgram form.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with MaxOccurs left at its default of 1 requires exactly one element.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed attributes put the DataSet namespace and the typed table name into the
            ' schema type.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' Fixed to this table class's name, so schema consumers can identify which typed table
            ' the content belongs to.
            attribute2.FixedValue = "M_HtsSaigaiEkikinMeisaiDataTable"
            type.Attributes.Add(attribute2)
            ' The two-wildcard sequence becomes the complex type's content model.
            type.Particle = sequence
            ' The DataSet schema, not a table-only schema, is what gets registered in xs.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Uses the same duplicate check as GetTypedDataSetSchema: if an equal schema already
            ' sits under this namespace, the complex type is returned and the set is left
            ' unchanged.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' Same comparison buffers as in GetTypedDataSetSchema: s1 for this schema, s2
                ' refilled for each candidate.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        ' Emptied before each write so a shorter candidate is not compared with
                        ' bytes left over from a longer one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A length mismatch skips the byte loop.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' As in the DataSet version, reaching the end of s1 counts as a match
                            ' and returns without touching xs.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' Runs on the early return as well as on normal exit.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' No byte-equal schema was found under this namespace, so the DataSet schema is added
            ' here.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class M_HtsSaigaiEkikinMeisaiRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The owning table, cast once at construction. Every accessor reads column names through
        ''' it.
        ''' </summary>
        Private tableM_HtsSaigaiEkikinMeisai As M_HtsSaigaiEkikinMeisaiDataTable

        ''' <summary>
        ''' Friend so rows are created only through the table's NewRowFromBuilder, which passes the
        ''' builder that ties the row to that table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The builder attaches the row to its table, so Me.Table is available on the next
            ' line.
            MyBase.New(rb)
            ' Every accessor reads column names through this cached table. The table's column
            ' fields must therefore be bound before any property is read.
            Me.tableM_HtsSaigaiEkikinMeisai = CType(Me.Table, M_HtsSaigaiEkikinMeisaiDataTable)
        End Sub

        ''' <summary>
        ''' Untyped accessor. It returns whatever the column holds, DBNull included, without
        ''' conversion, and its setter accepts DBNull. Each N-prefixed property below works the same
        ''' way for its column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiEkikinMeisai.JimushoIDColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsSaigaiEkikinMeisai.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed key accessor. Unlike the non-key string getters, it does not convert an
        ''' InvalidCastException into a StrongTypingException.
        ''' </summary>
        Public Property JimushoID() As String
            Get
                ' The value is passed through NullReplace.NStr. This getter has no try block, so
                ' any exception from it reaches the caller unchanged.
                Return NullReplace.NStr(Me(Me.tableM_HtsSaigaiEkikinMeisai.JimushoIDColumn.ColumnName))
            End Get
            Set(value As String)
                ' Writing a key column on a row that is already added re-checks the unique
                ' constraint, so a value that would duplicate another row's key throws.
                Me(Me.tableM_HtsSaigaiEkikinMeisai.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to the second key column, with no NullReplace conversion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiEkikinMeisai.NaibuIDColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsSaigaiEkikinMeisai.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Second key column, read through NullReplace.NInt like MeisaiID.
        ''' </summary>
        Public Property NaibuID() As Integer
            Get
                ' Goes through NullReplace.NInt. The column rejects DBNull once the row is added.
                Return NullReplace.NInt(Me(Me.tableM_HtsSaigaiEkikinMeisai.NaibuIDColumn.ColumnName))
            End Get
            Set(value As Integer)
                ' The Integer is boxed and stored. Changing it on an added row re-checks the
                ' three-column key.
                Me(Me.tableM_HtsSaigaiEkikinMeisai.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NMeisaiID() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiEkikinMeisai.MeisaiIDColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsSaigaiEkikinMeisai.MeisaiIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Third key column. It has no try block, so any exception from NullReplace.NInt reaches
        ''' the caller unchanged.
        ''' </summary>
        Public Property MeisaiID() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableM_HtsSaigaiEkikinMeisai.MeisaiIDColumn.ColumnName))
            End Get
            Set(value As Integer)
                ' Changing MeisaiID on an added row can collide with another row's key and throw.
                Me(Me.tableM_HtsSaigaiEkikinMeisai.MeisaiIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NHisaiShisanName() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiEkikinMeisai.HisaiShisanNameColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsSaigaiEkikinMeisai.HisaiShisanNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed string accessor. IsHisaiShisanNameNull tells whether the column actually holds
        ''' DBNull, whatever NStr returns for it.
        ''' </summary>
        Public Property HisaiShisanName() As String
            Get
                Try
                    ' An InvalidCastException from the conversion is rethrown as a
                    ' StrongTypingException naming the table and column. Other exceptions pass
                    ' through.
                    Return NullReplace.NStr(Me(Me.tableM_HtsSaigaiEkikinMeisai.HisaiShisanNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The caught exception is kept as InnerException, so the original cast failure
                    ' can still be inspected.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiEkikinMeisai' にある列 'HisaiShisanName' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableM_HtsSaigaiEkikinMeisai.HisaiShisanNameColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NHisaiShisanAddless() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiEkikinMeisai.HisaiShisanAddlessColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsSaigaiEkikinMeisai.HisaiShisanAddlessColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as HisaiShisanName: a NullReplace.NStr read with InvalidCastException
        ''' wrapped.
        ''' </summary>
        Public Property HisaiShisanAddless() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_HtsSaigaiEkikinMeisai.HisaiShisanAddlessColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiEkikinMeisai' にある列 'HisaiShisanAddless' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableM_HtsSaigaiEkikinMeisai.HisaiShisanAddlessColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NHisaiShisanSaimoku() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiEkikinMeisai.HisaiShisanSaimokuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsSaigaiEkikinMeisai.HisaiShisanSaimokuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Same string pattern as the other nullable text columns. SetHisaiShisanSaimokuNull is the
        ''' only way to store DBNull through the typed API.
        ''' </summary>
        Public Property HisaiShisanSaimoku() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_HtsSaigaiEkikinMeisai.HisaiShisanSaimokuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiEkikinMeisai' にある列 'HisaiShisanSaimoku' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableM_HtsSaigaiEkikinMeisai.HisaiShisanSaimokuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NShuzenKoujiName() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiEkikinMeisai.ShuzenKoujiNameColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsSaigaiEkikinMeisai.ShuzenKoujiNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Same string pattern, wrapping InvalidCastException into StrongTypingException with this
        ''' column's name.
        ''' </summary>
        Public Property ShuzenKoujiName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_HtsSaigaiEkikinMeisai.ShuzenKoujiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiEkikinMeisai' にある列 'ShuzenKoujiName' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableM_HtsSaigaiEkikinMeisai.ShuzenKoujiNameColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NShuzenDateFrom() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiEkikinMeisai.ShuzenDateFromColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsSaigaiEkikinMeisai.ShuzenDateFromColumn.ColumnName) = value
            End Set
        End Property

        Public Property ShuzenDateFrom() As Date
            Get
                Try
                    ' A DBNull value cannot be cast to Date and throws, which surfaces here as a
                    ' StrongTypingException. Check IsShuzenDateFromNull first when the value may
                    ' be unset.
                    Return CType(Me(Me.tableM_HtsSaigaiEkikinMeisai.ShuzenDateFromColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiEkikinMeisai' にある列 'ShuzenDateFrom' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Date)
                ' The Date is stored as it is. There is no typed way to clear it except
                ' SetShuzenDateFromNull.
                Me(Me.tableM_HtsSaigaiEkikinMeisai.ShuzenDateFromColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NShuzenDateTo() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiEkikinMeisai.ShuzenDateToColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsSaigaiEkikinMeisai.ShuzenDateToColumn.ColumnName) = value
            End Set
        End Property

        Public Property ShuzenDateTo() As Date
            Get
                Try
                    ' A DBNull value throws here, as in ShuzenDateFrom. Check IsShuzenDateToNull
                    ' first.
                    Return CType(Me(Me.tableM_HtsSaigaiEkikinMeisai.ShuzenDateToColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiEkikinMeisai' にある列 'ShuzenDateTo' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Date)
                ' Nothing relates this value to ShuzenDateFrom, so an end date earlier than the
                ' start date is stored without complaint.
                Me(Me.tableM_HtsSaigaiEkikinMeisai.ShuzenDateToColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NShuzenHiyouKingaku() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiEkikinMeisai.ShuzenHiyouKingakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsSaigaiEkikinMeisai.ShuzenHiyouKingakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property ShuzenHiyouKingaku() As Decimal
            Get
                Try
                    ' The value is passed through NullReplace.NDec. Only an InvalidCastException
                    ' is turned into a StrongTypingException.
                    Return NullReplace.NDec(Me(Me.tableM_HtsSaigaiEkikinMeisai.ShuzenHiyouKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiEkikinMeisai' にある列 'ShuzenHiyouKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsSaigaiEkikinMeisai.ShuzenHiyouKingakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NToukiSonkinSannyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiEkikinMeisai.ToukiSonkinSannyuGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsSaigaiEkikinMeisai.ToukiSonkinSannyuGakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Same Decimal pattern as ShuzenHiyouKingaku, read through NullReplace.NDec.
        ''' </summary>
        Public Property ToukiSonkinSannyuGaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsSaigaiEkikinMeisai.ToukiSonkinSannyuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiEkikinMeisai' にある列 'ToukiSonkinSannyuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                ' The value is stored in the eleventh column. In AddM_HtsSaigaiEkikinMeisaiRow it
                ' must be the second of the two Decimal arguments.
                Me(Me.tableM_HtsSaigaiEkikinMeisai.ToukiSonkinSannyuGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiEkikinMeisai.RowVersionColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsSaigaiEkikinMeisai.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Property RowVersion() As Byte()
            Get
                Try
                    ' A DBNull value cannot be cast to Byte() and throws. Use IsRowVersionNull to
                    ' tell an unset version apart.
                    Return CType(Me(Me.tableM_HtsSaigaiEkikinMeisai.RowVersionColumn.ColumnName), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiEkikinMeisai' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Byte())
                ' The array is stored in a Byte() column. Reading it back through the typed getter
                ' casts it to Byte() again.
                Me(Me.tableM_HtsSaigaiEkikinMeisai.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiEkikinMeisai.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsSaigaiEkikinMeisai.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Same string pattern as the other nullable text columns.
        ''' </summary>
        Public Property LastUpdateUserID() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_HtsSaigaiEkikinMeisai.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiEkikinMeisai' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableM_HtsSaigaiEkikinMeisai.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiEkikinMeisai.LastUpdateTimeColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsSaigaiEkikinMeisai.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Property LastUpdateTime() As Date
            Get
                Try
                    ' A DBNull value throws here. Check IsLastUpdateTimeNull before reading when
                    ' the row may not have been saved.
                    Return CType(Me(Me.tableM_HtsSaigaiEkikinMeisai.LastUpdateTimeColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiEkikinMeisai' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Date)
                ' The column has no constraint, so any Date is accepted.
                Me(Me.tableM_HtsSaigaiEkikinMeisai.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns True only for DBNull. An empty string stored in the column counts as not null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsHisaiShisanNameNull() As Boolean
            ' DataRow.IsNull looks the column up by name, so it depends on the table's column
            ' fields having been bound.
            Return Me.IsNull(Me.tableM_HtsSaigaiEkikinMeisai.HisaiShisanNameColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetHisaiShisanNameNull()
            ' Writes DBNull directly. The matching Is...Null method will then return True.
            Me(Me.tableM_HtsSaigaiEkikinMeisai.HisaiShisanNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsHisaiShisanAddlessNull() As Boolean
            ' Only the nullable, non-key columns get Is...Null and Set...Null pairs, in the same
            ' form as this one.
            Return Me.IsNull(Me.tableM_HtsSaigaiEkikinMeisai.HisaiShisanAddlessColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetHisaiShisanAddlessNull()
            Me(Me.tableM_HtsSaigaiEkikinMeisai.HisaiShisanAddlessColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsHisaiShisanSaimokuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiEkikinMeisai.HisaiShisanSaimokuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetHisaiShisanSaimokuNull()
            Me(Me.tableM_HtsSaigaiEkikinMeisai.HisaiShisanSaimokuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsShuzenKoujiNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiEkikinMeisai.ShuzenKoujiNameColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetShuzenKoujiNameNull()
            Me(Me.tableM_HtsSaigaiEkikinMeisai.ShuzenKoujiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsShuzenDateFromNull() As Boolean
            ' Call this before reading ShuzenDateFrom. The typed getter throws on DBNull, while
            ' this check does not.
            Return Me.IsNull(Me.tableM_HtsSaigaiEkikinMeisai.ShuzenDateFromColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetShuzenDateFromNull()
            ' Once this runs, reading ShuzenDateFrom throws until a Date is stored again.
            Me(Me.tableM_HtsSaigaiEkikinMeisai.ShuzenDateFromColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsShuzenDateToNull() As Boolean
            ' Guards the ShuzenDateTo getter, which throws on DBNull.
            Return Me.IsNull(Me.tableM_HtsSaigaiEkikinMeisai.ShuzenDateToColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetShuzenDateToNull()
            Me(Me.tableM_HtsSaigaiEkikinMeisai.ShuzenDateToColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsShuzenHiyouKingakuNull() As Boolean
            ' Tells a stored DBNull apart from any value NullReplace.NDec returns for it.
            Return Me.IsNull(Me.tableM_HtsSaigaiEkikinMeisai.ShuzenHiyouKingakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetShuzenHiyouKingakuNull()
            Me(Me.tableM_HtsSaigaiEkikinMeisai.ShuzenHiyouKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsToukiSonkinSannyuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiEkikinMeisai.ToukiSonkinSannyuGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetToukiSonkinSannyuGakuNull()
            Me(Me.tableM_HtsSaigaiEkikinMeisai.ToukiSonkinSannyuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsRowVersionNull() As Boolean
            ' Guards the RowVersion getter, whose Byte() cast fails on DBNull.
            Return Me.IsNull(Me.tableM_HtsSaigaiEkikinMeisai.RowVersionColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetRowVersionNull()
            ' After this, NRowVersion returns DBNull and RowVersion throws StrongTypingException.
            Me(Me.tableM_HtsSaigaiEkikinMeisai.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiEkikinMeisai.LastUpdateUserIDColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsSaigaiEkikinMeisai.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsLastUpdateTimeNull() As Boolean
            ' Guards the LastUpdateTime getter, which throws on DBNull.
            Return Me.IsNull(Me.tableM_HtsSaigaiEkikinMeisai.LastUpdateTimeColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsSaigaiEkikinMeisai.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Class M_HtsSaigaiEkikinMeisaiRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' The row the event refers to, as passed by the table's OnRow... overrides.
        ''' </summary>
        Private eventRow As M_HtsSaigaiEkikinMeisaiRow

        ''' <summary>
        ''' The DataRowAction taken from the base event arguments, for example Add, Change, Delete
        ''' or Commit.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Built by the table's OnRow... overrides only when a typed handler is subscribed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New(ByVal row As M_HtsSaigaiEkikinMeisaiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            ' Holds a reference to the changed row, so handlers see its current values, not a
            ' snapshot.
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' For a Deleted event the row is already marked Deleted, so reading its current values may
        ''' throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Row() As M_HtsSaigaiEkikinMeisaiRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Lets a handler tell an add from an edit or a delete when one handler is attached to
        ''' several of the typed events.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
End Namespace

' Keeps the rows of the single table M_HtsB06x01KobetsuMeisai in a DataSet subclass and gives them
' typed access. The outer class owns the table. The nested table class defines sixteen columns and
' a three-column primary key. The row class wraps each cell in a pair of properties, one raw
' Object and one typed, and the event-args class carries a row and its action to the table's four
' row events. The cached table and column fields are set by InitClass on construction and rebound
' by InitVars after cloning, XML reading and table removal; every typed accessor reads through
' those fields. Two shared schema methods add the dataset schema to a schema set unless an
' identical copy is already there.
Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("HtsB06x01KobetsuMeisaiData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class HtsB06x01KobetsuMeisaiData
    Inherits Global.System.Data.DataSet

    '型付DataSet名
    Public Const TypeDataSetId As String = "HtsB06x01KobetsuMeisaiData"

    ''' <summary>
    ''' Cached reference to the typed table. InitClass sets it, and InitVars rebinds it by table
    ''' name. When no table of that name is in Tables, InitVars leaves it Nothing, so the
    ''' M_HtsB06x01KobetsuMeisai property can return Nothing after the table has been removed.
    ''' </summary>
    Private tableM_HtsB06x01KobetsuMeisai As M_HtsB06x01KobetsuMeisaiDataTable

    ''' <summary>
    ''' Backing field for the overridden SchemaSerializationMode. It starts as IncludeSchema, which
    ''' makes the constructor and ReadXmlSerializable rebuild the typed table from the embedded
    ''' schema. Clone copies it, so an ExcludeSchema setting survives cloning.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Sub New()
        MyBase.New()
        ' BeginInit and EndInit bracket the schema build, so the table is created and added while
        ' the dataset is initializing; InitClass must run between them.
        Me.BeginInit()
        Me.InitClass()
        ' The handler is attached only after InitClass, so adding the table there never reaches
        ' SchemaChanged. One handler watches both collections, and a removal from either one
        ' triggers a rebind of the cached field.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passing False asks the base not to build the schema itself. The branches below decide
        ' whether the tables come from binary state or are rebuilt from the XmlSchema entry.
        MyBase.New(info, context, False)
        ' In the binary format the base has already restored the tables. Each typed table ran its
        ' own deserialization constructor, which binds its columns, so InitVars(False) rebinds
        ' only the table field and the method returns without reading XmlSchema.
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            ' The handlers are attached after the tables exist, so restoring them did not trigger
            ' SchemaChanged.
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' On the XML path the schema travels as a string under the key XmlSchema, and the rows are
        ' read from the info afterwards.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        ' With IncludeSchema the schema is first parsed into a scratch DataSet. The table placed
        ' in this dataset is therefore the typed class, not a plain DataTable built by
        ' ReadXmlSchema.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' Nothing is added when the schema has no table of this name. Otherwise the typed
            ' table is created with its table-level settings but no columns, and the Merge below
            ' adds those columns through MissingSchemaAction.Add.
            If (Not (ds.Tables("M_HtsB06x01KobetsuMeisai")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB06x01KobetsuMeisaiDataTable(ds.Tables("M_HtsB06x01KobetsuMeisai")))
            End If
            ' Dataset-level name, prefix, namespace, locale, case rule and constraint flag are
            ' copied from the scratch schema before merging. The merge then runs against the same
            ' settings the serialized dataset had.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with preserveChanges False copies the columns, constraints and any further
            ' tables of the scratch schema into this dataset; schema items already present are
            ' kept.
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            ' Binds the table field and, through the table's InitVars, every column field to the
            ' columns Merge just created. Without this step the typed row properties would reach
            ' Nothing column fields.
            Me.InitVars()
        Else
            ' With ExcludeSchema the schema string is read straight into this dataset.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' The row data is loaded only after the schema exists, because GetSerializationData fills
        ' tables that are already defined.
        Me.GetSerializationData(info, context)
        ' The handlers are attached last, so the schema construction above never reached
        ' SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property M_HtsB06x01KobetsuMeisai() As M_HtsB06x01KobetsuMeisaiDataTable
        Get
            ' Returns the cached field rather than looking the table up, so the result reflects
            ' the last InitClass, InitVars or SchemaChanged call.
            Return Me.tableM_HtsB06x01KobetsuMeisai
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.BrowsableAttribute(True), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
            ' The value is only stored here. The base DataSet reads it through this overridden
            ' property when it serializes, and Clone copies it to the new instance.
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            ' Shadows the base property so that designer serialization treats it as Hidden. It
            ' returns the same base collection, so callers still see every table.
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            ' Returns the base relation collection unchanged. Its only purpose is to mark it
            ' Hidden for designer serialization.
            Return MyBase.Relations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' The base DataSet calls this hook when it needs the typed schema built on this instance.
        ' It repeats the constructor's InitClass inside BeginInit and EndInit, but does not attach
        ' SchemaChanged.
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base copy creates an instance of this type that has the copied schema but no rows.
        ' InitVars rebinds the table and column fields of cln to the tables cln itself holds, so
        ' the typed accessors of the clone read the clone's own tables.
        Dim cln As HtsB06x01KobetsuMeisaiData = CType(MyBase.Clone, HtsB06x01KobetsuMeisaiData)
        cln.InitVars()
        ' The mode lives in a field of this subclass, so it must be copied by hand. A clone of a
        ' dataset set to ExcludeSchema therefore stays ExcludeSchema.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False tells component-model serialization not to persist the Tables
        ' collection. InitClass recreates the table whenever an instance is constructed.
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' The same applies to Relations; InitClass defines no relations.
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' Reached through XML serialization. The mode is detected from the content at the reader's
        ' current position before anything is consumed.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset empties the dataset and removes the table the constructor built. The table
            ' re-added below from the input therefore does not clash with an existing table of the
            ' same name.
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' The whole content, schema and rows together, is read into a scratch DataSet. The
            ' typed table is then created from that table, and Merge copies columns and rows
            ' across.
            ds.ReadXml(reader)
            If (Not (ds.Tables("M_HtsB06x01KobetsuMeisai")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB06x01KobetsuMeisaiDataTable(ds.Tables("M_HtsB06x01KobetsuMeisai")))
            End If
            ' The scratch dataset's settings are copied before Merge, in the same order as in the
            ' deserialization constructor.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            ' Binds the table field and every column field to the table and columns that Merge
            ' produced.
            Me.InitVars()
        Else
            ' With ExcludeSchema the data is read into the existing typed table, whose columns
            ' InitClass already created. InitVars then refreshes the cached fields in case reading
            ' changed the schema.
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        ' Nothing as the encoding lets XmlTextWriter use its default encoding. The schema is
        ' written from the current tables, so it describes all sixteen columns and the key.
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinds the stream before reading. The writer left the position at the end, and reading
        ' from there would find no schema.
        stream.Position = 0
        ' The schema is read back as an XmlSchema object, which the two shared schema methods
        ' compare with the schemas already in a schema set.
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Friend Overloads Sub InitVars()
        ' Parameterless form used after cloning, reading and table removal. It rebinds the table
        ' field and also the table's column fields.
        Me.InitVars(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Tables(name) yields Nothing when no table of that name exists, and the field then
        ' becomes Nothing; the guard below skips the column binding in that case. If a table of
        ' that name exists but is a plain DataTable, the CType raises InvalidCastException.
        Me.tableM_HtsB06x01KobetsuMeisai = CType(MyBase.Tables("M_HtsB06x01KobetsuMeisai"), M_HtsB06x01KobetsuMeisaiDataTable)
        ' Only the binary deserialization constructor passes False. There, the table's own
        ' deserialization constructor has already bound its columns.
        If (initTable = True) Then
            If (Not (Me.tableM_HtsB06x01KobetsuMeisai) Is Nothing) Then
                Me.tableM_HtsB06x01KobetsuMeisai.InitVars()
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub InitClass()
        ' The dataset name comes from TypeDataSetId, so serialized XML uses it as the root element
        ' name.
        Me.DataSetName = TypeDataSetId
        Me.Prefix = ""
        ' With EnforceConstraints True, adding a row checks the three-column key defined in the
        ' table's InitClass. A second row with the same JimushoID, NaibuID and MeisaiID raises
        ' ConstraintException when it is added.
        Me.EnforceConstraints = True
        ' Goes through the overridden property, so the field ends as IncludeSchema even if it had
        ' been changed before InitializeDerivedDataSet ran.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The table's parameterless constructor builds all sixteen columns and the key before the
        ' table is added here.
        Me.tableM_HtsB06x01KobetsuMeisai = New M_HtsB06x01KobetsuMeisaiDataTable()
        MyBase.Tables.Add(Me.tableM_HtsB06x01KobetsuMeisai)
        ' CaseSensitive True makes the key check and Find compare JimushoID by exact case, so
        ' "A01" and "a01" are two different keys.
        Me.CaseSensitive = True
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeM_HtsB06x01KobetsuMeisai() As Boolean
        ' Located by name through the ShouldSerialize<PropertyName> convention for the
        ' M_HtsB06x01KobetsuMeisai property. Returning False keeps component-model serialization
        ' from writing that property.
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals are acted on. After a table or relation is removed, InitVars rebinds the
        ' field, which sets it to Nothing when the removed item was this table. Additions are
        ' bound by the InitVars calls in the cloning and reading paths.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A throwaway instance supplies the namespace and the schema of a freshly built typed
        ' dataset.
        Dim ds As HtsB06x01KobetsuMeisaiData = New HtsB06x01KobetsuMeisaiData()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' The returned complex type is a sequence holding one xs:any in the dataset namespace.
        ' Element content is thereby referred to the dataset schema that this method makes sure is
        ' present in xs.
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' The schema is added only when xs does not already hold a byte-identical schema for the
        ' same target namespace. Each existing schema for that namespace is written to s2 and
        ' compared with dsSchema, which is serialized once into s1.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                ' Enumerates only the schemas registered under dsSchema's target namespace.
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                    ' SetLength(0) discards the previous candidate, so each comparison sees only
                    ' the current schema. A length mismatch skips the byte comparison altogether.
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        ' Both streams are rewound because each Write left its position at the
                        ' end.
                        s2.Position = 0

                        ' Reads both streams in step until s1 is exhausted or a pair of bytes
                        ' differs. Example: two 400-byte streams that differ at the 120th byte
                        ' stop with s1.Position at 120, not 400, so that candidate is rejected.
                        ' Identical streams stop at 400, and the existing schema is kept.
                        Do While ((s1.Position <> s1.Length) _
                                    AndAlso (s1.ReadByte = s2.ReadByte))


                        Loop
                        If (s1.Position = s1.Length) Then
                            ' A return inside Try still runs Finally, so both streams are closed
                            ' on this path as well.
                            Return type
                        End If
                    End If

                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close()
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close()
                End If
            End Try
        End If
        ' Reached when xs has no schema for the namespace, or none that matches byte for byte;
        ' dsSchema is then added to the set.
        xs.Add(dsSchema)
        Return type
    End Function

    ''' <summary>
    ''' Signature shared by the table's four row events. The arguments carry the typed row and the
    ''' DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub M_HtsB06x01KobetsuMeisaiRowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsB06x01KobetsuMeisaiRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class M_HtsB06x01KobetsuMeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB06x01KobetsuMeisaiRow)

        ''' <summary>
        ''' The column fields are cached references. InitClass sets them when the table is built,
        ''' and InitVars rebinds them by column name. Every typed row property reaches its cell
        ''' through one of these fields' ColumnName.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn

        Private columnNaibuID As Global.System.Data.DataColumn

        Private columnMeisaiID As Global.System.Data.DataColumn

        Private columnShotokuKbn As Global.System.Data.DataColumn

        Private columnMeigaraName As Global.System.Data.DataColumn

        Private columnShunyuKin As Global.System.Data.DataColumn

        Private columnKazeiShotokuZei As Global.System.Data.DataColumn

        Private columnCalcBasicTsuki As Global.System.Data.DataColumn

        Private columnGamponShoyuTsuki As Global.System.Data.DataColumn

        Private columnShoyuKikanRate As Global.System.Data.DataColumn

        Private columnKojoShotokuZei As Global.System.Data.DataColumn

        Private columnKojoShotokuZeiKbn As Global.System.Data.DataColumn

        Private columnInyoKbn As Global.System.Data.DataColumn

        ''' <summary>
        ''' RowVersion holds Byte() values, which the typed getter casts directly instead of passing
        ''' through a NullReplace helper.
        ''' </summary>
        Private columnRowVersion As Global.System.Data.DataColumn

        Private columnLastUpdateUserID As Global.System.Data.DataColumn

        Private columnLastUpdateTime As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            ' TableName is set before InitClass, and it is the name the dataset looks up in
            ' InitVars and in its reading paths.
            Me.TableName = "M_HtsB06x01KobetsuMeisai"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when the source table
            ' overrides its dataset's value. Otherwise they keep following the dataset this table
            ' joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name through ToString, for example "en-US" against
            ' "fr-FR".
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            ' MinimumCapacity carries over the number of rows the source table preallocates.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base restores columns and rows from the serialized state. InitVars then binds
            ' the column fields, which are set by InitClass on the other constructor paths.
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property JimushoIDColumn() As Global.System.Data.DataColumn
            Get
                ' Each column accessor returns its cached field, so it is Nothing if InitVars ran
                ' on a table that lacks that column.
                Return Me.columnJimushoID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property NaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaibuID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property MeisaiIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMeisaiID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ShotokuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuKbn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property MeigaraNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMeigaraName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ShunyuKinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShunyuKin
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KazeiShotokuZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShotokuZei
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property CalcBasicTsukiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCalcBasicTsuki
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property GamponShoyuTsukiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGamponShoyuTsuki
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ShoyuKikanRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShoyuKikanRate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KojoShotokuZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoShotokuZei
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KojoShotokuZeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoShotokuZeiKbn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property InyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInyoKbn
            End Get
        End Property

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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                ' Same as Rows.Count, so rows marked Deleted are still counted until their changes
                ' are accepted.
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsB06x01KobetsuMeisaiRow
            Get
                ' Indexes Rows directly. An index outside 0 to Count-1 raises from Rows. The cast
                ' holds because rows of this table are created by NewRowFromBuilder.
                Return CType(Me.Rows(index), M_HtsB06x01KobetsuMeisaiRow)
            End Get
        End Property

        ''' <summary>
        ''' These four events are the typed counterparts of RowChanging, RowChanged, RowDeleting and
        ''' RowDeleted. The overrides further down raise them after the base events.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event M_HtsB06x01KobetsuMeisaiRowChanging As M_HtsB06x01KobetsuMeisaiRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event M_HtsB06x01KobetsuMeisaiRowChanged As M_HtsB06x01KobetsuMeisaiRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event M_HtsB06x01KobetsuMeisaiRowDeleting As M_HtsB06x01KobetsuMeisaiRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event M_HtsB06x01KobetsuMeisaiRowDeleted As M_HtsB06x01KobetsuMeisaiRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddM_HtsB06x01KobetsuMeisaiRow(ByVal row As M_HtsB06x01KobetsuMeisaiRow)
            ' Adds a row built elsewhere, for example by NewM_HtsB06x01KobetsuMeisaiRow. A
            ' duplicate key raises here, as in the other overload.
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddM_HtsB06x01KobetsuMeisaiRow(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal MeisaiID As Integer, ByVal ShotokuKbn As String, ByVal MeigaraName As String, ByVal ShunyuKin As Decimal, ByVal KazeiShotokuZei As Decimal, ByVal CalcBasicTsuki As Integer, ByVal GamponShoyuTsuki As Integer, ByVal ShoyuKikanRate As Decimal, ByVal KojoShotokuZei As Decimal, ByVal KojoShotokuZeiKbn As Boolean, ByVal InyoKbn As String, ByVal RowVersion() As Byte, ByVal LastUpdateUserID As String, ByVal LastUpdateTime As Date) As M_HtsB06x01KobetsuMeisaiRow
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row holds.
            Dim rowM_HtsB06x01KobetsuMeisaiRow As M_HtsB06x01KobetsuMeisaiRow = CType(Me.NewRow, M_HtsB06x01KobetsuMeisaiRow)
            ' Values are assigned by position, so this array must follow the column order of
            ' InitClass: JimushoID at index 0 through LastUpdateTime at index 15, with RowVersion
            ' at 13. Reordering columns in InitClass without changing this array would put values
            ' into the wrong cells.
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, MeisaiID, ShotokuKbn, MeigaraName, ShunyuKin, KazeiShotokuZei, CalcBasicTsuki, GamponShoyuTsuki, ShoyuKikanRate, KojoShotokuZei, KojoShotokuZeiKbn, InyoKbn, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsB06x01KobetsuMeisaiRow.ItemArray = columnValuesArray
            ' The key constraint is checked here. The row is returned already attached to the
            ' table.
            Me.Rows.Add(rowM_HtsB06x01KobetsuMeisaiRow)
            Return rowM_HtsB06x01KobetsuMeisaiRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function FindByJimushoIDNaibuIDMeisaiID(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal MeisaiID As Integer) As M_HtsB06x01KobetsuMeisaiRow
            ' Find uses the primary key set by the UniqueConstraint in InitClass, with the values
            ' in key order JimushoID, NaibuID, MeisaiID. For example ("J1", 3, 7) returns that
            ' row, or Nothing when no row has that key. The string part is compared
            ' case-sensitively.
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, MeisaiID}), M_HtsB06x01KobetsuMeisaiRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base clone builds a new instance through CreateInstance and copies the schema
            ' into it. InitVars then binds the clone's column fields to the clone's own columns.
            Dim cln As M_HtsB06x01KobetsuMeisaiDataTable = CType(MyBase.Clone, M_HtsB06x01KobetsuMeisaiDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets the base cloning produce this typed class instead of a plain DataTable.
            Return New M_HtsB06x01KobetsuMeisaiDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            ' Looks each column up by name. A missing column leaves its field Nothing, and every
            ' typed row property that uses that field then fails with NullReferenceException.
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnMeisaiID = MyBase.Columns("MeisaiID")
            Me.columnShotokuKbn = MyBase.Columns("ShotokuKbn")
            Me.columnMeigaraName = MyBase.Columns("MeigaraName")
            Me.columnShunyuKin = MyBase.Columns("ShunyuKin")
            Me.columnKazeiShotokuZei = MyBase.Columns("KazeiShotokuZei")
            Me.columnCalcBasicTsuki = MyBase.Columns("CalcBasicTsuki")
            Me.columnGamponShoyuTsuki = MyBase.Columns("GamponShoyuTsuki")
            Me.columnShoyuKikanRate = MyBase.Columns("ShoyuKikanRate")
            Me.columnKojoShotokuZei = MyBase.Columns("KojoShotokuZei")
            Me.columnKojoShotokuZeiKbn = MyBase.Columns("KojoShotokuZeiKbn")
            Me.columnInyoKbn = MyBase.Columns("InyoKbn")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            ' Columns are added in the order that the ItemArray of AddM_HtsB06x01KobetsuMeisaiRow
            ' depends on. Each column maps to an XML element, and none has a default expression.
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnMeisaiID = New Global.System.Data.DataColumn("MeisaiID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeisaiID)
            Me.columnShotokuKbn = New Global.System.Data.DataColumn("ShotokuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShotokuKbn)
            Me.columnMeigaraName = New Global.System.Data.DataColumn("MeigaraName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeigaraName)
            Me.columnShunyuKin = New Global.System.Data.DataColumn("ShunyuKin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShunyuKin)
            Me.columnKazeiShotokuZei = New Global.System.Data.DataColumn("KazeiShotokuZei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShotokuZei)
            Me.columnCalcBasicTsuki = New Global.System.Data.DataColumn("CalcBasicTsuki", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalcBasicTsuki)
            Me.columnGamponShoyuTsuki = New Global.System.Data.DataColumn("GamponShoyuTsuki", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGamponShoyuTsuki)
            Me.columnShoyuKikanRate = New Global.System.Data.DataColumn("ShoyuKikanRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShoyuKikanRate)
            Me.columnKojoShotokuZei = New Global.System.Data.DataColumn("KojoShotokuZei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoShotokuZei)
            Me.columnKojoShotokuZeiKbn = New Global.System.Data.DataColumn("KojoShotokuZeiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoShotokuZeiKbn)
            Me.columnInyoKbn = New Global.System.Data.DataColumn("InyoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInyoKbn)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            ' The True flag makes this unique constraint the primary key, which Rows.Find
            ' requires. The three columns must already be in Columns when the constraint is added.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnMeisaiID}, True))
            ' The key columns reject DBNull, so a row missing any of them fails when it is added.
            ' The other thirteen columns allow DBNull, and only they have Is...Null and Set...Null
            ' members on the row.
            Me.columnJimushoID.AllowDBNull = False
            Me.columnNaibuID.AllowDBNull = False
            Me.columnMeisaiID.AllowDBNull = False
            ' Set after the columns exist. The key and Find then compare JimushoID with case taken
            ' into account.
            Me.CaseSensitive = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewM_HtsB06x01KobetsuMeisaiRow() As M_HtsB06x01KobetsuMeisaiRow
            ' Creates a detached row with every column DBNull. The row joins the table only
            ' through AddM_HtsB06x01KobetsuMeisaiRow or Rows.Add.
            Return CType(Me.NewRow, M_HtsB06x01KobetsuMeisaiRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base calls this for each new row, including rows created while reading or
            ' merging, so every row of this table is the typed class.
            Return New M_HtsB06x01KobetsuMeisaiRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports the typed row class to the base, which uses it when it creates arrays of
            ' rows.
            Return GetType(M_HtsB06x01KobetsuMeisaiRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base handlers run first. The typed event is raised only when something has
            ' subscribed, because the event's hidden backing field is Nothing otherwise.
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsB06x01KobetsuMeisaiRowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsB06x01KobetsuMeisaiRowChanged(Me, New M_HtsB06x01KobetsuMeisaiRowChangeEvent(CType(e.Row, M_HtsB06x01KobetsuMeisaiRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern for the change that is about to happen. An exception thrown by a typed
            ' handler propagates to the code that made the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsB06x01KobetsuMeisaiRowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsB06x01KobetsuMeisaiRowChanging(Me, New M_HtsB06x01KobetsuMeisaiRowChangeEvent(CType(e.Row, M_HtsB06x01KobetsuMeisaiRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The typed Deleted event follows the base notification. The row is already marked
            ' Deleted at this point.
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsB06x01KobetsuMeisaiRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsB06x01KobetsuMeisaiRowDeleted(Me, New M_HtsB06x01KobetsuMeisaiRowChangeEvent(CType(e.Row, M_HtsB06x01KobetsuMeisaiRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The typed Deleting event fires before the row is marked, after the base handlers.
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsB06x01KobetsuMeisaiRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsB06x01KobetsuMeisaiRowDeleting(Me, New M_HtsB06x01KobetsuMeisaiRowChangeEvent(CType(e.Row, M_HtsB06x01KobetsuMeisaiRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemoveM_HtsB06x01KobetsuMeisaiRow(ByVal row As M_HtsB06x01KobetsuMeisaiRow)
            ' Rows.Remove detaches the row at once. Unlike the row's Delete, it leaves no Deleted
            ' row behind in the table.
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the complex type used when the table alone is XML-serialized. It is a
            ' sequence of any number of elements from the XML Schema namespace, the inline schema,
            ' followed by one element from the diffgram namespace, the data; both are processed
            ' laxly.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsB06x01KobetsuMeisaiData = New HtsB06x01KobetsuMeisaiData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for unbounded occurrence of the schema elements.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' Only MinOccurs is set for the diffgram element, so MaxOccurs keeps its default of
            ' one.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The two attributes carry fixed values: the dataset namespace taken from a fresh
            ' instance, and this table's class name.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "M_HtsB06x01KobetsuMeisaiDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The dataset schema is added to xs unless an identical copy is already there. The
            ' check uses the same byte comparison as GetTypedDataSetSchema.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' Stops at the first differing byte or at the end of s1. Only a full
                            ' run to the end counts as a match.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when no existing schema matched. dsSchema is added, and the complex type is
            ' returned either way.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class M_HtsB06x01KobetsuMeisaiRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Typed owning table, cached at construction. Every property reads its column name through
        ''' it.
        ''' </summary>
        Private tableM_HtsB06x01KobetsuMeisai As M_HtsB06x01KobetsuMeisaiDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The builder comes from NewRowFromBuilder, so Table is this typed table and the cast
            ' succeeds.
            Me.tableM_HtsB06x01KobetsuMeisai = CType(Me.Table, M_HtsB06x01KobetsuMeisaiDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJimushoID() As Object
            Get
                ' The N-prefixed properties expose the raw cell as Object, so DBNull comes back as
                ' is and any object can be written. The typed properties convert through the
                ' NullReplace helpers instead.
                Return Me(Me.tableM_HtsB06x01KobetsuMeisai.JimushoIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB06x01KobetsuMeisai.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property JimushoID() As String
            Get
                ' JimushoID is a key column, so an added row cannot hold DBNull here, and this
                ' getter has no StrongTypingException wrapper. The cell is passed to
                ' NullReplace.NStr.
                Return NullReplace.NStr(Me(Me.tableM_HtsB06x01KobetsuMeisai.JimushoIDColumn.ColumnName))
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_HtsB06x01KobetsuMeisai.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNaibuID() As Object
            Get
                ' Raw access to NaibuID for callers that must see the stored Object, including
                ' DBNull on a detached row.
                Return Me(Me.tableM_HtsB06x01KobetsuMeisai.NaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB06x01KobetsuMeisai.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NaibuID() As Integer
            Get
                ' The cell is passed to NullReplace.NInt. Like the other key getters, this one is
                ' not wrapped in a Try.
                Return NullReplace.NInt(Me(Me.tableM_HtsB06x01KobetsuMeisai.NaibuIDColumn.ColumnName))
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableM_HtsB06x01KobetsuMeisai.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NMeisaiID() As Object
            Get
                ' Raw access to the third key column, MeisaiID.
                Return Me(Me.tableM_HtsB06x01KobetsuMeisai.MeisaiIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB06x01KobetsuMeisai.MeisaiIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property MeisaiID() As Integer
            Get
                ' Converted through NullReplace.NInt. Any exception from that helper propagates
                ' unwrapped.
                Return NullReplace.NInt(Me(Me.tableM_HtsB06x01KobetsuMeisai.MeisaiIDColumn.ColumnName))
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableM_HtsB06x01KobetsuMeisai.MeisaiIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NShotokuKbn() As Object
            Get
                ' Raw access to ShotokuKbn. Writing DBNull through this property is the same as
                ' calling SetShotokuKbnNull.
                Return Me(Me.tableM_HtsB06x01KobetsuMeisai.ShotokuKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB06x01KobetsuMeisai.ShotokuKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property ShotokuKbn() As String
            Get
                Try
                    ' The cell goes through NullReplace.NStr. If an InvalidCastException escapes,
                    ' it is rethrown as StrongTypingException, with a message that names the table
                    ' and column and says the value is DBNull, and with the original as inner
                    ' exception.
                    Return NullReplace.NStr(Me(Me.tableM_HtsB06x01KobetsuMeisai.ShotokuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01KobetsuMeisai' にある列 'ShotokuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' The String is written as given. To store DBNull, use SetShotokuKbnNull or
                ' NShotokuKbn.
                Me(Me.tableM_HtsB06x01KobetsuMeisai.ShotokuKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NMeigaraName() As Object
            Get
                ' Raw access to MeigaraName. It returns DBNull when IsMeigaraNameNull is True.
                Return Me(Me.tableM_HtsB06x01KobetsuMeisai.MeigaraNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB06x01KobetsuMeisai.MeigaraNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property MeigaraName() As String
            Get
                Try
                    ' Same NStr conversion and StrongTypingException wrapping as ShotokuKbn.
                    Return NullReplace.NStr(Me(Me.tableM_HtsB06x01KobetsuMeisai.MeigaraNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01KobetsuMeisai' にある列 'MeigaraName' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_HtsB06x01KobetsuMeisai.MeigaraNameColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NShunyuKin() As Object
            Get
                ' Raw access to ShunyuKin, boxed Decimal or DBNull.
                Return Me(Me.tableM_HtsB06x01KobetsuMeisai.ShunyuKinColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB06x01KobetsuMeisai.ShunyuKinColumn.ColumnName) = value
            End Set
        End Property

        Public Property ShunyuKin() As Decimal
            Get
                Try
                    ' Passes the cell to NullReplace.NDec, so the Decimal returned for a DBNull
                    ' cell is whatever that helper yields. Use IsShunyuKinNull to tell a stored
                    ' DBNull apart from a stored value.
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x01KobetsuMeisai.ShunyuKinColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01KobetsuMeisai' にある列 'ShunyuKin' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' A Decimal setter cannot store DBNull; SetShunyuKinNull does that.
                Me(Me.tableM_HtsB06x01KobetsuMeisai.ShunyuKinColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKazeiShotokuZei() As Object
            Get
                ' Raw access to KazeiShotokuZei.
                Return Me(Me.tableM_HtsB06x01KobetsuMeisai.KazeiShotokuZeiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB06x01KobetsuMeisai.KazeiShotokuZeiColumn.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShotokuZei() As Decimal
            Get
                Try
                    ' Converted with NullReplace.NDec, with the same wrapping as ShunyuKin.
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x01KobetsuMeisai.KazeiShotokuZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01KobetsuMeisai' にある列 'KazeiShotokuZei' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB06x01KobetsuMeisai.KazeiShotokuZeiColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NCalcBasicTsuki() As Object
            Get
                ' Raw access to CalcBasicTsuki, boxed Integer or DBNull.
                Return Me(Me.tableM_HtsB06x01KobetsuMeisai.CalcBasicTsukiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB06x01KobetsuMeisai.CalcBasicTsukiColumn.ColumnName) = value
            End Set
        End Property

        Public Property CalcBasicTsuki() As Integer
            Get
                Try
                    ' Converted with NullReplace.NInt. An escaping InvalidCastException becomes
                    ' StrongTypingException.
                    Return NullReplace.NInt(Me(Me.tableM_HtsB06x01KobetsuMeisai.CalcBasicTsukiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01KobetsuMeisai' にある列 'CalcBasicTsuki' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableM_HtsB06x01KobetsuMeisai.CalcBasicTsukiColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NGamponShoyuTsuki() As Object
            Get
                ' Raw access to GamponShoyuTsuki.
                Return Me(Me.tableM_HtsB06x01KobetsuMeisai.GamponShoyuTsukiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB06x01KobetsuMeisai.GamponShoyuTsukiColumn.ColumnName) = value
            End Set
        End Property

        Public Property GamponShoyuTsuki() As Integer
            Get
                Try
                    ' Converted with NullReplace.NInt, with the same wrapping as CalcBasicTsuki.
                    Return NullReplace.NInt(Me(Me.tableM_HtsB06x01KobetsuMeisai.GamponShoyuTsukiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01KobetsuMeisai' にある列 'GamponShoyuTsuki' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableM_HtsB06x01KobetsuMeisai.GamponShoyuTsukiColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NShoyuKikanRate() As Object
            Get
                ' Raw access to ShoyuKikanRate, boxed Decimal or DBNull.
                Return Me(Me.tableM_HtsB06x01KobetsuMeisai.ShoyuKikanRateColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB06x01KobetsuMeisai.ShoyuKikanRateColumn.ColumnName) = value
            End Set
        End Property

        Public Property ShoyuKikanRate() As Decimal
            Get
                Try
                    ' Converted with NullReplace.NDec. The Decimal column keeps the scale that was
                    ' stored.
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x01KobetsuMeisai.ShoyuKikanRateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01KobetsuMeisai' にある列 'ShoyuKikanRate' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB06x01KobetsuMeisai.ShoyuKikanRateColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKojoShotokuZei() As Object
            Get
                ' Raw access to KojoShotokuZei.
                Return Me(Me.tableM_HtsB06x01KobetsuMeisai.KojoShotokuZeiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB06x01KobetsuMeisai.KojoShotokuZeiColumn.ColumnName) = value
            End Set
        End Property

        Public Property KojoShotokuZei() As Decimal
            Get
                Try
                    ' Converted with NullReplace.NDec, with the same wrapping as the other Decimal
                    ' getters.
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x01KobetsuMeisai.KojoShotokuZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01KobetsuMeisai' にある列 'KojoShotokuZei' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB06x01KobetsuMeisai.KojoShotokuZeiColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKojoShotokuZeiKbn() As Object
            Get
                ' Raw access to KojoShotokuZeiKbn, boxed Boolean or DBNull.
                Return Me(Me.tableM_HtsB06x01KobetsuMeisai.KojoShotokuZeiKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB06x01KobetsuMeisai.KojoShotokuZeiKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KojoShotokuZeiKbn() As Boolean
            Get
                Try
                    ' Converted with NullReplace.NBool. What a DBNull cell yields as a Boolean
                    ' depends on that helper, so check IsKojoShotokuZeiKbnNull when the difference
                    ' matters.
                    Return NullReplace.NBool(Me(Me.tableM_HtsB06x01KobetsuMeisai.KojoShotokuZeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01KobetsuMeisai' にある列 'KojoShotokuZeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsB06x01KobetsuMeisai.KojoShotokuZeiKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NInyoKbn() As Object
            Get
                ' Raw access to InyoKbn.
                Return Me(Me.tableM_HtsB06x01KobetsuMeisai.InyoKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB06x01KobetsuMeisai.InyoKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property InyoKbn() As String
            Get
                Try
                    ' Converted with NullReplace.NStr, with the same wrapping as the other String
                    ' getters.
                    Return NullReplace.NStr(Me(Me.tableM_HtsB06x01KobetsuMeisai.InyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01KobetsuMeisai' にある列 'InyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_HtsB06x01KobetsuMeisai.InyoKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NRowVersion() As Object
            Get
                ' Raw access to RowVersion. This is the only way to read this cell without an
                ' exception when it holds DBNull.
                Return Me(Me.tableM_HtsB06x01KobetsuMeisai.RowVersionColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB06x01KobetsuMeisai.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Property RowVersion() As Byte()
            Get
                Try
                    ' Unlike most typed getters, this one uses a plain CType, so a DBNull cell
                    ' always ends in StrongTypingException. Check IsRowVersionNull first.
                    Return CType(Me(Me.tableM_HtsB06x01KobetsuMeisai.RowVersionColumn.ColumnName), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01KobetsuMeisai' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Byte())
                Me(Me.tableM_HtsB06x01KobetsuMeisai.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NLastUpdateUserID() As Object
            Get
                ' Raw access to LastUpdateUserID.
                Return Me(Me.tableM_HtsB06x01KobetsuMeisai.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB06x01KobetsuMeisai.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property LastUpdateUserID() As String
            Get
                Try
                    ' Converted with NullReplace.NStr, with the same wrapping as the other String
                    ' getters.
                    Return NullReplace.NStr(Me(Me.tableM_HtsB06x01KobetsuMeisai.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01KobetsuMeisai' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_HtsB06x01KobetsuMeisai.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NLastUpdateTime() As Object
            Get
                ' Raw access to LastUpdateTime, boxed Date or DBNull.
                Return Me(Me.tableM_HtsB06x01KobetsuMeisai.LastUpdateTimeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB06x01KobetsuMeisai.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Property LastUpdateTime() As Date
            Get
                Try
                    ' DBNull cannot be converted to Date, so the catch rethrows a DBNull cell as
                    ' StrongTypingException. IsLastUpdateTimeNull tells that case apart
                    ' beforehand.
                    Return CType(Me(Me.tableM_HtsB06x01KobetsuMeisai.LastUpdateTimeColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01KobetsuMeisai' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableM_HtsB06x01KobetsuMeisai.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsShotokuKbnNull() As Boolean
            ' IsNull by column name reports True only for DBNull. For the getters routed through
            ' NullReplace, this is the reliable test for a missing value.
            Return Me.IsNull(Me.tableM_HtsB06x01KobetsuMeisai.ShotokuKbnColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetShotokuKbnNull()
            ' Writes Convert.DBNull, the same value as DBNull.Value. The column allows it because
            ' only the three key columns set AllowDBNull False.
            Me(Me.tableM_HtsB06x01KobetsuMeisai.ShotokuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsMeigaraNameNull() As Boolean
            ' True when MeigaraName holds DBNull, for example on a row from
            ' NewM_HtsB06x01KobetsuMeisaiRow that was never assigned.
            Return Me.IsNull(Me.tableM_HtsB06x01KobetsuMeisai.MeigaraNameColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetMeigaraNameNull()
            ' Clears MeigaraName to DBNull. This raises the table's change events like any other
            ' cell write.
            Me(Me.tableM_HtsB06x01KobetsuMeisai.MeigaraNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsShunyuKinNull() As Boolean
            ' Distinguishes a stored DBNull from a Decimal value in ShunyuKin.
            Return Me.IsNull(Me.tableM_HtsB06x01KobetsuMeisai.ShunyuKinColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetShunyuKinNull()
            Me(Me.tableM_HtsB06x01KobetsuMeisai.ShunyuKinColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKazeiShotokuZeiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01KobetsuMeisai.KazeiShotokuZeiColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKazeiShotokuZeiNull()
            Me(Me.tableM_HtsB06x01KobetsuMeisai.KazeiShotokuZeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsCalcBasicTsukiNull() As Boolean
            ' Distinguishes a stored DBNull from an Integer value in CalcBasicTsuki.
            Return Me.IsNull(Me.tableM_HtsB06x01KobetsuMeisai.CalcBasicTsukiColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetCalcBasicTsukiNull()
            Me(Me.tableM_HtsB06x01KobetsuMeisai.CalcBasicTsukiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsGamponShoyuTsukiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01KobetsuMeisai.GamponShoyuTsukiColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetGamponShoyuTsukiNull()
            Me(Me.tableM_HtsB06x01KobetsuMeisai.GamponShoyuTsukiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsShoyuKikanRateNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01KobetsuMeisai.ShoyuKikanRateColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetShoyuKikanRateNull()
            Me(Me.tableM_HtsB06x01KobetsuMeisai.ShoyuKikanRateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKojoShotokuZeiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01KobetsuMeisai.KojoShotokuZeiColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKojoShotokuZeiNull()
            Me(Me.tableM_HtsB06x01KobetsuMeisai.KojoShotokuZeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKojoShotokuZeiKbnNull() As Boolean
            ' Distinguishes a stored DBNull from a Boolean value in KojoShotokuZeiKbn.
            Return Me.IsNull(Me.tableM_HtsB06x01KobetsuMeisai.KojoShotokuZeiKbnColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKojoShotokuZeiKbnNull()
            Me(Me.tableM_HtsB06x01KobetsuMeisai.KojoShotokuZeiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsInyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01KobetsuMeisai.InyoKbnColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetInyoKbnNull()
            Me(Me.tableM_HtsB06x01KobetsuMeisai.InyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsRowVersionNull() As Boolean
            ' Call this before the RowVersion getter, which raises on DBNull.
            Return Me.IsNull(Me.tableM_HtsB06x01KobetsuMeisai.RowVersionColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetRowVersionNull()
            ' Clears RowVersion to DBNull. Afterwards the typed getter raises until a Byte() is
            ' stored again.
            Me(Me.tableM_HtsB06x01KobetsuMeisai.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01KobetsuMeisai.LastUpdateUserIDColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsB06x01KobetsuMeisai.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsLastUpdateTimeNull() As Boolean
            ' Call this before the LastUpdateTime getter, which raises on DBNull.
            Return Me.IsNull(Me.tableM_HtsB06x01KobetsuMeisai.LastUpdateTimeColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetLastUpdateTimeNull()
            ' Clears LastUpdateTime to DBNull. Afterwards the typed getter raises until a Date is
            ' stored again.
            Me(Me.tableM_HtsB06x01KobetsuMeisai.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Class M_HtsB06x01KobetsuMeisaiRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Row and action are fixed at construction and exposed read-only, so handlers of the four
        ''' events all see the same values.
        ''' </summary>
        Private eventRow As M_HtsB06x01KobetsuMeisaiRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New(ByVal row As M_HtsB06x01KobetsuMeisaiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            ' The row and action come from the base DataRowChangeEventArgs in the table's On...
            ' overrides.
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Row() As M_HtsB06x01KobetsuMeisaiRow
            Get
                ' The typed row that raised the event. During RowDeleted it is already marked
                ' Deleted.
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' The DataRowAction reported by the base event, for example Add, Change or Delete.
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
End Namespace

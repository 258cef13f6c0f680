' Holds the M_HtsB04GenzanMeisai table in a strongly typed DataSet: twelve columns keyed on
' JimushoID, NaibuID and GenzanMeisaiID, with typed row accessors, add, find and remove helpers,
' and typed row-change events. When created directly, the outer HtsB04GenzanMeisaiData builds its
' schema in InitClass. When deserialized or read from XML, it rebuilds the schema from XML and
' then calls InitVars, so its cached table field and the table's cached column fields point at the
' live objects. Rows become M_HtsB04GenzanMeisaiRow through NewRowFromBuilder. Each row property
' finds its value by column name through its table's column fields, so those fields must be bound
' before any row property is used.
Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
''' <summary>
''' Typed DataSet wrapper whose only table is M_HtsB04GenzanMeisai; the table, row and event-args
''' types are nested inside it, and the table is reached through the M_HtsB04GenzanMeisai property.
''' </summary>
<Serializable(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.ComponentModel.ToolboxItem(True), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class HtsB04GenzanMeisaiData
    Inherits DataSet

    ''' <summary>
    ''' Becomes DataSetName in InitClass; after deserialization or ReadXml, DataSetName is taken
    ''' from the incoming schema instead.
    ''' </summary>
    Public Const TypeDataSetId As String = "HtsB04GenzanMeisaiData"

#Region "コンストラクタ"
    ''' <summary>
    ''' The direct construction path: InitClass defines the schema and table, then the handlers are
    ''' attached so that later table or relation removals rebind the cached table field.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
        ' One handler instance serves both collections; SchemaChanged reacts only to Remove
        ' actions.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Deserialization path: the schema string stored under "XmlSchema" is replayed into a scratch
    ''' DataSet, and the typed table is rebuilt from it before the row data is loaded.
    ''' </summary>
    Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
        MyBase.New()
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not strSchema Is Nothing Then
            Dim ds As DataSet
            ds = New DataSet()
            ds.ReadXmlSchema(New Xml.XmlTextReader(New IO.StringReader(strSchema)))
            ' The typed table is added before Merge so that Merge fills this typed instance with
            ' columns rather than adding a plain DataTable of the same name; rows then come
            ' through NewRowFromBuilder as typed rows.
            If ds.Tables("M_HtsB04GenzanMeisai") IsNot Nothing Then
                Me.Tables.Add(New M_HtsB04GenzanMeisaiDataTable(ds.Tables("M_HtsB04GenzanMeisai")))
            End If
            ' DataSet-level settings are copied from the schema rather than taken from InitClass,
            ' so a stream carrying a different Locale or CaseSensitive value overrides the en-US,
            ' case-insensitive defaults.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add brings in the columns and anything else in the schema that
            ' the freshly created table lacks; passing False for preserveChanges lets incoming
            ' values overwrite.
            Me.Merge(ds, False, Data.MissingSchemaAction.Add)
            ' Must follow Merge: the column fields can only be bound after Merge has created the
            ' columns.
            Me.InitVars()
        Else
            ' With no schema in the stream, the default schema from InitClass is used.
            Me.InitClass()
        End If
        ' Loads the serialized row data into the schema set up above, so it has to come after the
        ' table has been built.
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

#End Region

#Region "プロパティ"
    <System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property M_HtsB04GenzanMeisai() As M_HtsB04GenzanMeisaiDataTable
        Get
            ' Returns the field cached by InitClass or InitVars; this is Nothing if the table was
            ' absent from a deserialized schema or has been removed from Tables.
            Return Me.tableM_HtsB04GenzanMeisai
        End Get
    End Property
#End Region

    ''' <summary>
    ''' MyBase.Clone copies the schema into a new instance; InitVars then points that clone's field
    ''' and column fields at the clone's own table and columns.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As HtsB04GenzanMeisaiData = CType(MyBase.Clone(), HtsB04GenzanMeisaiData)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' The table list is rebuilt by InitClass, so designer serialization does not write Tables out.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Relations are likewise not persisted by designer serialization.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' XML read path: Reset clears the current schema and data, then the whole XML document is read
    ''' into a scratch DataSet and moved into a freshly built typed table, in the same steps as the
    ''' deserialization constructor.
    ''' </summary>
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Xml.XmlReader)
        Me.Reset()
        Dim ds As DataSet = New DataSet()
        ' ReadXml on an empty DataSet infers or reads the schema and loads the rows; Merge below
        ' then copies both into this instance.
        ds.ReadXml(reader)
        If ds.Tables("M_HtsB04GenzanMeisai") IsNot Nothing Then
            Me.Tables.Add(New M_HtsB04GenzanMeisaiDataTable(ds.Tables("M_HtsB04GenzanMeisai")))
        End If
        Me.DataSetName = ds.DataSetName
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        Me.EnforceConstraints = ds.EnforceConstraints
        Me.Merge(ds, False, Data.MissingSchemaAction.Add)
        Me.InitVars()
    End Sub

    ''' <summary>
    ''' Builds the XSD by writing this DataSet's schema to memory and parsing it back as an
    ''' XmlSchema object.
    ''' </summary>
    Protected Overrides Function GetSchemaSerializable() As Xml.Schema.XmlSchema
        Dim stream As IO.MemoryStream = New IO.MemoryStream()
        Me.WriteXmlSchema(New Xml.XmlTextWriter(stream, Nothing))
        ' Rewinds the stream before reading; left at the end, the reader would see no content.
        stream.Position = 0
        Return Xml.Schema.XmlSchema.Read(New Xml.XmlTextReader(stream), Nothing)
    End Function

    ''' <summary>
    ''' Rebinds the cached table field after the Tables collection changes; it runs after Clone,
    ''' deserialization, ReadXml and table removal.
    ''' </summary>
    Friend Overloads Sub InitVars()
        ' Tables(name) returns Nothing when no such table exists, so the field becomes Nothing in
        ' that case. If a plain DataTable carries the name, the CType raises InvalidCastException.
        Me.tableM_HtsB04GenzanMeisai = CType(Me.Tables("M_HtsB04GenzanMeisai"), M_HtsB04GenzanMeisaiDataTable)
        ' The guard skips column binding when the table is missing, leaving the property as
        ' Nothing.
        If (Not (Me.tableM_HtsB04GenzanMeisai) Is Nothing) Then
            Me.tableM_HtsB04GenzanMeisai.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Default schema: the DataSet name, an empty prefix, a fixed culture and the single typed
    ''' table.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = TypeDataSetId
        Me.Prefix = ""
        ' The fixed en-US culture governs string comparison and formatting within this DataSet,
        ' whatever the machine's culture.
        Me.Locale = New System.Globalization.CultureInfo("en-US")
        ' With CaseSensitive False, string comparisons in the unique key ignore case, so JimushoID
        ' values "a01" and "A01" with the same NaibuID and GenzanMeisaiID count as duplicates.
        Me.CaseSensitive = False
        ' With EnforceConstraints True, the unique key and the non-null rules on the key columns
        ' are checked as rows are added or edited.
        Me.EnforceConstraints = True
        Me.tableM_HtsB04GenzanMeisai = New M_HtsB04GenzanMeisaiDataTable()
        Me.Tables.Add(Me.tableM_HtsB04GenzanMeisai)
    End Sub

    ''' <summary>
    ''' Keeps the table property out of designer code serialization, matching ShouldSerializeTables.
    ''' </summary>
    Private Function ShouldSerializeM_HtsB04GenzanMeisai() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Only removals trigger a rebind; an Add leaves the cached field as it is until InitVars runs
    ''' on another path.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Signature shared by all four typed row events of the table.
    ''' </summary>
    Public Delegate Sub M_HtsB04GenzanMeisaiRowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsB04GenzanMeisaiRowChangeEvent)

#Region "テーブル定義"

    ''' <summary>
    ''' Typed DataTable: it defines the twelve columns and the primary key, caches each DataColumn
    ''' in a field for the row accessors, and forwards the base row events as typed events.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class M_HtsB04GenzanMeisaiDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each column field is assigned in InitClass for new tables or in InitVars for cloned or
        ''' rebuilt ones; a row property dereferences its field on every call.
        ''' </summary>
        Private columnJimushoID As DataColumn

        Private columnNaibuID As DataColumn

        Private columnGenzanMeisaiID As DataColumn

        Private columnGenzanMeisaiKbn As DataColumn

        Private columnGenzanMeisaiSogaku As DataColumn

        Private columnGenzanMeisaiRyuho As DataColumn

        Private columnGenzanMeisaiShagaiKbn As DataColumn

        Private columnGenzanMeisaiShagaiKingaku As DataColumn

        Private columnGenzanMeisaiTenkiKbn As DataColumn

        ''' <summary>
        ''' Holds the value behind RowVersion; InitClass marks this column ReadOnly.
        ''' </summary>
        Private columnRowVersion As DataColumn

        Private columnLastUpdateUserID As DataColumn

        Private columnLastUpdateTime As DataColumn

#Region "コンストラクタ"
        ''' <summary>
        ''' Used by InitClass of the DataSet and by CreateInstance; it builds the full column set.
        ''' </summary>
        Friend Sub New()
            MyBase.New("M_HtsB04GenzanMeisai")
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' Copies only table-level settings from a schema-built table; no columns are created here,
        ''' and they arrive later through Merge. The source table must belong to a DataSet, since
        ''' its DataSet settings are read.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            ' CaseSensitive, Locale and Namespace are copied only when the source table differs
            ' from its DataSet, so the table otherwise keeps inheriting them from the DataSet it
            ' joins.
            If table.CaseSensitive <> table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If table.Locale.ToString <> table.DataSet.Locale.ToString Then
                Me.Locale = table.Locale
            End If
            If table.Namespace <> table.DataSet.Namespace Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix, MinimumCapacity and DisplayExpression are copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

#End Region

#Region "プロパティ"
        ''' <summary>
        ''' Counts every row in Rows, including rows marked Deleted but not yet accepted.
        ''' </summary>
        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Friend ReadOnly Property JimushoIDColumn() As DataColumn
            Get
                Return Me.columnJimushoID
            End Get
        End Property

        Friend ReadOnly Property NaibuIDColumn() As DataColumn
            Get
                Return Me.columnNaibuID
            End Get
        End Property

        Friend ReadOnly Property GenzanMeisaiIDColumn() As DataColumn
            Get
                Return Me.columnGenzanMeisaiID
            End Get
        End Property

        Friend ReadOnly Property GenzanMeisaiKbnColumn() As DataColumn
            Get
                Return Me.columnGenzanMeisaiKbn
            End Get
        End Property

        Friend ReadOnly Property GenzanMeisaiSogakuColumn() As DataColumn
            Get
                Return Me.columnGenzanMeisaiSogaku
            End Get
        End Property

        Friend ReadOnly Property GenzanMeisaiRyuhoColumn() As DataColumn
            Get
                Return Me.columnGenzanMeisaiRyuho
            End Get
        End Property

        Friend ReadOnly Property GenzanMeisaiShagaiKbnColumn() As DataColumn
            Get
                Return Me.columnGenzanMeisaiShagaiKbn
            End Get
        End Property

        Friend ReadOnly Property GenzanMeisaiShagaiKingakuColumn() As DataColumn
            Get
                Return Me.columnGenzanMeisaiShagaiKingaku
            End Get
        End Property

        Friend ReadOnly Property GenzanMeisaiTenkiKbnColumn() As DataColumn
            Get
                Return Me.columnGenzanMeisaiTenkiKbn
            End Get
        End Property

        Friend ReadOnly Property RowVersionColumn() As DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property

        Friend ReadOnly Property LastUpdateUserIDColumn() As DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property

        Friend ReadOnly Property LastUpdateTimeColumn() As DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property

        ''' <summary>
        ''' Positional access into Rows, cast to the typed row; an index outside 0 to Count - 1
        ''' raises the Rows indexer's exception.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As M_HtsB04GenzanMeisaiRow
            Get
                Return CType(Me.Rows(index), M_HtsB04GenzanMeisaiRow)
            End Get
        End Property
#End Region

        ''' <summary>
        ''' Each of these four events is raised from the matching On... override after the base
        ''' DataTable has raised its own event.
        ''' </summary>
        Public Event M_HtsB04GenzanMeisaiRowChanged As M_HtsB04GenzanMeisaiRowChangeEventHandler

        Public Event M_HtsB04GenzanMeisaiRowChanging As M_HtsB04GenzanMeisaiRowChangeEventHandler

        Public Event M_HtsB04GenzanMeisaiRowDeleted As M_HtsB04GenzanMeisaiRowChangeEventHandler

        Public Event M_HtsB04GenzanMeisaiRowDeleting As M_HtsB04GenzanMeisaiRowChangeEventHandler

#Region "Add、Find、Remove、GetEnumerator"
        ''' <summary>
        ''' Adds an existing typed row, normally one from NewM_HtsB04GenzanMeisaiRow; the key checks
        ''' run here.
        ''' </summary>
        Public Overloads Sub AddM_HtsB04GenzanMeisaiRow(ByVal row As M_HtsB04GenzanMeisaiRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and adds a row in one call; the argument order has to match the column order in
        ''' InitClass, because the values are assigned by position.
        ''' </summary>
        Public Overloads Function AddM_HtsB04GenzanMeisaiRow(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal GenzanMeisaiID As Integer, ByVal GenzanMeisaiKbn As String, ByVal GenzanMeisaiSogaku As Decimal, ByVal GenzanMeisaiRyuho As Decimal, ByVal GenzanMeisaiShagaiKbn As String, ByVal GenzanMeisaiShagaiKingaku As Decimal, ByVal GenzanMeisaiTenkiKbn As Boolean, ByVal RowVersion() As Byte, ByVal LastUpdateUserID As String, ByVal LastUpdateTime As Date) As M_HtsB04GenzanMeisaiRow
            Dim rowM_HtsB04GenzanMeisaiRow As M_HtsB04GenzanMeisaiRow = CType(Me.NewRow, M_HtsB04GenzanMeisaiRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, GenzanMeisaiID, GenzanMeisaiKbn, GenzanMeisaiSogaku, GenzanMeisaiRyuho, GenzanMeisaiShagaiKbn, GenzanMeisaiShagaiKingaku, GenzanMeisaiTenkiKbn, RowVersion, LastUpdateUserID, LastUpdateTime}
            ' The values go into the row while it is still detached, so RowVersion can be filled
            ' here even though its column is ReadOnly.
            rowM_HtsB04GenzanMeisaiRow.ItemArray = columnValuesArray
            ' Rows.Add enforces the key: adding ("A01", 3, 1) twice raises a ConstraintException,
            ' and a Nothing JimushoID is rejected because the column does not allow DBNull.
            Me.Rows.Add(rowM_HtsB04GenzanMeisaiRow)
            Return rowM_HtsB04GenzanMeisaiRow
        End Function

        ''' <summary>
        ''' Looks up by the primary key set in InitClass; values must be in key order (JimushoID,
        ''' NaibuID, GenzanMeisaiID). Find returns Nothing when no row matches, so the caller must
        ''' check the result.
        ''' </summary>
        Public Function FindByJimushoIDNaibuIDGenzanMeisaiID(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal GenzanMeisaiID As Integer) As M_HtsB04GenzanMeisaiRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, GenzanMeisaiID}), M_HtsB04GenzanMeisaiRow)
        End Function

        ''' <summary>
        ''' Enumerates Rows; each item is typed as Object but is an M_HtsB04GenzanMeisaiRow because
        ''' of NewRowFromBuilder.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
#End Region

        ''' <summary>
        ''' The base Clone creates a new instance through CreateInstance and copies the columns into
        ''' it, so InitVars has to rebind the fields to those new column objects.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As M_HtsB04GenzanMeisaiDataTable = CType(MyBase.Clone, M_HtsB04GenzanMeisaiDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Lets base operations such as Clone produce this typed table instead of a plain
        ''' DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New M_HtsB04GenzanMeisaiDataTable()
        End Function

        ''' <summary>
        ''' Binds each field by column name; Columns(name) gives Nothing for a missing column, and
        ''' any row property using that field then fails with a NullReferenceException.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnJimushoID = Me.Columns("JimushoID")
            Me.columnNaibuID = Me.Columns("NaibuID")
            Me.columnGenzanMeisaiID = Me.Columns("GenzanMeisaiID")
            Me.columnGenzanMeisaiKbn = Me.Columns("GenzanMeisaiKbn")
            Me.columnGenzanMeisaiSogaku = Me.Columns("GenzanMeisaiSogaku")
            Me.columnGenzanMeisaiRyuho = Me.Columns("GenzanMeisaiRyuho")
            Me.columnGenzanMeisaiShagaiKbn = Me.Columns("GenzanMeisaiShagaiKbn")
            Me.columnGenzanMeisaiShagaiKingaku = Me.Columns("GenzanMeisaiShagaiKingaku")
            Me.columnGenzanMeisaiTenkiKbn = Me.Columns("GenzanMeisaiTenkiKbn")
            Me.columnRowVersion = Me.Columns("RowVersion")
            Me.columnLastUpdateUserID = Me.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = Me.Columns("LastUpdateTime")
        End Sub

        ''' <summary>
        ''' Builds the schema for a new table; the columns are added in the order the positional
        ''' ItemArray in AddM_HtsB04GenzanMeisaiRow relies on.
        ''' </summary>
        Private Sub InitClass()
            Me.columnJimushoID = New DataColumn("JimushoID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New DataColumn("NaibuID", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNaibuID)
            Me.columnGenzanMeisaiID = New DataColumn("GenzanMeisaiID", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnGenzanMeisaiID)
            Me.columnGenzanMeisaiKbn = New DataColumn("GenzanMeisaiKbn", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnGenzanMeisaiKbn)
            Me.columnGenzanMeisaiSogaku = New DataColumn("GenzanMeisaiSogaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnGenzanMeisaiSogaku)
            Me.columnGenzanMeisaiRyuho = New DataColumn("GenzanMeisaiRyuho", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnGenzanMeisaiRyuho)
            Me.columnGenzanMeisaiShagaiKbn = New DataColumn("GenzanMeisaiShagaiKbn", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnGenzanMeisaiShagaiKbn)
            Me.columnGenzanMeisaiShagaiKingaku = New DataColumn("GenzanMeisaiShagaiKingaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnGenzanMeisaiShagaiKingaku)
            Me.columnGenzanMeisaiTenkiKbn = New DataColumn("GenzanMeisaiTenkiKbn", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnGenzanMeisaiTenkiKbn)
            Me.columnRowVersion = New DataColumn("RowVersion", GetType(System.Byte()), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New DataColumn("LastUpdateUserID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New DataColumn("LastUpdateTime", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLastUpdateTime)
            ' The True argument makes these three columns the table's PrimaryKey, which
            ' FindByJimushoIDNaibuIDGenzanMeisaiID depends on.
            Me.Constraints.Add(New UniqueConstraint("HtsB04GenzanMeisaiDataKey1", New DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnGenzanMeisaiID}, True))
            ' Only the three key columns reject DBNull, so they have no Is...Null or Set...Null
            ' helpers; every other column may be null.
            Me.columnJimushoID.AllowDBNull = False
            Me.columnNaibuID.AllowDBNull = False
            Me.columnGenzanMeisaiID.AllowDBNull = False
            ' RowVersion can be set on a detached row, but a row already in the table refuses
            ' edits to it through RowVersion, NRowVersion or SetRowVersionNull.
            Me.columnRowVersion.ReadOnly = True
        End Sub

        ''' <summary>
        ''' Returns a detached typed row; it joins the table only through AddM_HtsB04GenzanMeisaiRow
        ''' or Rows.Add.
        ''' </summary>
        Public Function NewM_HtsB04GenzanMeisaiRow() As M_HtsB04GenzanMeisaiRow
            Return CType(Me.NewRow, M_HtsB04GenzanMeisaiRow)
        End Function

        ''' <summary>
        ''' Every row the table creates, whether through NewRow, Merge or loading, goes through
        ''' here, which is what makes the typed row casts elsewhere succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New M_HtsB04GenzanMeisaiRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(M_HtsB04GenzanMeisaiRow)
        End Function

        ''' <summary>
        ''' The base event is raised first, then the typed one. Checking the hidden backing delegate
        ''' means the typed event args are built only when something is listening.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsB04GenzanMeisaiRowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsB04GenzanMeisaiRowChanged(Me, New M_HtsB04GenzanMeisaiRowChangeEvent(CType(e.Row, M_HtsB04GenzanMeisaiRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised before a change is committed, so a handler that throws here can stop the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsB04GenzanMeisaiRowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsB04GenzanMeisaiRowChanging(Me, New M_HtsB04GenzanMeisaiRowChangeEvent(CType(e.Row, M_HtsB04GenzanMeisaiRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised after a row has been marked Deleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsB04GenzanMeisaiRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsB04GenzanMeisaiRowDeleted(Me, New M_HtsB04GenzanMeisaiRowChangeEvent(CType(e.Row, M_HtsB04GenzanMeisaiRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised before a row is marked Deleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsB04GenzanMeisaiRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsB04GenzanMeisaiRowDeleting(Me, New M_HtsB04GenzanMeisaiRowChangeEvent(CType(e.Row, M_HtsB04GenzanMeisaiRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove discards the row outright instead of leaving it in the Deleted state, so
        ''' nothing is left pending for a later update.
        ''' </summary>
        Public Sub RemoveM_HtsB04GenzanMeisaiRow(ByVal row As M_HtsB04GenzanMeisaiRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    '実装
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class M_HtsB04GenzanMeisaiRow
        Inherits DataRow

        ''' <summary>
        ''' Typed row whose properties all go through this cached table, set once in the
        ''' constructor; each property maps its column field to a column name and indexes the row by
        ''' that name.
        ''' </summary>
        Private tableM_HtsB04GenzanMeisai As M_HtsB04GenzanMeisaiDataTable


#Region "コンストラクタ"
        ''' <summary>
        ''' Rows are only created through the builder, from NewRowFromBuilder, so Me.Table is always
        ''' the typed table and the cast succeeds.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsB04GenzanMeisai = CType(Me.Table, M_HtsB04GenzanMeisaiDataTable)
        End Sub

#End Region

#Region "プロパティ定義"
        ''' <summary>
        ''' Each N-prefixed property passes the raw stored object, DBNull.Value included, and
        ''' accepts DBNull.Value to clear a nullable column.
        ''' </summary>
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsB04GenzanMeisai.JimushoIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB04GenzanMeisai.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The key getters have no Try/Catch, so any exception from NullReplace reaches the caller
        ''' unchanged.
        ''' </summary>
        Public Property JimushoID() As String
            Get
                Return NullReplace.NStr(Me(Me.tableM_HtsB04GenzanMeisai.JimushoIDColumn.ColumnName))
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_HtsB04GenzanMeisai.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsB04GenzanMeisai.NaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Assigning DBNull.Value to a key column is rejected because the column does not
                ' allow nulls.
                Me(Me.tableM_HtsB04GenzanMeisai.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NaibuID() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableM_HtsB04GenzanMeisai.NaibuIDColumn.ColumnName))
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableM_HtsB04GenzanMeisai.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NGenzanMeisaiID() As Object
            Get
                Return Me(Me.tableM_HtsB04GenzanMeisai.GenzanMeisaiIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB04GenzanMeisai.GenzanMeisaiIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property GenzanMeisaiID() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableM_HtsB04GenzanMeisai.GenzanMeisaiIDColumn.ColumnName))
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableM_HtsB04GenzanMeisai.GenzanMeisaiIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NGenzanMeisaiKbn() As Object
            Get
                Return Me(Me.tableM_HtsB04GenzanMeisai.GenzanMeisaiKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB04GenzanMeisai.GenzanMeisaiKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' From here on, the typed getters wrap their conversion and turn only an
        ''' InvalidCastException into a StrongTypingException, keeping the original as the inner
        ''' exception; other exceptions pass through.
        ''' </summary>
        Public Property GenzanMeisaiKbn() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_HtsB04GenzanMeisai.GenzanMeisaiKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であり、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_HtsB04GenzanMeisai.GenzanMeisaiKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NGenzanMeisaiSogaku() As Object
            Get
                Return Me(Me.tableM_HtsB04GenzanMeisai.GenzanMeisaiSogakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB04GenzanMeisai.GenzanMeisaiSogakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property GenzanMeisaiSogaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB04GenzanMeisai.GenzanMeisaiSogakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であり、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB04GenzanMeisai.GenzanMeisaiSogakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NGenzanMeisaiRyuho() As Object
            Get
                Return Me(Me.tableM_HtsB04GenzanMeisai.GenzanMeisaiRyuhoColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB04GenzanMeisai.GenzanMeisaiRyuhoColumn.ColumnName) = value
            End Set
        End Property

        Public Property GenzanMeisaiRyuho() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB04GenzanMeisai.GenzanMeisaiRyuhoColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であり、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB04GenzanMeisai.GenzanMeisaiRyuhoColumn.ColumnName) = value
            End Set
        End Property

        Public Property NGenzanMeisaiShagaiKbn() As Object
            Get
                Return Me(Me.tableM_HtsB04GenzanMeisai.GenzanMeisaiShagaiKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB04GenzanMeisai.GenzanMeisaiShagaiKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property GenzanMeisaiShagaiKbn() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_HtsB04GenzanMeisai.GenzanMeisaiShagaiKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であり、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_HtsB04GenzanMeisai.GenzanMeisaiShagaiKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NGenzanMeisaiShagaiKingaku() As Object
            Get
                Return Me(Me.tableM_HtsB04GenzanMeisai.GenzanMeisaiShagaiKingakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB04GenzanMeisai.GenzanMeisaiShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property GenzanMeisaiShagaiKingaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB04GenzanMeisai.GenzanMeisaiShagaiKingakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であり、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB04GenzanMeisai.GenzanMeisaiShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NGenzanMeisaiTenkiKbn() As Object
            Get
                Return Me(Me.tableM_HtsB04GenzanMeisai.GenzanMeisaiTenkiKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB04GenzanMeisai.GenzanMeisaiTenkiKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property GenzanMeisaiTenkiKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableM_HtsB04GenzanMeisai.GenzanMeisaiTenkiKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であり、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsB04GenzanMeisai.GenzanMeisaiTenkiKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsB04GenzanMeisai.RowVersionColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB04GenzanMeisai.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The value is cast directly, with no NullReplace step, so a DBNull value produces the
        ''' InvalidCastException that becomes a StrongTypingException.
        ''' </summary>
        Public Property RowVersion() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableM_HtsB04GenzanMeisai.RowVersionColumn.ColumnName), Byte())
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であり、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Byte())
                ' The column is ReadOnly, so this setter only works before the row is added to the
                ' table.
                Me(Me.tableM_HtsB04GenzanMeisai.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsB04GenzanMeisai.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB04GenzanMeisai.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property LastUpdateUserID() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_HtsB04GenzanMeisai.LastUpdateUserIDColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であり、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_HtsB04GenzanMeisai.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsB04GenzanMeisai.LastUpdateTimeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB04GenzanMeisai.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Property LastUpdateTime() As Date
            Get
                Try
                    ' Cast directly, as with RowVersion, so a null LastUpdateTime reaches the
                    ' caller as a StrongTypingException.
                    Return CType(Me(Me.tableM_HtsB04GenzanMeisai.LastUpdateTimeColumn.ColumnName), Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であり、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableM_HtsB04GenzanMeisai.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

#End Region

#Region "NullCheck & SetNull定義"
        ''' <summary>
        ''' Each Is...Null checks the column by name; call it before the typed getter to tell a
        ''' stored null from a real value.
        ''' </summary>
        Public Function IsGenzanMeisaiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB04GenzanMeisai.GenzanMeisaiKbnColumn.ColumnName)
        End Function

        Public Sub SetGenzanMeisaiKbnNull()
            ' Stores DBNull.Value; reading the N-prefixed property afterwards returns
            ' DBNull.Value.
            Me(Me.tableM_HtsB04GenzanMeisai.GenzanMeisaiKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsGenzanMeisaiSogakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB04GenzanMeisai.GenzanMeisaiSogakuColumn.ColumnName)
        End Function

        Public Sub SetGenzanMeisaiSogakuNull()
            Me(Me.tableM_HtsB04GenzanMeisai.GenzanMeisaiSogakuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsGenzanMeisaiRyuhoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB04GenzanMeisai.GenzanMeisaiRyuhoColumn.ColumnName)
        End Function

        Public Sub SetGenzanMeisaiRyuhoNull()
            Me(Me.tableM_HtsB04GenzanMeisai.GenzanMeisaiRyuhoColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsGenzanMeisaiShagaiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB04GenzanMeisai.GenzanMeisaiShagaiKbnColumn.ColumnName)
        End Function

        Public Sub SetGenzanMeisaiShagaiKbnNull()
            Me(Me.tableM_HtsB04GenzanMeisai.GenzanMeisaiShagaiKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsGenzanMeisaiShagaiKingakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB04GenzanMeisai.GenzanMeisaiShagaiKingakuColumn.ColumnName)
        End Function

        Public Sub SetGenzanMeisaiShagaiKingakuNull()
            Me(Me.tableM_HtsB04GenzanMeisai.GenzanMeisaiShagaiKingakuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsGenzanMeisaiTenkiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB04GenzanMeisai.GenzanMeisaiTenkiKbnColumn.ColumnName)
        End Function

        Public Sub SetGenzanMeisaiTenkiKbnNull()
            Me(Me.tableM_HtsB04GenzanMeisai.GenzanMeisaiTenkiKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB04GenzanMeisai.RowVersionColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Subject to the ReadOnly rule on RowVersion, so this succeeds only on a row not yet in
        ''' the table.
        ''' </summary>
        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsB04GenzanMeisai.RowVersionColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB04GenzanMeisai.LastUpdateUserIDColumn.ColumnName)
        End Function

        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsB04GenzanMeisai.LastUpdateUserIDColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB04GenzanMeisai.LastUpdateTimeColumn.ColumnName)
        End Function

        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsB04GenzanMeisai.LastUpdateTimeColumn.ColumnName) = System.Convert.DBNull
        End Sub

#End Region

    End Class

    '実装
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class M_HtsB04GenzanMeisaiRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' Event data built by the table's On... overrides: the changed row and the base event's
        ''' action, handed unchanged to typed event handlers.
        ''' </summary>
        Private eventRow As M_HtsB04GenzanMeisaiRow

        Private eventAction As DataRowAction

        ''' <summary>
        ''' Stores the arguments as given; both are exposed read-only.
        ''' </summary>
        Public Sub New(ByVal row As M_HtsB04GenzanMeisaiRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As M_HtsB04GenzanMeisaiRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
#End Region
#Region "フィールド定義"
    ''' <summary>
    ''' The cached table reference shared by the M_HtsB04GenzanMeisai property, InitClass and
    ''' InitVars; it is reassigned whenever InitVars runs.
    ''' </summary>
    Private tableM_HtsB04GenzanMeisai As M_HtsB04GenzanMeisaiDataTable
#End Region
End Class
End Namespace

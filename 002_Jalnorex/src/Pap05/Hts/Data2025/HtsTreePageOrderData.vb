' Defines a strongly typed ADO.NET DataSet that holds one table, M_HtsTreePageOrder, with twelve
' fixed columns and a composite primary key of JimushoID and MeisaiID. A new instance builds the
' schema in InitClass. When the DataSet is deserialized or read from XML, the data is first loaded
' into a scratch DataSet, the typed table is recreated from that scratch table and filled by
' Merge, and InitVars is then called. InitVars re-points the cached table and column fields, which
' the typed row properties read on every access, at the objects that actually exist. The same
' re-binding runs when a table is removed from the DataSet, and after Clone.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
''' <summary>
''' Typed DataSet wrapper. Callers reach the single table through the M_HtsTreePageOrder property.
''' The property returns a cached field, so that field must be re-bound with InitVars whenever the
''' Tables collection is rebuilt.
''' </summary>
<Serializable(), _
 System.ComponentModel.DesignerCategory("code"), _
 System.ComponentModel.ToolboxItem(True), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class HtsTreePageOrderData
    Inherits DataSet

    ''' <summary>
    ''' データセットが型として参照される時に、データセット定義のファイル名を返します。
    ''' </summary>
    Public Const TypeDataSetId As String = "HtsTreePageOrderData"

    ''' <summary>
    ''' Cached typed table. InitClass sets it for a new instance and InitVars sets it after
    ''' deserialization, XML reading, cloning or table removal. It is Nothing whenever no table
    ''' named M_HtsTreePageOrder is present.
    ''' </summary>
    Private tableM_HtsTreePageOrder As M_HtsTreePageOrderDataTable

    ''' <summary>
    ''' Builds the fixed schema first and subscribes to collection changes afterwards. The table
    ''' that InitClass adds is therefore never seen by SchemaChanged, which reacts only to removals
    ''' anyway.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Call InitClass()
        ' A single delegate instance handles both collections, so a removed table or a removed
        ' relation both lead to InitVars.
        Dim schemaChangedDelegate As CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedDelegate
        AddHandler Me.Relations.CollectionChanged, schemaChangedDelegate
    End Sub

    ''' <summary>
    ''' Deserialization constructor. It uses the embedded "XmlSchema" string when one is present,
    ''' and otherwise falls back to the same fixed schema as the default constructor. Either way the
    ''' table data is then loaded by GetSerializationData.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)

        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If (strSchema Is Nothing) = False Then

            ' The schema is parsed into a scratch DataSet rather than into Me. That way the typed
            ' table can be created from the parsed table and receive its columns afterwards
            ' through Merge.
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The copy constructor of the typed table takes only table-level settings, not
            ' columns. If the schema has no table with this name, nothing typed is added, and
            ' Merge brings any other tables in as plain DataTables.
            If (ds.Tables("M_HtsTreePageOrder") Is Nothing) = False Then
                Me.Tables.Add(New M_HtsTreePageOrderDataTable(ds.Tables("M_HtsTreePageOrder")))
            End If
            ' DataSet-level settings are copied before the merge, so that EnforceConstraints and
            ' CaseSensitive from the serialized schema apply while the columns and constraints are
            ' being added.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets the merge create, inside the typed table, the columns
            ' and constraints that the schema-only scratch DataSet defines. The scratch DataSet
            ' holds no rows at this point.
            Me.Merge(ds, False, MissingSchemaAction.Add)
            ' Must follow the merge, because the columns only exist after it. Without this call
            ' the cached column fields would stay Nothing and every typed row property would fail.
            Call InitVars()
        Else
            Call InitClass()
        End If
        ' Runs after the tables are in place, so the serialized rows have a schema to be loaded
        ' into.
        Me.GetSerializationData(info, context)
        ' Handlers are attached last, so the table added during rebuilding does not trigger
        ' SchemaChanged.
        Dim schemaChangedDelegate As CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedDelegate
        AddHandler Me.Relations.CollectionChanged, schemaChangedDelegate
    End Sub

    ''' <summary>
    ''' Returns the cached field rather than looking the table up by name. It is Nothing when the
    ''' table was absent from a deserialized or XML-read schema.
    ''' </summary>
    <System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property M_HtsTreePageOrder() As M_HtsTreePageOrderDataTable
        Get
            Return Me.tableM_HtsTreePageOrder
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the schema into a new instance of this type. InitVars is then called
    ''' on the copy so that its cached fields refer to the copy's own table and columns, not to this
    ''' instance's.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim dst As HtsTreePageOrderData
        dst = _
          CType(MyBase.Clone, HtsTreePageOrderData)
        dst.InitVars()
        Return dst
    End Function

    ''' <summary>
    ''' Returning False keeps the Tables collection out of designer serialization. The schema
    ''' travels through GetSchemaSerializable instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Used when the DataSet is read as XML. Reset discards the current tables, then the XML
    ''' (schema and data) is read into a scratch DataSet and rebuilt into Me in the same order as
    ''' the deserialization constructor. Here Merge also brings the rows in.
    ''' </summary>
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As XmlReader)

        Call Me.Reset()

        Dim ds As New DataSet

        ds.ReadXml(reader)

        ' If the XML contains no M_HtsTreePageOrder table, no typed table is created, and the
        ' M_HtsTreePageOrder property returns Nothing after InitVars.
        If (ds.Tables("M_HtsTreePageOrder") Is Nothing) = False Then
            Me.Tables.Add(New M_HtsTreePageOrderDataTable(ds.Tables("M_HtsTreePageOrder")))
        End If
        Me.DataSetName = ds.DataSetName
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        Me.EnforceConstraints = ds.EnforceConstraints
        Me.Merge(ds, False, MissingSchemaAction.Add)
        Call InitVars()
    End Sub

    ''' <summary>
    ''' Writes the current schema into memory and parses it back as an XmlSchema object for XML
    ''' serialization.
    ''' </summary>
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As New System.IO.MemoryStream()
        Me.WriteXmlSchema(New XmlTextWriter(stream, Nothing))
        ' Rewinds the stream after writing. Without this, the reader would start at the end of the
        ' stream and find no schema.
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New XmlTextReader(stream), Nothing)
    End Function

    ''' <summary>
    ''' Re-binds the cached table by name and then has the table re-bind its columns. If the table
    ''' is missing, the field becomes Nothing and column re-binding is skipped, so callers must
    ''' check the property for Nothing after loading foreign schemas.
    ''' </summary>
    Friend Sub InitVars()
        Me.tableM_HtsTreePageOrder = CType(Me.Tables("M_HtsTreePageOrder"), M_HtsTreePageOrderDataTable)
        If (Me.tableM_HtsTreePageOrder Is Nothing) = False Then
            Me.tableM_HtsTreePageOrder.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Fixed schema for a freshly built instance. It uses en-US culture and case-insensitive
    ''' comparisons, and constraints are enforced, so the primary key is checked each time a row is
    ''' added.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = HtsTreePageOrderData.TypeDataSetId
        Me.Prefix = ""
        Me.Locale = New System.Globalization.CultureInfo("en-US")
        Me.CaseSensitive = False
        Me.EnforceConstraints = True
        Me.tableM_HtsTreePageOrder = New M_HtsTreePageOrderDataTable()
        Me.Tables.Add(Me.tableM_HtsTreePageOrder)
    End Sub

    ''' <summary>
    ''' Keeps the typed table property out of designer serialization, in line with
    ''' ShouldSerializeTables.
    ''' </summary>
    Private Function ShouldSerializeM_HtsTreePageOrder() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Only removals trigger re-binding. Removing the table sets the cached field to Nothing, while
    ''' additions are expected to be followed by an explicit InitVars, as the load paths above do.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Call Me.InitVars()
        End If
    End Sub

#Region " type M_HtsTreePageOrderDataTable "
    ''' <summary>
    ''' Signature of the four typed row events. They carry an M_HtsTreePageOrderRowChangeEvent
    ''' instead of the plain DataRowChangeEventArgs.
    ''' </summary>
    Public Delegate Sub M_HtsTreePageOrderRowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsTreePageOrderRowChangeEvent)

    ''' <summary>
    ''' Typed table holding the page order rows. It caches its DataColumn objects in fields, creates
    ''' M_HtsTreePageOrderRow instances for new rows, and re-raises the base row events with typed
    ''' arguments.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class M_HtsTreePageOrderDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column references. InitClass creates them for a new table and InitVars looks them
        ''' up by name for a cloned or merged table. The row class reads column names through these
        ''' fields on every property access.
        ''' </summary>
        Private columnJimushoID As DataColumn
        Private columnMeisaiID As DataColumn
        Private columnReleaseVersion As DataColumn
        Private columnDefaultOrder As DataColumn
        Private columnCustomOrder As DataColumn
        Private columnDisplayKbn As DataColumn
        Private columnGroupName As DataColumn
        Private columnDisplayGroupName As DataColumn
        Private columnToolTip As DataColumn
        Private columnRowVersion As DataColumn
        Private columnLastUpdateUserID As DataColumn
        Private columnLastUpdateTime As DataColumn

        ''' <summary>
        ''' Builds all columns and the primary key. Both CreateInstance and the DataSet's InitClass
        ''' rely on this constructor.
        ''' </summary>
        Friend Sub New()
            MyBase.New("M_HtsTreePageOrder")
            Call Me.InitClass()
        End Sub

        ''' <summary>
        ''' Copies only table-level settings from an existing table. Columns and rows come later
        ''' through Merge. The argument must belong to a DataSet, because its DataSet is read here.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the source
            ' DataSet's values. For example, a table with locale ja-JP inside an en-US DataSet
            ' keeps ja-JP, while a table matching en-US inherits from whichever DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString() <> table.DataSet.Locale.ToString()) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

        ''' <summary>
        ''' Counts every entry in Rows, which still includes rows marked Deleted until AcceptChanges
        ''' removes them.
        ''' </summary>
        <System.ComponentModel.Browsable(False)> _
      Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The column accessors are Friend, so code outside the assembly reaches columns only by
        ''' name. The row class uses them to get column names.
        ''' </summary>
        Friend ReadOnly Property JimushoIDColumn() As DataColumn
            Get
                Return Me.columnJimushoID
            End Get
        End Property

        Friend ReadOnly Property MeisaiIDColumn() As DataColumn
            Get
                Return Me.columnMeisaiID
            End Get
        End Property

        Friend ReadOnly Property ReleaseVersionColumn() As DataColumn
            Get
                Return Me.columnReleaseVersion
            End Get
        End Property

        Friend ReadOnly Property DefaultOrderColumn() As DataColumn
            Get
                Return Me.columnDefaultOrder
            End Get
        End Property

        Friend ReadOnly Property CustomOrderColumn() As DataColumn
            Get
                Return Me.columnCustomOrder
            End Get
        End Property

        Friend ReadOnly Property DisplayKbnColumn() As DataColumn
            Get
                Return Me.columnDisplayKbn
            End Get
        End Property

        Friend ReadOnly Property GroupNameColumn() As DataColumn
            Get
                Return Me.columnGroupName
            End Get
        End Property

        Friend ReadOnly Property DisplayGroupNameColumn() As DataColumn
            Get
                Return Me.columnDisplayGroupName
            End Get
        End Property

        Friend ReadOnly Property ToolTipColumn() As DataColumn
            Get
                Return Me.columnToolTip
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
        ''' Casts the row at the given position. An index outside 0 to Count - 1 fails inside the
        ''' Rows collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsTreePageOrderRow
            Get
                Return CType(Me.Rows(index), M_HtsTreePageOrderRow)
            End Get
        End Property

        ''' <summary>
        ''' These events are raised by the OnRow overrides below, after the base DataTable events
        ''' have fired.
        ''' </summary>
        Public Event M_HtsTreePageOrderRowChanged As M_HtsTreePageOrderRowChangeEventHandler
        Public Event M_HtsTreePageOrderRowChanging As M_HtsTreePageOrderRowChangeEventHandler
        Public Event M_HtsTreePageOrderRowDeleted As M_HtsTreePageOrderRowChangeEventHandler
        Public Event M_HtsTreePageOrderRowDeleting As M_HtsTreePageOrderRowChangeEventHandler

        ''' <summary>
        ''' The row must have been created by this table's NewM_HtsTreePageOrderRow. A duplicate
        ''' JimushoID and MeisaiID pair fails the primary key on add.
        ''' </summary>
        Public Overloads Sub AddM_HtsTreePageOrderRow(ByVal row As M_HtsTreePageOrderRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates a row and fills it positionally through ItemArray. The array order must match
        ''' the column order of InitClass, so JimushoID goes to column 0 and LastUpdateTime to
        ''' column 11. A row whose JimushoID and MeisaiID, such as "A" and 3, already exist is
        ''' rejected by the primary key when added.
        ''' </summary>
        Public Overloads Function AddM_HtsTreePageOrderRow(ByVal JimushoID As String, _
                                                           ByVal MeisaiID As Integer, _
                                                           ByVal ReleaseVersion As Integer, _
                                                           ByVal DefaultOrder As Integer, _
                                                           ByVal CustomOrder As Integer, _
                                                           ByVal DisplayKbn As Boolean, _
                                                           ByVal GroupName As String, _
                                                           ByVal DisplayGroupName As String, _
                                                           ByVal ToolTip As String, _
                                                           ByVal RowVersion As Byte(), _
                                                           ByVal LastUpdateUserID As String, _
                                                           ByVal LastUpdateTime As Date) As M_HtsTreePageOrderRow

            Dim rowM_HtsTreePageOrderRow As M_HtsTreePageOrderRow = CType(Me.NewRow, M_HtsTreePageOrderRow)
            rowM_HtsTreePageOrderRow.ItemArray = New Object() {JimushoID, _
                                                               MeisaiID, _
                                                               ReleaseVersion, _
                                                               DefaultOrder, _
                                                               CustomOrder, _
                                                               DisplayKbn, _
                                                               GroupName, _
                                                               DisplayGroupName, _
                                                               ToolTip, _
                                                               RowVersion, _
                                                               LastUpdateUserID, _
                                                               LastUpdateTime}
            Me.Rows.Add(rowM_HtsTreePageOrderRow)
            Return rowM_HtsTreePageOrderRow
        End Function

        ''' <summary>
        ''' Looks the row up by the primary key declared in InitClass, with values given in key
        ''' column order. It returns Nothing when no row matches. A table rebuilt from a schema
        ''' without a primary key cannot be searched this way.
        ''' </summary>
        Public Function FindByJimushoIDMeisaiID(ByVal JimushoID As String, _
                                                ByVal MeisaiID As Integer) As M_HtsTreePageOrderRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, MeisaiID}), M_HtsTreePageOrderRow)
        End Function

        ''' <summary>
        ''' Lets For Each run over the table directly. Each item is an M_HtsTreePageOrderRow because
        ''' of NewRowFromBuilder.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' Re-binds the cached column fields of the clone to the clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As M_HtsTreePageOrderDataTable = _
              CType(MyBase.Clone, M_HtsTreePageOrderDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base class create a typed instance when cloning or copying, instead of a plain
        ''' DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New M_HtsTreePageOrderDataTable()
        End Function

        ''' <summary>
        ''' Looks up each column by name. A column that is absent leaves its field Nothing without
        ''' error here, and reading the matching row property then fails when it asks that field for
        ''' its ColumnName.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnJimushoID = Me.Columns("JimushoID")
            Me.columnMeisaiID = Me.Columns("MeisaiID")
            Me.columnReleaseVersion = Me.Columns("ReleaseVersion")
            Me.columnDefaultOrder = Me.Columns("DefaultOrder")
            Me.columnCustomOrder = Me.Columns("CustomOrder")
            Me.columnDisplayKbn = Me.Columns("DisplayKbn")
            Me.columnGroupName = Me.Columns("GroupName")
            Me.columnDisplayGroupName = Me.Columns("DisplayGroupName")
            Me.columnToolTip = Me.Columns("ToolTip")
            Me.columnRowVersion = Me.Columns("RowVersion")
            Me.columnLastUpdateUserID = Me.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = Me.Columns("LastUpdateTime")
        End Sub

        ''' <summary>
        ''' Column order here defines the ItemArray positions used by AddM_HtsTreePageOrderRow.
        ''' Every column uses element mapping and has no expression.
        ''' </summary>
        Private Sub InitClass()
            Me.columnJimushoID = New DataColumn("JimushoID", _
                   GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnJimushoID)
            Me.columnMeisaiID = New DataColumn("MeisaiID", _
                   GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMeisaiID)
            Me.columnReleaseVersion = New DataColumn("ReleaseVersion", _
                   GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnReleaseVersion)
            Me.columnDefaultOrder = New DataColumn("DefaultOrder", _
                   GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDefaultOrder)
            Me.columnCustomOrder = New DataColumn("CustomOrder", _
                   GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCustomOrder)
            Me.columnDisplayKbn = New DataColumn("DisplayKbn", _
                   GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDisplayKbn)
            Me.columnGroupName = New DataColumn("GroupName", _
                   GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnGroupName)
            Me.columnDisplayGroupName = New DataColumn("DisplayGroupName", _
                   GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDisplayGroupName)
            Me.columnToolTip = New DataColumn("ToolTip", _
                   GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnToolTip)
            Me.columnRowVersion = New DataColumn("RowVersion", _
                   GetType(System.Byte()), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New DataColumn("LastUpdateUserID", _
                   GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New DataColumn("LastUpdateTime", _
                   GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLastUpdateTime)
            ' The final True makes this constraint the table's primary key, which is what makes
            ' Rows.Find in FindByJimushoIDMeisaiID work.
            Me.Constraints.Add(New UniqueConstraint("HtsTreePageOrderDataKey1", _
                           New DataColumn() {Me.columnJimushoID, Me.columnMeisaiID}, True))
            ' Both key columns reject DBNull, which is why the row class has no IsNull or SetNull
            ' pair for them.
            Me.columnJimushoID.AllowDBNull = False
            Me.columnMeisaiID.AllowDBNull = False
            ' Marked read-only, so this value is meant to be supplied when the row is created or
            ' loaded rather than edited later.
            Me.columnRowVersion.ReadOnly = True
        End Sub

        ''' <summary>
        ''' Returns a detached typed row with this table's schema. It is not part of the table until
        ''' it is passed to AddM_HtsTreePageOrderRow.
        ''' </summary>
        Public Function NewM_HtsTreePageOrderRow() As M_HtsTreePageOrderRow
            Return CType(Me.NewRow, M_HtsTreePageOrderRow)
        End Function

        ''' <summary>
        ''' Makes every NewRow call produce an M_HtsTreePageOrderRow. The casts in Item,
        ''' NewM_HtsTreePageOrderRow and the event overrides depend on this.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New M_HtsTreePageOrderRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(M_HtsTreePageOrderRow)
        End Function

        ''' <summary>
        ''' Base handlers run first. The typed event is created and raised only when a handler is
        ''' attached, avoiding an event-args object per change otherwise.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsTreePageOrderRowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsTreePageOrderRowChanged(Me, New M_HtsTreePageOrderRowChangeEvent( _
                            CType(e.Row, M_HtsTreePageOrderRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Runs before the change is committed, so a handler that throws here stops the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsTreePageOrderRowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsTreePageOrderRowChanging(Me, New M_HtsTreePageOrderRowChangeEvent( _
                            CType(e.Row, M_HtsTreePageOrderRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised after a row has been marked Deleted, with the row still reachable through the
        ''' event arguments.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsTreePageOrderRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsTreePageOrderRowDeleted(Me, New M_HtsTreePageOrderRowChangeEvent( _
                            CType(e.Row, M_HtsTreePageOrderRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised before a row is marked Deleted. As with RowChanging, an exception from a handler
        ''' stops the deletion.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsTreePageOrderRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsTreePageOrderRowDeleting(Me, New M_HtsTreePageOrderRowChangeEvent( _
                            CType(e.Row, M_HtsTreePageOrderRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Removes the row from the collection outright rather than marking it Deleted, so no
        ''' Deleted row remains for later change tracking.
        ''' </summary>
        Public Sub RemoveM_HtsTreePageOrderRow(ByVal row As M_HtsTreePageOrderRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

#End Region

#Region " type M_HtsTreePageOrderRow "
    ''' <summary>
    ''' Typed row. It exposes each column twice: an N-prefixed Object property that passes DBNull
    ''' through unchanged, and a typed property that converts the value.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
   Public Class M_HtsTreePageOrderRow
        Inherits DataRow

        ''' <summary>
        ''' Owning table, captured when the row is built. It supplies the column names for every
        ''' property.
        ''' </summary>
        Private tableM_HtsTreePageOrder As M_HtsTreePageOrderDataTable

        ''' <summary>
        ''' The builder comes from NewRow on an M_HtsTreePageOrderDataTable, so the cast to the
        ''' typed table always applies to rows created by this code.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsTreePageOrder = CType(Me.Table, M_HtsTreePageOrderDataTable)
        End Sub

        ''' <summary>
        ''' Raw access, where the getter returns DBNull as is and the setter accepts DBNull. Use
        ''' these N-prefixed properties when null must survive a read and write round trip.
        ''' </summary>
        Public Property NJimushoID() As Object
            Get
                Return Me.Item(Me.tableM_HtsTreePageOrder.JimushoIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me.Item(Me.tableM_HtsTreePageOrder.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Key column. The value is passed through NullReplace.NStr without the
        ''' InvalidCastException wrapping used by the non-key getters.
        ''' </summary>
        Public Property JimushoID() As String
            Get
                Return NullReplace.NStr(Me.Item(Me.tableM_HtsTreePageOrder.JimushoIDColumn.ColumnName))
            End Get
            Set(ByVal value As String)
                Me.Item(Me.tableM_HtsTreePageOrder.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NMeisaiID() As Object
            Get
                Return Me.Item(Me.tableM_HtsTreePageOrder.MeisaiIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me.Item(Me.tableM_HtsTreePageOrder.MeisaiIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer key column read through NullReplace.NInt. The setter boxes the Integer into the
        ''' Int32 column.
        ''' </summary>
        Public Property MeisaiID() As Integer
            Get
                Return NullReplace.NInt(Me.Item(Me.tableM_HtsTreePageOrder.MeisaiIDColumn.ColumnName))
            End Get
            Set(ByVal value As Integer)
                Me.Item(Me.tableM_HtsTreePageOrder.MeisaiIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NReleaseVersion() As Object
            Get
                Return Me.Item(Me.tableM_HtsTreePageOrder.ReleaseVersionColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me.Item(Me.tableM_HtsTreePageOrder.ReleaseVersionColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The value goes through NullReplace.NInt. Any InvalidCastException raised while reading
        ''' is rethrown as StrongTypingException, keeping the cast error as the inner exception.
        ''' Check IsReleaseVersionNull first when null is possible.
        ''' </summary>
        Public Property ReleaseVersion() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me.Item(Me.tableM_HtsTreePageOrder.ReleaseVersionColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me.Item(Me.tableM_HtsTreePageOrder.ReleaseVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Property NDefaultOrder() As Object
            Get
                Return Me.Item(Me.tableM_HtsTreePageOrder.DefaultOrderColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me.Item(Me.tableM_HtsTreePageOrder.DefaultOrderColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Same conversion and exception wrapping as ReleaseVersion.
        ''' </summary>
        Public Property DefaultOrder() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me.Item(Me.tableM_HtsTreePageOrder.DefaultOrderColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me.Item(Me.tableM_HtsTreePageOrder.DefaultOrderColumn.ColumnName) = value
            End Set
        End Property

        Public Property NCustomOrder() As Object
            Get
                Return Me.Item(Me.tableM_HtsTreePageOrder.CustomOrderColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me.Item(Me.tableM_HtsTreePageOrder.CustomOrderColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Same conversion and exception wrapping as ReleaseVersion.
        ''' </summary>
        Public Property CustomOrder() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me.Item(Me.tableM_HtsTreePageOrder.CustomOrderColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me.Item(Me.tableM_HtsTreePageOrder.CustomOrderColumn.ColumnName) = value
            End Set
        End Property

        Public Property NDisplayKbn() As Object
            Get
                Return Me.Item(Me.tableM_HtsTreePageOrder.DisplayKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me.Item(Me.tableM_HtsTreePageOrder.DisplayKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean column read through NullReplace.NBool, with the same exception wrapping as the
        ''' integer getters.
        ''' </summary>
        Public Property DisplayKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me.Item(Me.tableM_HtsTreePageOrder.DisplayKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me.Item(Me.tableM_HtsTreePageOrder.DisplayKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NGroupName() As Object
            Get
                Return Me.Item(Me.tableM_HtsTreePageOrder.GroupNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me.Item(Me.tableM_HtsTreePageOrder.GroupNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String column read through NullReplace.NStr, with InvalidCastException rethrown as
        ''' StrongTypingException.
        ''' </summary>
        Public Property GroupName() As String
            Get
                Try
                    Return NullReplace.NStr(Me.Item(Me.tableM_HtsTreePageOrder.GroupNameColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me.Item(Me.tableM_HtsTreePageOrder.GroupNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property NDisplayGroupName() As Object
            Get
                Return Me.Item(Me.tableM_HtsTreePageOrder.DisplayGroupNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me.Item(Me.tableM_HtsTreePageOrder.DisplayGroupNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Same string conversion and exception wrapping as GroupName.
        ''' </summary>
        Public Property DisplayGroupName() As String
            Get
                Try
                    Return NullReplace.NStr(Me.Item(Me.tableM_HtsTreePageOrder.DisplayGroupNameColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me.Item(Me.tableM_HtsTreePageOrder.DisplayGroupNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property NToolTip() As Object
            Get
                Return Me.Item(Me.tableM_HtsTreePageOrder.ToolTipColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me.Item(Me.tableM_HtsTreePageOrder.ToolTipColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Same string conversion and exception wrapping as GroupName.
        ''' </summary>
        Public Property ToolTip() As String
            Get
                Try
                    Return NullReplace.NStr(Me.Item(Me.tableM_HtsTreePageOrder.ToolTipColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me.Item(Me.tableM_HtsTreePageOrder.ToolTipColumn.ColumnName) = value
            End Set
        End Property

        Public Property NRowVersion() As Object
            Get
                Return Me.Item(Me.tableM_HtsTreePageOrder.RowVersionColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me.Item(Me.tableM_HtsTreePageOrder.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Cast directly with CType and no NullReplace call. A DBNull value fails the cast and
        ''' surfaces as StrongTypingException, so check IsRowVersionNull first. The returned array
        ''' is the one stored in the row.
        ''' </summary>
        Public Property RowVersion() As Byte()
            Get
                Try
                    Return CType(Me.Item(Me.tableM_HtsTreePageOrder.RowVersionColumn.ColumnName), Byte())
                Catch e As InvalidCastException
                    Throw New StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Byte())
                Me.Item(Me.tableM_HtsTreePageOrder.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Property NLastUpdateUserID() As Object
            Get
                Return Me.Item(Me.tableM_HtsTreePageOrder.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me.Item(Me.tableM_HtsTreePageOrder.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Same string conversion and exception wrapping as GroupName.
        ''' </summary>
        Public Property LastUpdateUserID() As String
            Get
                Try
                    Return NullReplace.NStr(Me.Item(Me.tableM_HtsTreePageOrder.LastUpdateUserIDColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me.Item(Me.tableM_HtsTreePageOrder.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NLastUpdateTime() As Object
            Get
                Return Me.Item(Me.tableM_HtsTreePageOrder.LastUpdateTimeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me.Item(Me.tableM_HtsTreePageOrder.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Converted with CDate, which rejects DBNull with InvalidCastException. That surfaces as
        ''' StrongTypingException, so IsLastUpdateTimeNull should be checked before reading.
        ''' </summary>
        Public Property LastUpdateTime() As Date
            Get
                Try
                    Return CDate(Me.Item(Me.tableM_HtsTreePageOrder.LastUpdateTimeColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me.Item(Me.tableM_HtsTreePageOrder.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Each Is...Null and Set...Null pair works on the nullable columns. The Is...Null function
        ''' tests the stored value for DBNull, and the Set...Null method writes Convert.DBNull,
        ''' which equals DBNull.Value.
        ''' </summary>
        Public Function IsReleaseVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsTreePageOrder.ReleaseVersionColumn.ColumnName)
        End Function

        Public Sub SetReleaseVersionNull()
            Me.Item(Me.tableM_HtsTreePageOrder.ReleaseVersionColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsDefaultOrderNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsTreePageOrder.DefaultOrderColumn.ColumnName)
        End Function

        Public Sub SetDefaultOrderNull()
            Me.Item(Me.tableM_HtsTreePageOrder.DefaultOrderColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsCustomOrderNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsTreePageOrder.CustomOrderColumn.ColumnName)
        End Function

        Public Sub SetCustomOrderNull()
            Me.Item(Me.tableM_HtsTreePageOrder.CustomOrderColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsDisplayKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsTreePageOrder.DisplayKbnColumn.ColumnName)
        End Function

        Public Sub SetDisplayKbnNull()
            Me.Item(Me.tableM_HtsTreePageOrder.DisplayKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsGroupNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsTreePageOrder.GroupNameColumn.ColumnName)
        End Function

        Public Sub SetGroupNameNull()
            Me.Item(Me.tableM_HtsTreePageOrder.GroupNameColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsDisplayGroupNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsTreePageOrder.DisplayGroupNameColumn.ColumnName)
        End Function

        Public Sub SetDisplayGroupNameNull()
            Me.Item(Me.tableM_HtsTreePageOrder.DisplayGroupNameColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsToolTipNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsTreePageOrder.ToolTipColumn.ColumnName)
        End Function

        Public Sub SetToolTipNull()
            Me.Item(Me.tableM_HtsTreePageOrder.ToolTipColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The reliable way to detect a missing value before calling the RowVersion getter, which
        ''' has no null substitution.
        ''' </summary>
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsTreePageOrder.RowVersionColumn.ColumnName)
        End Function

        Public Sub SetRowVersionNull()
            Me.Item(Me.tableM_HtsTreePageOrder.RowVersionColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsTreePageOrder.LastUpdateUserIDColumn.ColumnName)
        End Function

        Public Sub SetLastUpdateUserIDNull()
            Me.Item(Me.tableM_HtsTreePageOrder.LastUpdateUserIDColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The reliable way to detect a missing value before calling the LastUpdateTime getter,
        ''' which has no null substitution.
        ''' </summary>
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsTreePageOrder.LastUpdateTimeColumn.ColumnName)
        End Function

        Public Sub SetLastUpdateTimeNull()
            Me.Item(Me.tableM_HtsTreePageOrder.LastUpdateTimeColumn.ColumnName) = System.Convert.DBNull
        End Sub

    End Class

#End Region

#Region " type M_HtsTreePageOrderRowChangeEvent "
    ''' <summary>
    ''' Event arguments for the typed row events. The row and the action are fixed at construction
    ''' and exposed read-only.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
   Public Class M_HtsTreePageOrderRowChangeEvent
        Inherits EventArgs

        Private eventRow As M_HtsTreePageOrderRow
        Private eventAction As DataRowAction

        ''' <summary>
        ''' Stores the row as a reference rather than a snapshot, so handlers see its current
        ''' values.
        ''' </summary>
        Public Sub New(ByVal row As M_HtsTreePageOrderRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As M_HtsTreePageOrderRow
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

End Class
End Namespace

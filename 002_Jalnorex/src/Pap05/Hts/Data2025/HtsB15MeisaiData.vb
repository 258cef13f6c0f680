' A typed ADO.NET DataSet that holds one detail table whose rows are keyed by JimushoID, NaibuID
' and MeisaiID and carry string, decimal, byte-array and date values. The DataSet builds the table
' in one of three ways: fresh through InitClass, from a schema saved in serialization info, or
' from XML. Each path that rebuilds the schema ends in InitVars, which rebinds the cached table
' and column fields by name. The row accessors rely on those fields. The table class adds typed
' row creation, lookup by the three key columns and typed row events, and rows convert values
' through the NullReplace helpers imported here.
Imports Jalnorex.Pap05.Framework.Library.NullReplace

Namespace Pap05.Hts.Data2025
'''*****************************************************************************
'''** DataSet             : HtsB15Meisai
'''** 
'''** ファイル名          : HtsB15Meisai.xsd
'''*****************************************************************************
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.DesignerCategory("code"), _
 System.ComponentModel.ToolboxItem(True)> _
Public Class HtsB15MeisaiData
    Inherits DataSet

    '*************************************************************************
    '**  DataSet名称
    '*************************************************************************
    Public Const TypeDataSetId As String = "HtsB15MeisaiData"

    ''' <summary>
    ''' Cached reference to the detail table, set by InitClass or InitVars. It is Nothing whenever
    ''' the Tables collection holds no table named M_HtsB15Meisai, and then the M_HtsB15Meisai
    ''' property returns Nothing.
    ''' </summary>
    Private tableM_HtsB15Meisai As M_HtsB15MeisaiDataTable

#Region " デフォルト コンストラクタ "

    ''' <summary>
    ''' Builds the schema through InitClass first and only then hooks the collection events, so
    ''' adding the initial table does not reach SchemaChanged.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        '初期化
        InitClass()
        '-----------------------------
        'イベントの設定
        '-----------------------------
        Dim schemaChangedDelegate As New System.ComponentModel.CollectionChangeEventHandler(AddressOf SchemaChanged)
        ' One handler serves both collections, so removing a table or a relation makes InitVars
        ' rebind the cached table field.
        AddHandler Me.Tables.CollectionChanged, schemaChangedDelegate
        AddHandler Me.Relations.CollectionChanged, schemaChangedDelegate
    End Sub

    ''' <summary>
    ''' Deserialization constructor: if a schema string was saved, the table is rebuilt from it;
    ''' otherwise the default schema is created, and in both cases the row data is loaded
    ''' afterwards.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        ' The value is read as a String, and a missing schema gives Nothing, which selects the
        ' InitClass branch below.
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If (strSchema IsNot Nothing) Then
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table is made through the copying constructor, which takes only the name
            ' and table-level properties; the columns come from the Merge below.
            If (ds.Tables("M_HtsB15Meisai") IsNot Nothing) Then
                Me.Tables.Add(New M_HtsB15MeisaiDataTable(ds.Tables("M_HtsB15Meisai")))
            End If
            ' Dataset-level settings are copied from the parsed schema instead of the defaults
            ' that InitClass would set, so a schema saved with another locale or case rule keeps
            ' it.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add brings the columns and constraints of the parsed
            ' schema into the typed table. InitVars has to run after this step, because before it
            ' the column names it looks up do not exist yet.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Rebinds the cached table and column fields to the objects just created. Without this
            ' step the row accessors would dereference Nothing column fields.
            InitVars()
        Else
            '初期化
            InitClass()
        End If
        ' Loads the serialized row data into the schema built above, so the schema has to be
        ' complete before this call.
        Me.GetSerializationData(info, context)
        '-----------------------------
        'イベントの設定
        '-----------------------------
        Dim schemaChangedDelegate As New System.ComponentModel.CollectionChangeEventHandler(AddressOf SchemaChanged)
        ' The handlers are attached only after deserialization, so the table additions made above
        ' do not reach SchemaChanged.
        AddHandler Me.Tables.CollectionChanged, schemaChangedDelegate
        AddHandler Me.Relations.CollectionChanged, schemaChangedDelegate
    End Sub

#End Region

#Region "Dataアクセッサー"
    '*************************************************************************
    '** HTSB15_MEISAI.
    '*************************************************************************

    <System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property M_HtsB15Meisai() As M_HtsB15MeisaiDataTable
        Get
            ' Returns the cached field, not a fresh lookup in Tables, so the result is only as
            ' current as the last InitClass or InitVars call.
            Return Me.tableM_HtsB15Meisai
        End Get
    End Property


#End Region

#Region " 初期化 "

    '***********************************************************************
    '* 機能：全てのテーブルを初期化する。
    '***********************************************************************
    Public Overrides Function Clone() As DataSet
        ' The base Clone copies the schema into a new HtsB15MeisaiData, but the copy's cached
        ' fields still need InitVars to point at its own table and columns.
        Dim cln As HtsB15MeisaiData = CType(MyBase.Clone, HtsB15MeisaiData)
        '初期化
        cln.InitVars()

        Return cln
    End Function

    ''' <summary>
    ''' Returning False keeps designer code serialization from writing the Tables collection, and
    ''' the typed schema recreates the table instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same reasoning as ShouldSerializeTables, applied to the Relations collection.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Replaces the whole dataset with the contents of an XML reader by parsing into a temporary
    ''' DataSet and copying its table, settings and data, in the same order as the deserialization
    ''' constructor.
    ''' </summary>
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        ' Reset empties the dataset first, so the table added below is the only one of that name
        ' and the Merge does not collide with old rows.
        Me.Reset()
        Dim ds As DataSet = New DataSet
        ' ReadXml can read inline schema or infer one from the data, so the table's columns depend
        ' on what the XML contains.
        ds.ReadXml(reader)
        ' If the XML has no M_HtsB15Meisai table, none is added, and InitVars later leaves the
        ' cached field as Nothing.
        If (ds.Tables("M_HtsB15Meisai") IsNot Nothing) Then
            Me.Tables.Add(New M_HtsB15MeisaiDataTable(ds.Tables("M_HtsB15Meisai")))
        End If
        Me.DataSetName = ds.DataSetName
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        Me.EnforceConstraints = ds.EnforceConstraints
        Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
        ' As in the deserialization constructor, the rebinding has to come after the Merge that
        ' creates the columns.
        InitVars()
    End Sub

    ''' <summary>
    ''' Produces the XSD for this dataset by writing the schema to memory and parsing it back as an
    ''' XmlSchema object.
    ''' </summary>
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream
        Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinds the stream after writing. Otherwise the reader would start at the end and find
        ' no schema to read.
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
    End Function

    ''' <summary>
    ''' Rebinds the cached table and its column fields by name after any operation that may have
    ''' replaced them, such as a clone, a deserialization, an XML load or a removal.
    ''' </summary>
    Friend Sub InitVars()
        ' CType requires any table named M_HtsB15Meisai to be the typed class. A plain DataTable
        ' of that name would make the cast throw InvalidCastException.
        Me.tableM_HtsB15Meisai = CType(MyBase.Tables("M_HtsB15Meisai"), M_HtsB15MeisaiDataTable)
        '初期化
        If (Me.tableM_HtsB15Meisai IsNot Nothing) Then
            ' The column fields are rebound only when the table exists. When it is missing, the
            ' dataset field stays Nothing and nothing else is touched.
            Me.tableM_HtsB15Meisai.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Builds the default schema: the dataset settings, then the single typed table, whose own
    ''' constructor creates the columns and the key.
    ''' </summary>
    Private Sub InitClass()

        '***************************************
        '* Set generic properties
        '***************************************
        Me.DataSetName() = HtsB15MeisaiData.TypeDataSetId
        Me.Prefix() = ""
        ' The en-US culture together with CaseSensitive False governs string comparisons in the
        ' table, so key lookups on JimushoID ignore case. For example, Find with "a01" matches a
        ' row stored with "A01".
        Me.Locale() = New System.Globalization.CultureInfo("en-US")
        Me.CaseSensitive() = False
        Me.EnforceConstraints() = True
        '***************************************
        '* Add tables
        '***************************************
        Me.tableM_HtsB15Meisai = New M_HtsB15MeisaiDataTable
        ' Adding the table through MyBase.Tables during construction happens before the
        ' CollectionChanged handler exists, so SchemaChanged is not called here.
        MyBase.Tables.Add(Me.tableM_HtsB15Meisai)
    End Sub

    '**
    '** IDE でのシリアル化プロセスを制御します。
    '**
    Private Function ShouldSerializeM_HtsB15Meisai() As Boolean
        ' The designer uses the ShouldSerialize naming convention to look for this method.
        ' Returning False keeps the table property out of generated designer code.
        Return False
    End Function


    '**
    '** テーブルの追加または削除の際に発生し、事前定義された変数をリセットします。
    '**
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals trigger a rebind. After a removal, InitVars clears the cached field if the
        ' detail table is gone, and other actions leave the fields unchanged.
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            InitVars()
        End If
    End Sub

#End Region

    ''' <summary>
    ''' The typed detail table. It keeps a field for each of its 11 columns, enforces a three-column
    ''' primary key and raises typed row events; its column fields must be bound before any row
    ''' accessor is used.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class M_HtsB15MeisaiDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' The 11 column fields are filled either by InitClass, which creates the columns, or by
        ''' InitVars, which looks up existing columns by name.
        ''' </summary>
        Private columnJimushoID As DataColumn
        Private columnNaibuID As DataColumn
        Private columnMeisaiID As DataColumn
        Private columnKamokuName As DataColumn
        Private columnShishutsuGaku As DataColumn
        Private columnKojoGaku As DataColumn
        Private columnSashihikiGaku As DataColumn
        Private columnKosaihiSettaiInshokuGaku As DataColumn
        Private columnRowVersion As DataColumn
        Private columnLastUpdateUserID As DataColumn
        Private columnLastUpdateTime As DataColumn

        ''' <summary>
        ''' Creates the table with all columns and the key. This constructor is used by the
        ''' dataset's InitClass and by CreateInstance.
        ''' </summary>
        Friend Sub New()
            MyBase.New("M_HtsB15Meisai")
            InitClass()
        End Sub


        '**********************************************************
        '* Friend constructor - used by DataSet to create tables
        '**********************************************************
        Friend Sub New(ByVal table As DataTable)
            ' Copying constructor used when the dataset rebuilds itself from a schema. It copies
            ' only the table name and table-level properties, and leaves the columns to a later
            ' Merge. The source table must belong to a DataSet, because it is compared against
            ' table.DataSet below.
            MyBase.New(table.TableName)
            ' CaseSensitive, Locale and Namespace are set only where the source table differs from
            ' its own dataset. In all other cases they stay unset, so the table inherits the
            ' values of the dataset it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                MyBase.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                MyBase.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                MyBase.Namespace = table.Namespace
            End If
            ' Prefix, MinimumCapacity and DisplayExpression are copied unconditionally, because
            ' they have no dataset-level counterpart to inherit from.
            MyBase.Prefix = table.Prefix
            MyBase.MinimumCapacity = table.MinimumCapacity
            MyBase.DisplayExpression = table.DisplayExpression
        End Sub

#Region "プロパティ"
        ''' <summary>
        ''' Row count of the table, including rows marked Deleted that are still held in the Rows
        ''' collection.
        ''' </summary>
        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The column properties are Friend, so only code in this assembly can reach the DataColumn
        ''' objects. The rows use them to get column names.
        ''' </summary>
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

        Friend ReadOnly Property MeisaiIDColumn() As DataColumn
            Get
                Return Me.columnMeisaiID
            End Get
        End Property

        Friend ReadOnly Property KamokuNameColumn() As DataColumn
            Get
                Return Me.columnKamokuName
            End Get
        End Property

        Friend ReadOnly Property ShishutsuGakuColumn() As DataColumn
            Get
                Return Me.columnShishutsuGaku
            End Get
        End Property

        Friend ReadOnly Property KojoGakuColumn() As DataColumn
            Get
                Return Me.columnKojoGaku
            End Get
        End Property

        Friend ReadOnly Property SashihikiGakuColumn() As DataColumn
            Get
                Return Me.columnSashihikiGaku
            End Get
        End Property

        Friend ReadOnly Property KosaihiSettaiInshokuGakuColumn() As DataColumn
            Get
                Return Me.columnKosaihiSettaiInshokuGaku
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
        ''' Typed indexer over Rows. An index outside 0 to Count minus 1 throws from the Rows
        ''' collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsB15MeisaiRow
            Get
                Return CType(Me.Rows(index), M_HtsB15MeisaiRow)
            End Get
        End Property
#End Region

#Region " イベント "
        '*************************************************************************
        ' * Property Event
        '*************************************************************************
        Public Event M_HtsB15MeisaiRowChanged As M_HtsB15MeisaiRowChangeEventHandler
        ''' <summary>
        ''' The four typed events mirror the base DataTable row events and carry an
        ''' M_HtsB15MeisaiRowChangeEvent instead of DataRowChangeEventArgs.
        ''' </summary>
        Public Event M_HtsB15MeisaiRowChanging As M_HtsB15MeisaiRowChangeEventHandler
        Public Event M_HtsB15MeisaiRowDeleted As M_HtsB15MeisaiRowChangeEventHandler
        Public Event M_HtsB15MeisaiRowDeleting As M_HtsB15MeisaiRowChangeEventHandler
#End Region

#Region " AddRow / RemoveRow "

        ''' <summary>
        ''' Adds a row that was already created by NewM_HtsB15MeisaiRow. A row that belongs to
        ''' another table, or a duplicate key, is rejected by the Rows collection and the unique
        ''' constraint.
        ''' </summary>
        Public Overloads Sub AddM_HtsB15MeisaiRow(ByVal row As M_HtsB15MeisaiRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates, fills and adds a row in one call, and returns it so the caller can keep a
        ''' reference.
        ''' </summary>
        Public Overloads Function AddM_HtsB15MeisaiRow( _
                    ByVal JimushoID As String, ByVal NaibuID As Integer, _
                    ByVal MeisaiID As Integer, ByVal KamokuName As String, _
                    ByVal ShishutsuGaku As Decimal, ByVal KojoGaku As Decimal, _
                    ByVal SashihikiGaku As Decimal, ByVal KosaihiSettaiInshokuGaku As Decimal, _
                    ByVal RowVersion As Byte(), ByVal LastUpdateUserID As String, _
                    ByVal LastUpdateTime As Date) As M_HtsB15MeisaiRow

            Dim rowM_HtsB15MeisaiRow As M_HtsB15MeisaiRow = CType(Me.NewRow, M_HtsB15MeisaiRow)
            ' The array order must match the column order set up in InitClass, JimushoID first and
            ' LastUpdateTime last. Reordering columns without changing this line would store
            ' values in the wrong columns or fail type conversion.
            rowM_HtsB15MeisaiRow.ItemArray = New Object() {JimushoID, NaibuID, MeisaiID, KamokuName, ShishutsuGaku, KojoGaku, SashihikiGaku, KosaihiSettaiInshokuGaku, RowVersion, LastUpdateUserID, LastUpdateTime}
            ' The row is checked when it is added. A null key column is rejected because the three
            ' key columns disallow DBNull, and a repeated key triple is rejected by the unique
            ' constraint.
            Me.Rows.Add(rowM_HtsB15MeisaiRow)
            Return rowM_HtsB15MeisaiRow
        End Function

        ''' <summary>
        ''' Looks up a row by its primary key. This works only because InitClass marks the
        ''' three-column unique constraint as the primary key.
        ''' </summary>
        Public Function FindByJimushoIDNaibuIDMeisaiID(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal MeisaiID As Integer) As M_HtsB15MeisaiRow
            ' The values must be given in key column order. For example, ("A01", 3, 7) matches the
            ' row whose JimushoID is "A01", NaibuID is 3 and MeisaiID is 7, and Find returns
            ' Nothing when no row matches.
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, MeisaiID}), M_HtsB15MeisaiRow)
        End Function

        ''' <summary>
        ''' Lets For Each run over the table directly. The items come back typed as Object or
        ''' DataRow, although each is an M_HtsB15MeisaiRow at runtime.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

#End Region

#Region " 初期化 "

        ''' <summary>
        ''' The base Clone copies the schema into a new instance made by CreateInstance. InitVars
        ''' then binds the clone's column fields to its own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As M_HtsB15MeisaiDataTable = CType(MyBase.Clone, M_HtsB15MeisaiDataTable)
            '初期化
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Overridden so that clones and other copies made by the base DataTable are of this typed
        ''' class and not a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New M_HtsB15MeisaiDataTable
        End Function

        ''' <summary>
        ''' Looks up each column field by name. A column that is missing from the current schema
        ''' leaves its field as Nothing, and any row accessor using that field would then fail.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnMeisaiID = MyBase.Columns("MeisaiID")
            Me.columnKamokuName = MyBase.Columns("KamokuName")
            Me.columnShishutsuGaku = MyBase.Columns("ShishutsuGaku")
            Me.columnKojoGaku = MyBase.Columns("KojoGaku")
            Me.columnSashihikiGaku = MyBase.Columns("SashihikiGaku")
            Me.columnKosaihiSettaiInshokuGaku = MyBase.Columns("KosaihiSettaiInshokuGaku")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub

        ''' <summary>
        ''' Creates the 11 columns in a fixed order. The typed AddM_HtsB15MeisaiRow overload depends
        ''' on this order.
        ''' </summary>
        Private Sub InitClass()
            '***************************************
            '* Add Columns and Table Properties
            '***************************************
            Me.columnJimushoID = New DataColumn("JimushoID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New DataColumn("NaibuID", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnMeisaiID = New DataColumn("MeisaiID", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeisaiID)
            Me.columnKamokuName = New DataColumn("KamokuName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuName)
            Me.columnShishutsuGaku = New DataColumn("ShishutsuGaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShishutsuGaku)
            Me.columnKojoGaku = New DataColumn("KojoGaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoGaku)
            Me.columnSashihikiGaku = New DataColumn("SashihikiGaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSashihikiGaku)
            Me.columnKosaihiSettaiInshokuGaku = New DataColumn("KosaihiSettaiInshokuGaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKosaihiSettaiInshokuGaku)
            Me.columnRowVersion = New DataColumn("RowVersion", GetType(System.Byte()), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New DataColumn("LastUpdateUserID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New DataColumn("LastUpdateTime", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            ' The third argument, True, makes this constraint the table's primary key. That is
            ' what Rows.Find and FindByJimushoIDNaibuIDMeisaiID rely on.
            Me.Constraints.Add(New System.Data.UniqueConstraint("HtsB15MeisaiDataKey1", New DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnMeisaiID}, True))
            ' Only the three key columns forbid DBNull. Every other column may be null and has its
            ' own IsXxxNull and SetXxxNull pair on the row.
            Me.columnJimushoID.AllowDBNull = False
            Me.columnNaibuID.AllowDBNull = False
            Me.columnMeisaiID.AllowDBNull = False
        End Sub

        ''' <summary>
        ''' Returns a detached typed row that carries the table's schema. It becomes part of the
        ''' table only after AddM_HtsB15MeisaiRow or Rows.Add.
        ''' </summary>
        Public Function NewM_HtsB15MeisaiRow() As M_HtsB15MeisaiRow
            Return CType(Me.NewRow, M_HtsB15MeisaiRow)
        End Function

#End Region

#Region " GetRowの派生クラス "

        ''' <summary>
        ''' NewRow calls this method, so every row the table creates is an M_HtsB15MeisaiRow, and
        ''' the CType casts elsewhere in this class depend on that.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New M_HtsB15MeisaiRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base DataTable which row type it creates, consistent with NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(M_HtsB15MeisaiRow)
        End Function

#End Region

#Region " Rowの変更を通知するイベント "

        ''' <summary>
        ''' The base handler runs first, so untyped RowChanged subscribers are notified before the
        ''' typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The hidden event field is Nothing when no handler is attached. The check avoids
            ' building the typed event args when no one is listening.
            If (Not (Me.M_HtsB15MeisaiRowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsB15MeisaiRowChanged(Me, New M_HtsB15MeisaiRowChangeEvent(CType(e.Row, M_HtsB15MeisaiRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsB15MeisaiRowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsB15MeisaiRowChanging(Me, New M_HtsB15MeisaiRowChangeEvent(CType(e.Row, M_HtsB15MeisaiRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsB15MeisaiRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsB15MeisaiRowDeleted(Me, New M_HtsB15MeisaiRowChangeEvent(CType(e.Row, M_HtsB15MeisaiRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsB15MeisaiRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsB15MeisaiRowDeleting(Me, New M_HtsB15MeisaiRowChangeEvent(CType(e.Row, M_HtsB15MeisaiRow), e.Action))
            End If
        End Sub

#End Region

#Region " 単独Row削除 "

        ''' <summary>
        ''' Removes the row from the Rows collection outright, without leaving it marked as Deleted.
        ''' </summary>
        Public Sub RemoveM_HtsB15MeisaiRow(ByVal row As M_HtsB15MeisaiRow)
            Me.Rows.Remove(row)
        End Sub

#End Region

    End Class

    ''' <summary>
    ''' Typed row. Each value is read and written by column name through the table's cached column
    ''' fields. Each column has a raw Object property (N prefix) that exposes DBNull, and a typed
    ''' property that converts the value.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class M_HtsB15MeisaiRow
        Inherits DataRow

        ''' <summary>
        ''' Captured once at construction. It assumes the owning table is the typed class and that
        ''' its column fields are already bound.
        ''' </summary>
        Private tableM_HtsB15Meisai As M_HtsB15MeisaiDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The cast succeeds because NewRowFromBuilder is the only place rows are created for
            ' this table.
            Me.tableM_HtsB15Meisai = CType(Me.Table, M_HtsB15MeisaiDataTable)
        End Sub

#Region "アクセッサー"

        ''' <summary>
        ''' Raw accessor: the getter returns DBNull as is, and the setter accepts any Object,
        ''' including DBNull.
        ''' </summary>
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsB15Meisai.JimushoIDColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_HtsB15Meisai.JimushoIDColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' The key columns disallow DBNull, so the typed getters for the three key columns have no
        ''' StrongTypingException handling.
        ''' </summary>
        Public Property JimushoID() As String
            Get
                Return NStr(Me(Me.tableM_HtsB15Meisai.JimushoIDColumn.ColumnName))
            End Get
            Set(ByVal Value As String)
                Me(Me.tableM_HtsB15Meisai.JimushoIDColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsB15Meisai.NaibuIDColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_HtsB15Meisai.NaibuIDColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' The setter stores the Integer directly. The getter converts through NInt from the
        ''' imported NullReplace module.
        ''' </summary>
        Public Property NaibuID() As Integer
            Get
                Return NInt(Me(Me.tableM_HtsB15Meisai.NaibuIDColumn.ColumnName))
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableM_HtsB15Meisai.NaibuIDColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NMeisaiID() As Object
            Get
                Return Me(Me.tableM_HtsB15Meisai.MeisaiIDColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_HtsB15Meisai.MeisaiIDColumn.ColumnName) = Value
            End Set
        End Property
        Public Property MeisaiID() As Integer
            Get
                Return NInt(Me(Me.tableM_HtsB15Meisai.MeisaiIDColumn.ColumnName))
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableM_HtsB15Meisai.MeisaiIDColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKamokuName() As Object
            Get
                Return Me(Me.tableM_HtsB15Meisai.KamokuNameColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_HtsB15Meisai.KamokuNameColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' This getter and the other typed getters for nullable columns turn an
        ''' InvalidCastException raised during conversion into a StrongTypingException, with the
        ''' original exception kept as the inner exception. Check IsKamokuNameNull first to avoid
        ''' it.
        ''' </summary>
        Public Property KamokuName() As String
            Get
                Try 
                    Return NStr(Me(Me.tableM_HtsB15Meisai.KamokuNameColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableM_HtsB15Meisai.KamokuNameColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NShishutsuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB15Meisai.ShishutsuGakuColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_HtsB15Meisai.ShishutsuGakuColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' The typed setter cannot store DBNull. Use SetShishutsuGakuNull or NShishutsuGaku to
        ''' clear the value.
        ''' </summary>
        Public Property ShishutsuGaku() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsB15Meisai.ShishutsuGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_HtsB15Meisai.ShishutsuGakuColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB15Meisai.KojoGakuColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_HtsB15Meisai.KojoGakuColumn.ColumnName) = Value
            End Set
        End Property
        Public Property KojoGaku() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsB15Meisai.KojoGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_HtsB15Meisai.KojoGakuColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NSashihikiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB15Meisai.SashihikiGakuColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_HtsB15Meisai.SashihikiGakuColumn.ColumnName) = Value
            End Set
        End Property
        Public Property SashihikiGaku() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsB15Meisai.SashihikiGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_HtsB15Meisai.SashihikiGakuColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKosaihiSettaiInshokuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB15Meisai.KosaihiSettaiInshokuGakuColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_HtsB15Meisai.KosaihiSettaiInshokuGakuColumn.ColumnName) = Value
            End Set
        End Property
        Public Property KosaihiSettaiInshokuGaku() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsB15Meisai.KosaihiSettaiInshokuGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_HtsB15Meisai.KosaihiSettaiInshokuGakuColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsB15Meisai.RowVersionColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_HtsB15Meisai.RowVersionColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' The getter returns the stored byte array directly, without the NullReplace helpers.
        ''' </summary>
        Public Property RowVersion() As Byte()
            Get
                Try 
                    ' When the column holds DBNull, CType to Byte() throws InvalidCastException,
                    ' which is rethrown as StrongTypingException. Check IsRowVersionNull first.
                    Return CType(Me(Me.tableM_HtsB15Meisai.RowVersionColumn.ColumnName), Byte())
                Catch e As InvalidCastException
                    Throw New StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal Value As Byte())
                Me(Me.tableM_HtsB15Meisai.RowVersionColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsB15Meisai.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_HtsB15Meisai.LastUpdateUserIDColumn.ColumnName) = Value
            End Set
        End Property
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return NStr(Me(Me.tableM_HtsB15Meisai.LastUpdateUserIDColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableM_HtsB15Meisai.LastUpdateUserIDColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsB15Meisai.LastUpdateTimeColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_HtsB15Meisai.LastUpdateTimeColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' Like RowVersion, this getter casts directly. A DBNull value therefore always ends up as
        ''' a StrongTypingException rather than a default date.
        ''' </summary>
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB15Meisai.LastUpdateTimeColumn.ColumnName), Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal Value As Date)
                Me(Me.tableM_HtsB15Meisai.LastUpdateTimeColumn.ColumnName) = Value
            End Set
        End Property


        ''' <summary>
        ''' Tests for DBNull by column name, without converting the value, so calling it never
        ''' throws for a null value.
        ''' </summary>
        Public Function IsKamokuNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB15Meisai.KamokuNameColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Writing DBNull through the indexer marks the row as modified like any other value
        ''' change.
        ''' </summary>
        Public Sub SetKamokuNameNull()
            Me(Me.tableM_HtsB15Meisai.KamokuNameColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShishutsuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB15Meisai.ShishutsuGakuColumn.ColumnName)
        End Function

        Public Sub SetShishutsuGakuNull()
            Me(Me.tableM_HtsB15Meisai.ShishutsuGakuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKojoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB15Meisai.KojoGakuColumn.ColumnName)
        End Function

        Public Sub SetKojoGakuNull()
            Me(Me.tableM_HtsB15Meisai.KojoGakuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsSashihikiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB15Meisai.SashihikiGakuColumn.ColumnName)
        End Function

        Public Sub SetSashihikiGakuNull()
            Me(Me.tableM_HtsB15Meisai.SashihikiGakuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKosaihiSettaiInshokuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB15Meisai.KosaihiSettaiInshokuGakuColumn.ColumnName)
        End Function

        Public Sub SetKosaihiSettaiInshokuGakuNull()
            Me(Me.tableM_HtsB15Meisai.KosaihiSettaiInshokuGakuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB15Meisai.RowVersionColumn.ColumnName)
        End Function

        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsB15Meisai.RowVersionColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB15Meisai.LastUpdateUserIDColumn.ColumnName)
        End Function

        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsB15Meisai.LastUpdateUserIDColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB15Meisai.LastUpdateTimeColumn.ColumnName)
        End Function

        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsB15Meisai.LastUpdateTimeColumn.ColumnName) = System.Convert.DBNull
        End Sub
#End Region
    End Class

    ''' <summary>
    ''' Event args for the typed row events. They hold the affected row and the DataRowAction passed
    ''' on from the base DataRowChangeEventArgs.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class M_HtsB15MeisaiRowChangeEvent
        Inherits EventArgs

        Private eventRow As M_HtsB15MeisaiRow
        Private eventAction As DataRowAction

        ''' <summary>
        ''' The row and action are set only here and exposed read-only afterwards.
        ''' </summary>
        Public Sub New(ByVal row As M_HtsB15MeisaiRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As M_HtsB15MeisaiRow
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

    ''' <summary>
    ''' Handler signature shared by all four typed row events of M_HtsB15MeisaiDataTable. The sender
    ''' is the table.
    ''' </summary>
    Public Delegate Sub M_HtsB15MeisaiRowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsB15MeisaiRowChangeEvent)

End Class
End Namespace
